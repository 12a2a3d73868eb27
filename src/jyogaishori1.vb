''' <summary>
''' ペタ除外者リスト（deleteid.txt、１行に１ＩＤ）を表示し、編集した内容をUTF-8で保存する。
''' </summary>
Public Class jyogaishori1

    ''' <summary>
    ''' Built from the Documents folder on each call, so loading and saving use the same file path.
    ''' </summary>
    Private Function ListPath() As String
        Return My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\deleteAmeID\seting\data\deleteid.txt"
    End Function

    Private Sub jyogaishori1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' A missing file or folder makes ReadAllText throw; On Error Resume Next then skips the
        ' assignment and leaves the box's existing text.
        TextBox1.Text = System.IO.File.ReadAllText(ListPath(), System.Text.Encoding.GetEncoding(65001))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' False replaces the whole file with the box's text rather than appending to it.
        Dim sw As New System.IO.StreamWriter(ListPath(), False, System.Text.Encoding.GetEncoding(65001))
        sw.Write(TextBox1.Text)
        sw.Close()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
