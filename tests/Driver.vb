<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the real Form1 on the test's thread: shows it, pumps its messages, and closes every modal
''' dialog it opens (its own dialogs and message boxes), answering Answer and recording each one's
''' title and text in Seen.
''' </summary>
Friend Class Driver
    Implements IDisposable

    Public ReadOnly Form As Form1
    Public ReadOnly Seen As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes
    Private WithEvents closer As New Timer With {.Interval = 100}

    Public Shared ReadOnly Property DataFolder As String
        Get
            Return My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\deleteAmeID"
        End Get
    End Property

    Public Sub New()
        Form = New Form1()
        closer.Start()
        Form.Show()
        WaitFor(Function() Form.ToolStripStatusLabel5.Text <> "ログイン確認中")
    End Sub

    Public Sub WaitFor(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 120)
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        Do Until done()
            If Date.Now > limit Then Throw New TimeoutException("still waiting; dialogs seen: " & String.Join(" / ", Seen))
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Clicks an item and pumps messages until its handler has returned.</summary>
    Public Sub Click(ByVal item As ToolStripItem)
        item.PerformClick()
        Application.DoEvents()
    End Sub

    Public Function SeenText(ByVal part As String) As Boolean
        Return Seen.Any(Function(s) s.Contains(part))
    End Function

    Private Sub closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f Is Form OrElse Not f.Modal Then Continue For
            Dim message As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim text As String = If(message IsNot Nothing, CStr(message.GetValue(f)), String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
            Seen.Add(f.Text & ": " & text)
            f.DialogResult = Answer
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Class
