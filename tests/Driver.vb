<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the real Form1 on the test's thread: shows it, pumps its messages, and closes every modal
''' dialog it opens (its own dialogs and message boxes), answering Answer and recording each one's
''' title and text in Seen.
''' </summary>
Friend Class Driver
    Implements IDisposable

    ''' <summary>The program reaches the site stand-in as its HTTP proxy on this port.</summary>
    Public Const Port As Integer = 18931
    Public ReadOnly Form As Form1
    Public ReadOnly Seen As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes
    Public SaveAs As String
    Private WithEvents closer As New Timer With {.Interval = 100}

    Shared Sub New()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & Port)
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath("../../../../stubs") & ":" & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    Public Shared ReadOnly Property DataFolder As String
        Get
            Return My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\deleteAmeID"
        End Get
    End Property

    ''' <summary>Starts the site stand-in with its shipped data; it stops when disposed.</summary>
    Public Shared Function StartSite() As Site.Server
        Dim site As New Site.Server("site-data.txt", Port)
        site.Start()
        Return site
    End Function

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

    ''' <summary>Follows the link of WebBrowser4's page that ends with the given text, as a click would.</summary>
    Public Sub FollowLink(ByVal ending As String)
        Dim links As ListBox = Form.WebBrowser4.Controls.OfType(Of ListBox)().Single()
        links.SelectedItem = links.Items.Cast(Of String)().First(Function(l) l.EndsWith(ending))
        Form.webcompflag = False
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(links, {EventArgs.Empty})
        WaitFor(Function() Form.webcompflag)
    End Sub

    ''' <summary>Logs in through the settings tab with the account row of the given radio button.</summary>
    Public Sub LogIn(ByVal row As RadioButton, ByVal id As TextBox, ByVal password As TextBox, ByVal idText As String, ByVal passwordText As String)
        Form.TabControl1.SelectedTab = Form.TabPage2
        row.Checked = True
        id.Text = idText
        password.Text = passwordText
        Form.ToolStripStatusLabel5.Text = ""
        Form.Button3.PerformClick()
        WaitFor(Function() Form.ToolStripStatusLabel5.Text <> "")
    End Sub

    ''' <summary>Clicks a list job and returns the lines of the list file it wrote.</summary>
    Public Function RunList(ByVal item As ToolStripItem, ByVal fileName As String) As String()
        Dim list As String = DataFolder & "\" & fileName
        File.Delete(list)
        Click(item)
        Return File.ReadAllLines(list).Where(Function(l) l.Trim() <> "").ToArray()
    End Function

    ''' <summary>Loads a page in WebBrowser4 as a user would have it shown, and waits for it.</summary>
    Public Sub Show(ByVal address As String)
        Form.WebBrowser4.Navigate(address)
        Form.webcompflag = False
        WaitFor(Function() Form.webcompflag)
    End Sub

    Public Sub LogInAsAlice()
        LogIn(Form.RadioButton11, Form.TextBox1, Form.TextBox2, "alice", "alice-pass")
    End Sub

    Public Shared Function Ids(ByVal prefix As String, ByVal count As Integer) As String()
        Return Enumerable.Range(1, count).Select(Function(i) prefix & i.ToString("00")).ToArray()
    End Function

    ''' <summary>Waits until the browser stand-in (stubs/xdg-open) has logged this many addresses, and returns them.</summary>
    Public Function OpenedAddresses(ByVal count As Integer) As String()
        WaitFor(Function() File.Exists("xdg-open.log") AndAlso File.ReadAllLines("xdg-open.log").Length >= count)
        Return File.ReadAllLines("xdg-open.log")
    End Function

    Public Function SeenText(ByVal part As String) As Boolean
        Return Seen.Any(Function(s) s.Contains(part))
    End Function

    Private Sub closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f Is Form OrElse Not f.Modal Then Continue For
            Dim message As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim text As String = If(message IsNot Nothing, CStr(message.GetValue(f)), String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
            Seen.Add(f.Text & ": " & text)
            Dim save As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Save")
            If save IsNot Nothing AndAlso SaveAs IsNot Nothing Then
                f.Controls.OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = SaveAs
                save.PerformClick()
            Else
                f.DialogResult = Answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub
End Class
