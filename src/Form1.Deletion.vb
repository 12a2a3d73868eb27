' Bulk-deletes peta entries through the embedded browser in two phases: a scraper walks the
' listing pages, and a deleter sends one delete request per entry. The scraper navigates page by
' page, waits on webcompflag, and appends each raw page to a dump file in the working folder on
' C:. A chain of regex removals then splits every matched entry block into aligned files with one
' line per entry, holding the ID, the page, the encrypted target and, in the group path, the key.
' The deleter reads those files in lockstep, so line n of each file belongs to the same entry, and
' deletes the temporary files when it finishes. 全削除種類 is shared state: it is set before scraping
' starts and is spliced into both the match patterns and the delete URL.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wraps WebBrowser4 so its download-control flags can be changed; it is created in Form1_Load,
    ''' so Button1 and Button4 depend on the form having loaded first.
    ''' </summary>
    Private WebBrowerCtrl As WebBrowserControler


    ''' <summary>
    ''' The first four hold the current line of each field file while the deletion loop runs. 全削除種類
    ''' is the service value; it goes into regex patterns unescaped, so it must contain no regex
    ''' metacharacters (the value "unknown" has none).
    ''' </summary>
    Public Line全削除ＩＤ, Line全削除ページ, Line全削除暗号, Lineグルっぽ抽出, 全削除種類 As String

    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3なう As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2プロフィール As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1ブログ As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4空白 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2グルッぽ As System.Windows.Forms.RadioButton

    Private Sub LinkLabel2_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Any failure to launch the external browser is ignored, so the click never raises.
        On Error Resume Next

        System.Diagnostics.Process.Start("http://tool-home.example/")


        ' Forces a garbage collection and then writes the resulting managed heap size to the
        ' console.
        System.GC.Collect()
        System.Console.WriteLine(GC.GetTotalMemory(False))
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.WebBrowser4.Dock = DockStyle.Fill

        ' Must run before any handler touches WebBrowerCtrl.DlControl, or those handlers would
        ' dereference Nothing.
        WebBrowerCtrl = New WebBrowserControler(WebBrowser4)


    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MessageBox.Show("画像非表示で巡回するとIEスクリプトエラーが表示される場合があります。なお、エラーを回避するには" & vbLf & "IEのインターネットオプション→セキュリティーでセキュリティレベルを「中高」にする。→レベルのカスタマイズ" & vbLf & "→アクティブスクリプトを無効にしてください。それでも不具合がある場合は画像表示で巡回してください。", "画像非表示の注意点", MessageBoxButtons.OK, MessageBoxIcon.Question)
        ' Clears only the DLIMAGES bit and leaves every other flag as it was. For example, if
        ' DlControl holds DLIMAGES plus other bits, And Not DLIMAGES keeps just the other bits.
        WebBrowerCtrl.DlControl = WebBrowerCtrl.DlControl And (Not (DLCTL.DLIMAGES))
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Sets the DLIMAGES bit again without disturbing the other flags, which undoes Button1's
        ' change.
        WebBrowerCtrl.DlControl = WebBrowerCtrl.DlControl Or (DLCTL.DLIMAGES)
    End Sub


    Private Sub 削除スタート_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Each of the nine branches does the same three things: it shows the trial-limit notice,
        ' sets the service to "unknown" and goes through RadioButton4空白_CheckedChanged. As a
        ' result, every selection ends up on the blog scraping path.
        If RadioButton1ブログ.Checked = True Then
            評価版制限表示(Nothing, Nothing)
            全削除種類 = "unknown"

            ' The service must be assigned before this call, because the scraper builds its
            ' patterns from 全削除種類 as soon as it starts.
            RadioButton4空白_CheckedChanged(Nothing, Nothing)

            Exit Sub
        ElseIf RadioButton2プロフィール.Checked = True Then
            評価版制限表示(Nothing, Nothing)
            全削除種類 = "unknown"

            RadioButton4空白_CheckedChanged(Nothing, Nothing)

            Exit Sub
        ElseIf RadioButton3なう.Checked = True Then
            評価版制限表示(Nothing, Nothing)
            全削除種類 = "unknown"

            RadioButton4空白_CheckedChanged(Nothing, Nothing)


            Exit Sub
        ElseIf RadioButton4空白.Checked = True Then
            評価版制限表示(Nothing, Nothing)
            全削除種類 = "unknown"

            RadioButton4空白_CheckedChanged(Nothing, Nothing)

            Exit Sub
        ElseIf RadioButton3.Checked = True Then
            評価版制限表示(Nothing, Nothing)
            全削除種類 = "unknown"

            RadioButton4空白_CheckedChanged(Nothing, Nothing)

            Exit Sub
        ElseIf RadioButton1ブログ記事.Checked = True Then
            評価版制限表示(Nothing, Nothing)
            全削除種類 = "unknown"

            RadioButton4空白_CheckedChanged(Nothing, Nothing)

            Exit Sub
        ElseIf RadioButton2グルッぽ.Checked = True Then
            評価版制限表示(Nothing, Nothing)
            全削除種類 = "unknown"

            RadioButton4空白_CheckedChanged(Nothing, Nothing)

            Exit Sub
        ElseIf RadioButton2.Checked = True Then
            評価版制限表示(Nothing, Nothing)
            全削除種類 = "unknown"

            RadioButton4空白_CheckedChanged(Nothing, Nothing)

            Exit Sub
        ElseIf RadioButton1.Checked = True Then
            評価版制限表示(Nothing, Nothing)
            全削除種類 = "unknown"

            RadioButton4空白_CheckedChanged(Nothing, Nothing)

            Exit Sub
        End If


    End Sub


    ''' <summary>
    ''' A one-step relay into the blog scraper; On Error Resume Next here covers only this
    ''' forwarding call.
    ''' </summary>
    Private Sub RadioButton4空白_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error Resume Next

        RadioButton1ブログ_CheckedChanged(Nothing, Nothing)
    End Sub

    Private Sub RadioButton1ブログ記事_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RadioButton1ブログ_CheckedChanged(Nothing, Nothing)
    End Sub


    ''' <summary>
    ''' Group variant of the scraper. It differs from the blog variant in that every pattern runs
    ''' through the trailing key argument, which produces a fourth file of keys.
    ''' </summary>
    Private Sub RadioButton2グルッぽ_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error Resume Next
        ' Initialisation and page-count loading run first, so petakaisu holds the upper page bound
        ' before the loop reads it.
        shokisetei_Click(Nothing, Nothing)
        pageyomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Dim startpage As Long = 1

        ' Pages are numbered from 1 up to petakaisu; the branch below can end the loop early.
        For petacount As Long = startpage To petakaisu
            datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="
            Dim cwobjecterror As String = datadownload & CType(petacount, String)
            WebBrowser4.Navigate(cwobjecterror)
            ' The flag is cleared after Navigate, and the wait below spins until webcompflag is
            ' set True elsewhere.
            webcompflag = False


            ' Pumps the message loop every 100 ms so the browser can keep loading while this
            ' handler still holds the UI thread; Throughtime3_Click runs on each pass.
            Do Until webcompflag = True
                Application.DoEvents()
                Thread.Sleep(100)
                Throughtime3_Click(Nothing, Nothing)
            Loop

            Dim R As Byte()
            ' Sizes the buffer to exactly the document stream length, so a single Read can fill
            ' it.
            ReDim R(WebBrowser4.DocumentStream.Length - 1)

            WebBrowser4.DocumentStream.Read(R, 0, CInt(WebBrowser4.DocumentStream.Length))
            ' Decodes with the page's own charset, and the text is then re-saved as UTF-8 (code
            ' page 65001), so every later reader uses 65001.
            Dim s As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(R)
            ' A "next" link means more pages follow. Either way, the page is appended to the dump
            ' file.
            If Regex.IsMatch(s, "class=""next"">次へ</a></li>", RegexOptions.ECMAScript) Then
                Dim path As String = "C:\v15fy475ny\lm3vpbz58t.txt"
                Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)

                Dim sw As StreamWriter = New StreamWriter(path, True, enc)
                sw.Write(s)
                sw.Close()
            Else
                ' Forces the For loop to finish. With petakaisu = 10, if page 3 has no next link,
                ' petacount becomes 10, Next raises it to 11 and the loop exits after pages 1 to 3
                ' have been appended.
                petacount = petakaisu

                Dim path As String = "C:\v15fy475ny\lm3vpbz58t.txt"
                Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)

                Dim sw As StreamWriter = New StreamWriter(path, True, enc)
                sw.Write(s)
                sw.Close()
            End If

        Next petacount

        ' Reads the concatenated dump of every scraped page as a single string.
        Dim sr As StreamReader = New StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))

        Dim myString As String = sr.ReadToEnd()
        sr.Close()

        Dim objSW As StreamWriter = New StreamWriter("C:\v15fy475ny\全削除ＩＤ暗号ページ.txt")

        Dim objRegexp As Regex 'Get a ID with a tag.
        ' Matches one whole entry block, from the link line down to the removeBox call. The
        ' literal \n sequences make the match span six lines. Because . does not cross newlines,
        ' each .* stays inside a single line.
        objRegexp = New Regex("<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=.*"" target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '.*', .*, '" & 全削除種類 & "', '.*'\)", RegexOptions.IgnoreCase)

        Dim colMatches As MatchCollection
        colMatches = objRegexp.Matches(myString)
        For Each objMatch As Match In colMatches

            ' Redirects Console to the file with autoflush on, so each match is written to the
            ' file followed by a newline.
            objSW.AutoFlush = True
            Dim objTextWriterSynchronized As TextWriter = TextWriter.Synchronized(objSW)
            Console.SetOut(objTextWriterSynchronized)

            str222 = objMatch.Value

            Console.WriteLine(str222)
        Next

        objSW.Close()


        Dim sr222 As StreamReader = New StreamReader("C:\v15fy475ny\全削除ＩＤ暗号ページ.txt", System.Text.Encoding.GetEncoding(65001))
        Dim DTmyString222 As String = sr222.ReadToEnd()
        sr222.Close()


        Dim svDTmyString As String
        ' Strips everything up to the first quoted removeBox argument. Each six-line block
        ' therefore collapses to one line that begins with the encrypted target, e.g. ENC', 3,
        ' 'unknown', 'KEY').
        svDTmyString = Regex.Replace(DTmyString222, "<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=.*"" target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '", "")

        Dim savegemini111 As StreamWriter
        savegemini111 = New StreamWriter("C:\v15fy475ny\全削除暗号.txt", False, System.Text.Encoding.GetEncoding(65001))
        savegemini111.Write(svDTmyString)
        savegemini111.Close()

        Dim sr111 As StreamReader = New StreamReader("C:\v15fy475ny\全削除暗号.txt", System.Text.Encoding.GetEncoding(65001))
        Dim DTmyString11 As String = sr111.ReadToEnd()
        sr111.Close()


        Dim svDTmyString11 As String
        ' Removes the remaining arguments and leaves only ENC on each line.
        svDTmyString11 = Regex.Replace(DTmyString11, "', .*, '" & 全削除種類 & "', '.*'\)", "")

        Dim savegemini122 As StreamWriter
        savegemini122 = New StreamWriter("C:\v15fy475ny\全削除暗号.txt", False, System.Text.Encoding.GetEncoding(65001))
        savegemini122.Write(svDTmyString11)
        savegemini122.Close()


        Dim svDTmyString11314 As String
        ' The lazy .*? stops at the first "', " after the encrypted value. A greedy .* would run
        ' on to the "', " that follows the service argument. The result per line is 3, 'unknown',
        ' 'KEY').
        svDTmyString11314 = Regex.Replace(DTmyString222, "<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=.*"" target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '.*?', ", "")

        Dim savegemini122314 As StreamWriter
        savegemini122314 = New StreamWriter("C:\v15fy475ny\全削除ページ.txt", False, System.Text.Encoding.GetEncoding(65001))
        savegemini122314.Write(svDTmyString11314)
        savegemini122314.Close()

        Dim sr12314 As StreamReader = New StreamReader("C:\v15fy475ny\全削除ページ.txt", System.Text.Encoding.GetEncoding(65001))
        Dim DTmyString12314 As String = sr12314.ReadToEnd()
        sr12314.Close()


        Dim svDTmyString12314 As String
        ' Removes the service and key arguments, leaving only the page number (3) on each line.
        svDTmyString12314 = Regex.Replace(DTmyString12314, ", '" & 全削除種類 & "', '.*'\)", "")

        Dim savegemini123141 As StreamWriter
        savegemini123141 = New StreamWriter("C:\v15fy475ny\全削除ページ.txt", False, System.Text.Encoding.GetEncoding(65001))
        savegemini123141.Write(svDTmyString12314)
        savegemini123141.Close()


        Dim svDTmyString1234 As String
        ' Removes only the link prefix, so each line now begins with the ID followed by the rest
        ' of the block.
        svDTmyString1234 = Regex.Replace(DTmyString222, "<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=", "")

        Dim savegemini As StreamWriter
        savegemini = New StreamWriter("C:\v15fy475ny\全削除ＩＤ.txt", False, System.Text.Encoding.GetEncoding(65001))
        savegemini.Write(svDTmyString1234)
        savegemini.Close()

        Dim sr1 As StreamReader = New StreamReader("C:\v15fy475ny\全削除ＩＤ.txt", System.Text.Encoding.GetEncoding(65001))
        Dim DTmyString1 As String = sr1.ReadToEnd()
        sr1.Close()


        Dim svDTmyString1 As String
        ' Removes everything from the closing quote after the ID through the end of the removeBox
        ' call, leaving the bare ID.
        svDTmyString1 = Regex.Replace(DTmyString1, """ target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '.*', .*, '" & 全削除種類 & "', '.*'\)", "")

        Dim savegemini11 As StreamWriter
        savegemini11 = New StreamWriter("C:\v15fy475ny\全削除ＩＤ.txt", False, System.Text.Encoding.GetEncoding(65001))
        savegemini11.Write(svDTmyString1)
        savegemini11.Close()

        Dim svDTmyString1abc As String
        ' Removes everything up to the opening quote of the key argument, leaving KEY') on each
        ' line.
        svDTmyString1abc = Regex.Replace(DTmyString222, "<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=.*"" target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '.*', .*, '" & 全削除種類 & "', '", "")

        Dim saveabc As StreamWriter
        saveabc = New StreamWriter("C:\v15fy475ny\グルっぽ抽出.txt", False, System.Text.Encoding.GetEncoding(65001))
        saveabc.Write(svDTmyString1abc)
        saveabc.Close()

        Dim srabc As StreamReader = New StreamReader("C:\v15fy475ny\グルっぽ抽出.txt", System.Text.Encoding.GetEncoding(65001))
        Dim DTmyStringabc As String = srabc.ReadToEnd()
        srabc.Close()


        Dim svDTmyStringabc As String
        ' Drops the closing quote and parenthesis, so each line holds only the key.
        svDTmyStringabc = Regex.Replace(DTmyStringabc, "'\)", "")

        Dim saveabc222 As StreamWriter
        saveabc222 = New StreamWriter("C:\v15fy475ny\グルっぽ抽出.txt", False, System.Text.Encoding.GetEncoding(65001))
        saveabc222.Write(svDTmyStringabc)
        saveabc222.Close()

        ' Every field file is derived from the same match list, so line n in each of the four
        ' files describes the same entry. The deleter relies on that alignment.
        Call 全ブログ削除グルっぽスタート(Nothing, Nothing)

        IO.File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub

    ''' <summary>
    ''' Deletion loop for the group path, which reads four aligned files in lockstep.
    ''' </summary>
    Private Sub 全ブログ削除グルっぽスタート(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error Resume Next

        Dim myPath1, myPath2, myPath3, myPath4 As String

        myPath1 = "C:\v15fy475ny\全削除ＩＤ.txt"
        ' FileShare.ReadWrite allows these reads even if another handle on the file is still open.
        Dim fs1 = New FileStream( _
            myPath1, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)

        Dim enc16 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sr1 As New System.IO.StreamReader(fs1, enc16)

        myPath2 = "C:\v15fy475ny\全削除ページ.txt"

        Dim fs2 = New FileStream( _
            myPath2, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)


        Dim enc17 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sr2 As New System.IO.StreamReader(fs2, enc17)


        myPath3 = "C:\v15fy475ny\全削除暗号.txt"


        Dim fs3 = New FileStream( _
            myPath3, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)


        Dim enc18 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sr3 As New System.IO.StreamReader(fs3, enc18)

        myPath4 = "C:\v15fy475ny\グルっぽ抽出.txt"


        Dim fs4 = New FileStream( _
            myPath4, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)


        Dim enc19 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sr4 As New System.IO.StreamReader(fs4, enc19)


        While True
            Line全削除ＩＤ = sr1.ReadLine()


            Line全削除ページ = sr2.ReadLine()

            Line全削除暗号 = sr3.ReadLine()

            Lineグルっぽ抽出 = sr4.ReadLine()



            ' In VB, a Nothing string compares equal to "", so the end of a file or a blank line
            ' ends the run. Every exit path adds Label3 into the Label5 total and resets Counter
            ' and the progress bar to 0 out of 150.
            If Line全削除ＩＤ = vbNullString Then
                Dim num11 As Integer = CInt(Label3.Text)
                Dim num111 As Integer = CInt(Label5.Text)
                Label5.Text = CStr(num11 + num111)


                Counter = 0

                ProgressBar1.Minimum = 0

                ProgressBar1.Maximum = 150


                ProgressBar1.Value = 0
                Exit While
            ElseIf Line全削除ページ = vbNullString Then
                Dim num12 As Integer = CInt(Label3.Text)
                Dim num122 As Integer = CInt(Label5.Text)
                Label5.Text = CStr(num12 + num122)

                Counter = 0

                ProgressBar1.Minimum = 0

                ProgressBar1.Maximum = 150

                ProgressBar1.Value = 0
                Exit While

            ElseIf Line全削除暗号 = vbNullString Then
                Dim num13 As Integer = CInt(Label3.Text)
                Dim num133 As Integer = CInt(Label5.Text)
                Label5.Text = CStr(num13 + num133)

                Counter = 0

                ProgressBar1.Minimum = 0

                ProgressBar1.Maximum = 150

                ProgressBar1.Value = 0
                Exit While

            ElseIf Lineグルっぽ抽出 = vbNullString Then
                Dim num14 As Integer = CInt(Label3.Text)
                Dim num144 As Integer = CInt(Label5.Text)
                Label5.Text = CStr(num14 + num144)

                Counter = 0

                ProgressBar1.Minimum = 0

                ProgressBar1.Maximum = 150

                ProgressBar1.Value = 0
                Exit While

            End If


            ' A stop request is honoured between entries, and it does the same tally-and-reset
            ' before leaving the loop.
            If ToolStripButton18teisi = "停止" Then
                Dim num15 As Integer = CInt(Label3.Text)
                Dim num155 As Integer = CInt(Label5.Text)
                Label5.Text = CStr(num15 + num155)

                Counter = 0

                ProgressBar1.Minimum = 0

                ProgressBar1.Maximum = 150

                ProgressBar1.Value = 0
                Exit While

            End If

            If ToolStripButton18teisi = "" Then
                ' Builds the delete query from the aligned fields. With target ENC, page 3,
                ' service unknown and key KEY, the query is
                ' encPetaTargetId=ENC&pageNo=3&service=unknown&key=KEY.
                petaURL = "http://peta.ameba.jp/p/deletePeta.do?encPetaTargetId=" & Line全削除暗号 & "&pageNo=" & Line全削除ページ & "&service=" & 全削除種類 & "&key=" & Lineグルっぽ抽出

                WebBrowser4.Navigate(petaURL)

                ' Records the entry's ID in the list before the label handlers update the count
                ' and progress.
                ListBox1.Items.Add(Line全削除ＩＤ)

                Label3_Click(Nothing, Nothing)
                Label4_Click(Nothing, Nothing)

                Label2_Click(Nothing, Nothing)

            End If

        End While

        Dim reload111 As New System.Uri("http://tool-home.example/kanryo")
        ' The completion page loads only after the loop has finished.
        WebBrowser4.Navigate(reload111)

        ' The readers are closed before the deletes below, so the files are no longer held open
        ' when they are removed.
        sr1.Close()

        sr2.Close()

        sr3.Close()

        sr4.Close()


        IO.File.Delete("C:\v15fy475ny\グルっぽ抽出.txt")

        IO.File.Delete("C:\v15fy475ny\全削除ＩＤ.txt")

        IO.File.Delete("C:\v15fy475ny\全削除ページ.txt")

        IO.File.Delete("C:\v15fy475ny\全削除暗号.txt")

        IO.File.Delete("C:\v15fy475ny\全削除ＩＤ暗号ページ.txt")

        ' When Close_shori is 1, Label22_Click runs and the form closes before the completion
        ' message box is shown.
        If Close_shori = 1 Then
            Call Label22_Click(Nothing, Nothing)
            Me.Close()
        End If
        MessageBox.Show("ペタ削除が完了いたしました。", "状況", MessageBoxButtons.OK, MessageBoxIcon.Question)

    End Sub

    ''' <summary>
    ''' Blog variant of the scraper. The entry pattern stops at the service argument, and no key
    ''' file is produced.
    ''' </summary>
    Private Sub RadioButton1ブログ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        pageyomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Dim startpage As Long = 1


        ' Same paging rule as the group path: a page without a next link sets petacount to
        ' petakaisu, which ends the loop after that page has been appended.
        For petacount As Long = startpage To petakaisu

            datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="

            Dim cwobjecterror As String = datadownload & CType(petacount, String)

            WebBrowser4.Navigate(cwobjecterror)
            webcompflag = False


            ' Waits for webcompflag while pumping messages every 100 ms, just as the group path
            ' does.
            Do Until webcompflag = True
                Application.DoEvents()
                Thread.Sleep(100)
                Throughtime3_Click(Nothing, Nothing)
            Loop


            Dim R As Byte()
            ReDim R(WebBrowser4.DocumentStream.Length - 1)

            WebBrowser4.DocumentStream.Read(R, 0, CInt(WebBrowser4.DocumentStream.Length))
            Dim s As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(R)
            If Regex.IsMatch(s, "class=""next"">次へ</a></li>", RegexOptions.ECMAScript) Then
                Dim path As String = "C:\v15fy475ny\lm3vpbz58t.txt"
                Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)

                Dim sw As StreamWriter = New StreamWriter(path, True, enc)
                sw.Write(s)
                sw.Close()
            Else
                petacount = petakaisu

                Dim path As String = "C:\v15fy475ny\lm3vpbz58t.txt"
                Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)

                Dim sw As StreamWriter = New StreamWriter(path, True, enc)
                sw.Write(s)
                sw.Close()
            End If
        Next

        Dim sr As StreamReader = New StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))

        Dim myString As String = sr.ReadToEnd()
        sr.Close()

        Dim objSW As StreamWriter = New StreamWriter("C:\v15fy475ny\全削除ＩＤ暗号ページ.txt")

        Dim objRegexp As Regex 'Get a ID with a tag.

        ' Here the block ends at the service argument followed by a comma, so the matched text has
        ' no key.
        objRegexp = New Regex("<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=.*"" target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '.*', .*, '" & 全削除種類 & "',", RegexOptions.IgnoreCase)

        Dim colMatches As MatchCollection
        colMatches = objRegexp.Matches(myString)
        For Each objMatch As Match In colMatches

            objSW.AutoFlush = True
            Dim objTextWriterSynchronized As TextWriter = TextWriter.Synchronized(objSW)
            Console.SetOut(objTextWriterSynchronized)

            str222 = objMatch.Value

            Console.WriteLine(str222)
        Next

        objSW.Close()

        Dim sr222 As StreamReader = New StreamReader("C:\v15fy475ny\全削除ＩＤ暗号ページ.txt", System.Text.Encoding.GetEncoding(65001))
        Dim DTmyString222 As String = sr222.ReadToEnd()
        sr222.Close()


        Dim svDTmyString As String
        svDTmyString = Regex.Replace(DTmyString222, "<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=.*"" target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '", "")

        Dim savegemini111 As StreamWriter
        savegemini111 = New StreamWriter("C:\v15fy475ny\全削除暗号.txt", False, System.Text.Encoding.GetEncoding(65001))
        savegemini111.Write(svDTmyString)
        savegemini111.Close()


        Dim sr111 As StreamReader = New StreamReader("C:\v15fy475ny\全削除暗号.txt", System.Text.Encoding.GetEncoding(65001))
        Dim DTmyString11 As String = sr111.ReadToEnd()
        sr111.Close()


        Dim svDTmyString11 As String
        ' Leaves only the encrypted target on each line; for example, ENC', 3, 'unknown', becomes
        ' ENC.
        svDTmyString11 = Regex.Replace(DTmyString11, "', .*, '" & 全削除種類 & "',", "")

        Dim savegemini122 As StreamWriter
        savegemini122 = New StreamWriter("C:\v15fy475ny\全削除暗号.txt", False, System.Text.Encoding.GetEncoding(65001))
        savegemini122.Write(svDTmyString11)
        savegemini122.Close()


        Dim svDTmyString11314 As String
        ' The greedy .* is enough here: in this shorter text, the only "', " on each line is the
        ' one after the encrypted value, so each line is reduced to 3, 'unknown',.
        svDTmyString11314 = Regex.Replace(DTmyString222, "<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=.*"" target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '.*', ", "")

        Dim savegemini122314 As StreamWriter
        savegemini122314 = New StreamWriter("C:\v15fy475ny\全削除ページ.txt", False, System.Text.Encoding.GetEncoding(65001))
        savegemini122314.Write(svDTmyString11314)
        savegemini122314.Close()


        Dim sr12314 As StreamReader = New StreamReader("C:\v15fy475ny\全削除ページ.txt", System.Text.Encoding.GetEncoding(65001))
        Dim DTmyString12314 As String = sr12314.ReadToEnd()
        sr12314.Close()


        Dim svDTmyString12314 As String
        ' Leaves only the page number on each line.
        svDTmyString12314 = Regex.Replace(DTmyString12314, ", '" & 全削除種類 & "',", "")

        Dim savegemini123141 As StreamWriter
        savegemini123141 = New StreamWriter("C:\v15fy475ny\全削除ページ.txt", False, System.Text.Encoding.GetEncoding(65001))
        savegemini123141.Write(svDTmyString12314)
        savegemini123141.Close()


        Dim svDTmyString1234 As String
        svDTmyString1234 = Regex.Replace(DTmyString222, "<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=", "")

        Dim savegemini As StreamWriter
        savegemini = New StreamWriter("C:\v15fy475ny\全削除ＩＤ.txt", False, System.Text.Encoding.GetEncoding(65001))
        savegemini.Write(svDTmyString1234)
        savegemini.Close()

        Dim sr1 As StreamReader = New StreamReader("C:\v15fy475ny\全削除ＩＤ.txt", System.Text.Encoding.GetEncoding(65001))
        Dim DTmyString1 As String = sr1.ReadToEnd()
        sr1.Close()

        Dim svDTmyString1 As String
        ' Cuts from the quote after the ID to the end of the matched block, leaving one ID per
        ' line.
        svDTmyString1 = Regex.Replace(DTmyString1, """ target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '.*', .*, '" & 全削除種類 & "',", "")

        Dim savegemini11 As StreamWriter
        savegemini11 = New StreamWriter("C:\v15fy475ny\全削除ＩＤ.txt", False, System.Text.Encoding.GetEncoding(65001))
        savegemini11.Write(svDTmyString1)
        savegemini11.Close()

        ' The three aligned field files are ready when 全ブログ削除スタート is called, and the raw page dump
        ' is deleted only after that call returns.
        Call 全ブログ削除スタート(Nothing, Nothing)

        IO.File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub

End Class
