' Collects Ameba IDs from web list pages and saves them as text lists. It loads numbered pages one
' at a time into WebBrowser4 and appends each page's HTML to one shared UTF-8 work file. It then
' strips markup around the IDs with regex replacements and calls jyogaishori on that file. Finally
' it copies the result to the list file named by Path under MyDocumentfilePath\deleteAmeID. Menu
' handlers must set the shared fields first: kanshapeta_loop for the page count, datadownload for
' the base address and Path for the output file. Only then do they call a collector, and the work
' file is deleted only after 失敗したら知らせる reports success.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.VisualBasic.FileIO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that ComboBox3_SelectedIndexChanged below can attach to it with a
    ''' Handles clause.
    ''' </summary>
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Cuts the work file down to the profile-link matches only, one per line, which
    ''' now_siteiru_Button333_Click then shortens further. No Handles clause is shown, so this runs
    ''' only when some other code calls it.
    ''' </summary>
    Private Sub now_siteiru_Button222_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        Dim txt As String '元のファイル全体
        'ファイル全体をまとめて読み込む
        Dim sr As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        ' The whole file is read and the reader is closed before the next line opens a writer on
        ' the same path. Opening the writer first would truncate the file before it could be read.
        txt = sr.ReadToEnd()
        sr.Close()
        ' This StreamWriter is given no encoding, so it writes UTF-8 without a byte-order mark,
        ' which the later 65001 reads still decode. Opening it empties the file at once, so if no
        ' match is found the file is left empty.
        Dim outs As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt") '上書き出力ファイル

        '正規表現で単語を検索
        Dim reg As New Regex("<a href=""http://profile.ameba.jp/.*/"">プロフィール</a> \|",
            RegexOptions.IgnoreCase)
        ' No Singleline option is set, so .* cannot cross a line break, but it is greedy within a
        ' line. If one line holds several profile links, the single match runs from the first link
        ' to the last "プロフィール</a> |".
        Dim m As MatchCollection = reg.Matches(txt)

        ' Each pass points Console output at a synchronized wrapper of outs, so Console.WriteLine
        ' below writes straight into the work file. AutoFlush pushes every line to disk as soon as
        ' it is written.
        For Each mItem As Match In m
            'ファイルに書く
            outs.AutoFlush = True
            Dim outs2 As System.IO.TextWriter = System.IO.TextWriter.Synchronized(outs)
            ' コンソール出力とファイル出力を同期する
            Console.SetOut(outs2)

            ' str222 is a shared field, so after the loop it still holds the last match.
            str222 = mItem.Value
            Console.WriteLine(str222)
        Next
        outs.Close()
    End Sub
    ''' <summary>
    ''' Removes only the profile-link prefix from every line. Run after now_siteiru_Button222_Click,
    ''' this leaves each line starting with the ID, followed by the rest of the matched tag.
    ''' </summary>
    Private Sub now_siteiru_Button333_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        '元のファイル全体
        Dim txt As String
        Dim sr As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        txt = sr.ReadToEnd()
        sr.Close()
        '置換後の文字列
        Dim result As String = System.Text.RegularExpressions.Regex.Replace(txt, _
            "<a href=""http://profile.ameba.jp/", "")
        ' The second argument False makes this writer overwrite the file rather than append to it.
        Dim filePath As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim writer As New System.IO.StreamWriter(filePath, False, enc)
        writer.Write(result)
        writer.Close()
    End Sub

    ''' <summary>
    ''' Forwards the toolbar click to group_ToolStripMenuItem_Click, passing Nothing for both
    ''' arguments, so that handler must not rely on sender or e.
    ''' </summary>
    Private Sub ToolStripButton19_Click(sender As Object, e As EventArgs) Handles ToolStripButton19.Click
        On Error Resume Next
        group_ToolStripMenuItem_Click(Nothing, Nothing)
    End Sub
    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        On Error Resume Next
        なうペタToolStripMenuItem_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' No Handles clause is shown, so this only forwards to nowペタToolStripMenuItem_Click when
    ''' something else calls it.
    ''' </summary>
    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        nowペタToolStripMenuItem_Click(Nothing, Nothing)

    End Sub
    Private Sub LinkLabel1_LinkClicked_2(ByVal sender As System. _
     Object, ByVal e As System.Windows.Forms. _
     LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        ' Process.Start with a web address opens it in the system's default browser. Any failure
        ' is skipped by On Error Resume Next, so nothing is shown to the user.
        System.Diagnostics.Process.Start("http://tool-author.example/petacleaner_kesitarou_home/")
    End Sub

    ''' <summary>
    ''' Upper bound of the pause loop in Throughtime3_Click. Each unit adds about 100 ms, and the
    ''' value also becomes the progress bar position.
    ''' </summary>
    Public timeloop3 As Integer
    ''' <summary>
    ''' Holds the text of today's peta count taken from the page in ToolStripMenuItem37_Click and
    ''' shown in its message box.
    ''' </summary>
    Public petakaisu2 As String
    ''' <summary>
    ''' Set by ComboBox3_SelectedIndexChanged, which assigns 1 for each of the six listed choices.
    ''' </summary>
    Public petakaisu As Integer
    Private Sub ComboBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox3.SelectedIndexChanged
        On Error Resume Next
        ' Choice text that matches none of these strings leaves petakaisu unchanged.
        If ComboBox3.Text = "1ﾍﾟｰｼﾞﾏﾃﾞ" Then
            petakaisu = 1
        ElseIf ComboBox3.Text = "2ﾍﾟｰｼﾞﾏﾃﾞ" Then
            petakaisu = 1
        ElseIf ComboBox3.Text = "3ﾍﾟｰｼﾞﾏﾃﾞ" Then
            petakaisu = 1
        ElseIf ComboBox3.Text = "4ﾍﾟｰｼﾞﾏﾃﾞ" Then
            petakaisu = 1
        ElseIf ComboBox3.Text = "5ﾍﾟｰｼﾞﾏﾃﾞ" Then
            petakaisu = 1
        ElseIf ComboBox3.Text = "全ﾍﾟｰｼﾞ" Then
            petakaisu = 1
        End If
    End Sub

    Private Sub ToolStripButton14_Click_1(ByVal sender As System. _
 Object, ByVal e As System.EventArgs) Handles ToolStripButton14.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.roboform.com/php/land.php?affid=YOUR_AFFILIATE_ID&frm=frame7")
    End Sub


    Private Sub ToolStripButton15_Click_1(ByVal sender As System. _
 Object, ByVal e As System.EventArgs) Handles ToolStripButton15.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.goodsync.com/jp/index.html?affid=YOUR_AFFILIATE_ID")
    End Sub

    ''' <summary>
    ''' Pauses about (timeloop3 + 1) × 100 ms while keeping the form responsive and moving
    ''' ProgressBar1. For example, timeloop3 = 10 gives 11 passes, roughly 1.1 s, ending with the
    ''' bar at 10 of 150.
    ''' </summary>
    Private Sub Throughtime3_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 150
        ProgressBar1.Value = 0
        ' When timeloop3 is 0 or unset, the loop still runs once, for counter = 0. A negative
        ' value skips it.
        For counter As Integer = 0 To timeloop3
            Application.DoEvents()
            System.Threading.Thread.Sleep(100)
            ' ProgressBar1.Value only accepts 0 to 150. A larger counter raises an error that On
            ' Error Resume Next skips, and the pause goes on.
            ProgressBar1.Value = counter
        Next
    End Sub

    ''' <summary>
    ''' Builds the ID list from another blog's reader pages. ambloid2 names the blog, and
    ''' kanshapeta_loop sets how many numbered reader pages are read, starting at page 1. The same
    ''' shared fields must be set before calling.
    ''' </summary>
    Private Sub tanin_dokushapeta_Button555_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        For kankaku2 As Long = 1 To kanshapeta_loop
            ' The page address is rebuilt from ambloid2 and the page number each time.
            ' datadownload is overwritten here as well, so its earlier value is lost.
            datadownload = "http://ameblo.jp/" & ambloid2 & "/reader-" & kankaku2 & ".html"
            Dim selectpage As String = datadownload
            WebBrowser4.Navigate(selectpage) ' HTML content is get loaded on WebBrowser control.

            ' webcompflag is cleared before waiting. The wait loop below then ends only once it
            ' turns True again, which must happen while DoEvents lets other handlers run.
            webcompflag = False

            ' Each pass sleeps 100 ms and then runs Throughtime3_Click, so one check costs about
            ' 100 ms plus that pause. If webcompflag never turns True, this loop does not end.
            Do Until webcompflag = True
                Application.DoEvents()
                System.Threading.Thread.Sleep(100) 'ペタ検出されるまで待つ
                Call Throughtime3_Click(Nothing, Nothing)
            Loop
            ' The buffer is sized to the whole loaded document and read in a single call. The
            ' bytes are then decoded with the encoding the page itself reports, not with UTF-8.
            Dim contents(WebBrowser4.DocumentStream.Length - 1) As Byte
            WebBrowser4.DocumentStream.Read(contents, 0, WebBrowser4.DocumentStream.Length)
            Dim html As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(contents)

            ' Write strings to file.
            Dim document As String

            Dim htmlText As String = html

            If True Then
                document = "C:\v15fy475ny\lm3vpbz58t.txt"

                Dim Encoders As System.Text.Encoding
                Encoders = Encoding.GetEncoding(65001)
                ' True opens the work file for appending, so page 1, page 2 and so on pile up in
                ' order. Anything left from an earlier run that did not delete the file is kept at
                ' the top.
                Dim sw As StreamWriter = New StreamWriter(document, True, Encoders)
                sw.Write(htmlText)
                sw.Close()
            End If
        Next
        ' Order matters here. Button222 first keeps only the reader-link matches, and Button333
        ' then strips their leading link text, so each line begins with the ID.
        Call tanin_dokushapeta_Button222_Click(Nothing, Nothing)
        Call tanin_dokushapeta_Button333_Click(Nothing, Nothing)

        Dim txt As String '元のファイル全体
        'ファイル全体をまとめて読み込む
        Dim sr As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        txt = sr.ReadToEnd()
        sr.Close()
        ' Removing this closing tag text finishes the cut. A line that after Button333 reads "abc"
        ' followed by this fragment is left as just "abc".
        Dim result As String = System.Text.RegularExpressions.Regex.Replace(txt, _
            "/"" target=""_blank""><span class=""reader_id"">", "")

        'ファイルに書き込み（上書き）
        Dim sw2 As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))
        ' The file is rewritten with the marker line startpagepeta first, and the cleaned text is
        ' appended after it. The saved list therefore always begins with that marker.
        sw2.WriteLine("startpagepeta")
        sw2.Close()

        Dim filePath As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'ファイルに追加して書き込み
        Dim writer As New StreamWriter(filePath, True, enc)
        writer.Write(result)
        writer.Close()

        ' jyogaishori is called with Nothing arguments and works on the work file as it stands
        ' now. The file is read back only after it returns.
        Call jyogaishori(Nothing, Nothing)

        ' What jyogaishori left in the work file is what gets copied to Path, unchanged.
        Dim sr3 As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Dim txt2 As String = sr3.ReadToEnd()
        sr3.Close()

        ' Path must already be set by the menu handler. Writing there fails if the deleteAmeID
        ' folder does not exist, because StreamWriter does not create folders. Then the work file
        ' is kept and the error is shown.
        Dim sw3 As New StreamWriter(Path, False, System.Text.Encoding.GetEncoding(65001))
        sw3.Write(txt2)
        sw3.Close()
        ' The work file is deleted only when saving succeeded. On failure it stays on disk, and
        ' the next collector run will append to it.
        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        System.IO.File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")
    End Sub

    ''' <summary>
    ''' Same match-only rewrite as now_siteiru_Button222_Click, but for links in a reader list.
    ''' Lines that do not hold such a link are dropped.
    ''' </summary>
    Private Sub tanin_dokushapeta_Button222_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        Dim txt As String '元のファイル全体
        'ファイル全体をまとめて読み込む
        Dim sr As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        txt = sr.ReadToEnd()
        sr.Close()
        Dim outs As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt") '上書き出力ファイル

        '正規表現で単語を検索
        Dim reg As New Regex("<li><a href=""http://ameblo.jp/.*/"" target=""_blank""><span class=""reader_id"">",
            RegexOptions.IgnoreCase)
        ' The greedy .* here also spans several reader links on one line, ending at the last
        ' reader_id span. Such a line yields one match, not one per ID.
        Dim m As MatchCollection = reg.Matches(txt)

        ' Matches are written one per line through the redirected Console. With zero matches the
        ' file is left empty, and the caller still goes on to clean and save it.
        For Each mItem As Match In m
            'ファイルに書く
            outs.AutoFlush = True
            Dim outs2 As System.IO.TextWriter = System.IO.TextWriter.Synchronized(outs)
            ' コンソール出力とファイル出力を同期する
            Console.SetOut(outs2)

            str222 = mItem.Value
            Console.WriteLine(str222)
        Next
        outs.Close()
    End Sub

    ''' <summary>
    ''' Strips the leading list-item link text from every line, so each reader line starts with the
    ''' ID.
    ''' </summary>
    Private Sub tanin_dokushapeta_Button333_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        '元のファイル全体
        Dim txt As String
        Dim sr As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        txt = sr.ReadToEnd()
        sr.Close()

        '置換後の文字列
        Dim result As String = System.Text.RegularExpressions.Regex.Replace(txt, _
            "<li><a href=""http://ameblo.jp/", "")

        ' Overwrites the work file in UTF-8, the same encoding that
        ' tanin_dokushapeta_Button555_Click reads back next.
        Dim filePath As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim writer As New System.IO.StreamWriter(filePath, False, enc)
        writer.Write(result)
        writer.Close()
    End Sub

    ''' <summary>
    ''' Reads today's peta count from the peta page, works out how many 20-entry pages that is, and
    ''' then collects that many pages. The list is saved to its own file under deleteAmeID.
    ''' </summary>
    Private Sub ToolStripMenuItem37_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem37.Click
        On Error Resume Next
        '今日ついたペタに感謝のペタ返し
        Call shokisetei_Click(Nothing, Nothing)
        ' petaURL is set before pageyomikomi_Click and Label22_Click are called, so any of the
        ' three calls can use the new value.
        petaURL = "http://peta.ameba.jp/p/showPeta.do"
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)
        ' This page is loaded once only to read today's count. The lists themselves come from
        ' numbered pages in today_kanshapeta_Button555_Click.
        Call WebBrowser4.Navigate(petaURL) ' HTML content is get loaded on WebBrowser control.

        webcompflag = False

        Do Until webcompflag = True
            Application.DoEvents()
            System.Threading.Thread.Sleep(100) 'ペタ検出されるまで待つ
            Call Throughtime3_Click(Nothing, Nothing)
        Loop

        Dim contents(WebBrowser4.DocumentStream.Length - 1) As Byte
        WebBrowser4.DocumentStream.Read(contents, 0, WebBrowser4.DocumentStream.Length)
        Dim html As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(contents)

        Dim match As Match
        ' The count is cut from the page by matching the whole sentence and then removing the text
        ' on either side of the number. With no match, result1 is an empty string and so is
        ' result3.
        Dim reg As New Regex("今日ついたペタ：<span><strong>.*</strong>ペタ</span></p>", RegexOptions.IgnoreCase)
        match = reg.Match(html)
        ' Example: a match of the label, then 45, then the closing tags becomes 45 after both
        ' replacements below.
        Dim result1 As String = match.Value
        '今日ついたペタ：<span><strong>1234
        Dim result2 As String = System.Text.RegularExpressions.Regex.Replace(result1, "今日ついたペタ：<span><strong>", "")
        'ペタ</span></p>
        Dim result3 As String = System.Text.RegularExpressions.Regex.Replace(result2, "</strong>ペタ</span></p>", "")
        ' Kept as text so the message box shows it exactly as the page gave it.
        petakaisu2 = result3
        Dim Result As System.Windows.Forms.DialogResult
        ' Shown with an OK button only, so the choice in Result does not stop the collection that
        ' follows.
        Result = MessageBox.Show("今日ついた　" & petakaisu2 & "　ペタに感謝のペタ返しをします。" & Chr(10) & "なお、ページを読込むのに多少時間がかかります。", _
        "今日ついたペタ", MessageBoxButtons.OK, MessageBoxIcon.Question)

        Dim str As Double
        ' If the count was not found, result3 is empty and CDbl throws. On Error Resume Next
        ' skips it, so str stays 0 and no page is read.
        str = CDbl(result3) / 20
        ' Rounds up, so a part page still counts as a page. For example, 45 / 20 = 2.25 gives 3
        ' pages, and 20 gives exactly 1.
        str = Math.Ceiling(str)
        kanshapeta_loop = CInt(str)
        ' Path and datadownload must be set here, before the call below, because
        ' today_kanshapeta_Button555_Click reads both.
        Path = MyDocumentfilePath & "\deleteAmeID\今日ついたペタに感謝のペタ返しＩＤ.txt"
        datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="
        Call today_kanshapeta_Button555_Click(Nothing, Nothing)

    End Sub


    ''' <summary>
    ''' Same page loop as the reader collector, but the address is datadownload with the page number
    ''' appended, and no match-only step runs. The full HTML of every page, minus one fragment, goes
    ''' to jyogaishori.
    ''' </summary>
    Private Sub today_kanshapeta_Button555_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        For kankaku2 As Long = 1 To kanshapeta_loop
            ' Example: with kanshapeta_loop = 3, pages ending in 1, 2 and 3 are read, in that
            ' order.
            Dim selectpage As String = datadownload & kankaku2
            WebBrowser4.Navigate(selectpage) ' HTML content is get loaded on WebBrowser control.

            webcompflag = False

            Do Until webcompflag = True
                Application.DoEvents()
                System.Threading.Thread.Sleep(100) 'ペタ検出されるまで待つ
                Call Throughtime3_Click(Nothing, Nothing)
            Loop
            Dim contents(WebBrowser4.DocumentStream.Length - 1) As Byte
            WebBrowser4.DocumentStream.Read(contents, 0, WebBrowser4.DocumentStream.Length)
            Dim html As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(contents)

            ' Write strings to file.
            Dim document As String

            Dim htmlText As String = html

            If True Then
                document = "C:\v15fy475ny\lm3vpbz58t.txt"

                Dim Encoders As System.Text.Encoding
                Encoders = Encoding.GetEncoding(65001)
                Dim sw As StreamWriter = New StreamWriter(document, True, Encoders)
                sw.Write(htmlText)
                sw.Close()
            End If
        Next
        Dim txt As String '元のファイル全体
        'ファイル全体をまとめて読み込む
        Dim sr As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        txt = sr.ReadToEnd()
        sr.Close()
        ' Only the closing quote and title attribute that follow each ID in a link are removed.
        ' Everything else in the pages is kept for jyogaishori.
        Dim result As String = System.Text.RegularExpressions.Regex.Replace(txt, _
            "/"" title=""", "")

        'ファイルに書き込み（上書き）
        Dim sw2 As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))
        ' As in the reader collector, the marker line goes first and the cleaned pages are
        ' appended after it.
        sw2.WriteLine("startpagepeta")
        sw2.Close()

        Dim filePath As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'ファイルに追加して書き込み
        Dim writer As New StreamWriter(filePath, True, enc)
        writer.Write(result)
        writer.Close()

        Call jyogaishori(Nothing, Nothing)

        Dim sr3 As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Dim txt2 As String = sr3.ReadToEnd()
        sr3.Close()

        ' Path comes from the menu handler that started this run. Because it is shared, a handler
        ' that forgets to set it writes over whichever list was saved last.
        Dim sw3 As New StreamWriter(Path, False, System.Text.Encoding.GetEncoding(65001))
        sw3.Write(txt2)
        sw3.Close()
        ' A failed save keeps the work file, so a later run appends to it and the next list also
        ' holds these pages.
        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        System.IO.File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub

    ''' <summary>
    ''' Each handler in this group sets the page count and output file and then runs the same
    ''' collector on the received-peta pages. Page count × 20 gives the number of names in the menu
    ''' text, for example 1 page for 20.
    ''' </summary>
    Private Sub ToolStripMenuItem38_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem38.Click
        '　ついたペタ20名分"
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        ' Each menu size gets its own file name, so lists of different sizes do not overwrite one
        ' another.
        Path = MyDocumentfilePath & "\deleteAmeID\ついたペタ２０名分ＩＤ.txt"
        kanshapeta_loop = 1
        datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="
        Call kanshapeta_Button55555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same steps as today_kanshapeta_Button555_Click. The only difference is that its page count
    ''' comes from the calling menu handler rather than from today's count.
    ''' </summary>
    Private Sub kanshapeta_Button55555_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        For kankaku2 As Long = 1 To kanshapeta_loop
            Dim selectpage As String = datadownload & kankaku2
            WebBrowser4.Navigate(selectpage) ' HTML content is get loaded on WebBrowser control.

            webcompflag = False

            Do Until webcompflag = True
                Application.DoEvents()
                System.Threading.Thread.Sleep(100) 'ペタ検出されるまで待つ
                Call Throughtime3_Click(Nothing, Nothing)
            Loop
            Dim contents(WebBrowser4.DocumentStream.Length - 1) As Byte
            WebBrowser4.DocumentStream.Read(contents, 0, WebBrowser4.DocumentStream.Length)
            Dim html As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(contents)

            ' Write strings to file.
            Dim document As String

            Dim htmlText As String = html

            If True Then
                document = "C:\v15fy475ny\lm3vpbz58t.txt"

                Dim Encoders As System.Text.Encoding
                Encoders = Encoding.GetEncoding(65001)
                Dim sw As StreamWriter = New StreamWriter(document, True, Encoders)
                sw.Write(htmlText)
                sw.Close()
            End If
        Next
        Dim txt As String '元のファイル全体
        'ファイル全体をまとめて読み込む
        Dim sr As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        txt = sr.ReadToEnd()
        sr.Close()
        Dim result As String = System.Text.RegularExpressions.Regex.Replace(txt, _
            "/"" title=""", "")

        'ファイルに書き込み（上書き）
        Dim sw2 As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))
        sw2.WriteLine("startpagepeta")
        sw2.Close()

        Dim filePath As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'ファイルに追加して書き込み
        Dim writer As New StreamWriter(filePath, True, enc)
        writer.Write(result)
        writer.Close()

        Call jyogaishori(Nothing, Nothing)

        Dim sr3 As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Dim txt2 As String = sr3.ReadToEnd()
        sr3.Close()

        Dim sw3 As New StreamWriter(Path, False, System.Text.Encoding.GetEncoding(65001))
        sw3.Write(txt2)
        sw3.Close()
        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        System.IO.File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub

    ''' <summary>
    ''' 2 pages of 20 names cover the 40-name choice.
    ''' </summary>
    Private Sub ToolStripMenuItem39_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem39.Click
        '　ついたペタ40名分"
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ついたペタ４０名分ＩＤ.txt"
        kanshapeta_loop = 2
        datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="
        Call kanshapeta_Button55555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 3 pages cover 60 names.
    ''' </summary>
    Private Sub ToolStripMenuItem49_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem49.Click
        '　ついたペタ60名分"
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ついたペタ６０名分ＩＤ.txt"
        kanshapeta_loop = 3
        datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="
        Call kanshapeta_Button55555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 4 pages cover 80 names.
    ''' </summary>
    Private Sub ToolStripMenuItem41_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem41.Click
        '　ついたペタ80名分"
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ついたペタ８０名分ＩＤ.txt"
        kanshapeta_loop = 4
        datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="
        Call kanshapeta_Button55555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 5 pages cover 100 names.
    ''' </summary>
    Private Sub ToolStripMenuItem50_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem50.Click
        '　ついたペタ100名分"
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ついたペタ１００名分ＩＤ.txt"
        kanshapeta_loop = 5
        datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="
        Call kanshapeta_Button55555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 10 pages cover 200 names.
    ''' </summary>
    Private Sub ToolStripMenuItem40_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem40.Click
        '　ついたペタ200名分"
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ついたペタ２００名分ＩＤ.txt"
        kanshapeta_loop = 10
        datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="
        Call kanshapeta_Button55555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 15 pages cover 300 names.
    ''' </summary>
    Private Sub ToolStripMenuItem53_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem53.Click
        '　ついたペタ300名分"
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ついたペタ３００名分ＩＤ.txt"
        kanshapeta_loop = 15
        datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="
        Call kanshapeta_Button55555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 20 pages cover 400 names.
    ''' </summary>
    Private Sub ToolStripMenuItem52_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem52.Click
        '　ついたペタ400名分"
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ついたペタ４００名分ＩＤ.txt"
        kanshapeta_loop = 20
        datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="
        Call kanshapeta_Button55555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 25 pages cover 500 names, the largest choice, and so the longest run, since each page waits
    ''' for its own load.
    ''' </summary>
    Private Sub ToolStripMenuItem51_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem51.Click
        '　ついたペタ500名分"
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ついたペタ５００名分ＩＤ.txt"
        kanshapeta_loop = 25
        datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="
        Call kanshapeta_Button55555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The sent-peta group uses a different base address and hands off to
    ''' kanshapeta_Button55566_Click. Page counts follow the same 20-per-page rule.
    ''' </summary>
    Private Sub ToolStripMenuItem62_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem62.Click
        '　つけたペタ20名分"
        On Error Resume Next
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        kanshapeta_loop = 1
        Path = MyDocumentfilePath & "\deleteAmeID\つけたペタ２０名分ＩＤ.txt"
        datadownload = "http://peta.ameba.jp/p/showSelfPeta.do?pageNo="
        Call kanshapeta_Button55566_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Identical in every step to kanshapeta_Button55566_Click's received-peta twin,
    ''' kanshapeta_Button55555_Click. Only the caller's datadownload and Path differ.
    ''' </summary>
    Private Sub kanshapeta_Button55566_Click(sender As Object, e As EventArgs)
        On Error Resume Next

        For kankaku2 As Long = 1 To kanshapeta_loop
            Dim selectpage As String = datadownload & kankaku2
            WebBrowser4.Navigate(selectpage) ' HTML content is get loaded on WebBrowser control.

            webcompflag = False

            Do Until webcompflag = True
                Application.DoEvents()
                System.Threading.Thread.Sleep(100) 'ペタ検出されるまで待つ
                Throughtime3_Click(Nothing, Nothing)
            Loop
            Dim contents(WebBrowser4.DocumentStream.Length - 1) As Byte
            WebBrowser4.DocumentStream.Read(contents, 0, WebBrowser4.DocumentStream.Length)
            Dim html As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(contents)

            ' Write strings to file.
            Dim document As String

            Dim htmlText As String = html

            If True Then
                document = "C:\v15fy475ny\lm3vpbz58t.txt"

                Dim Encoders As System.Text.Encoding
                Encoders = Encoding.GetEncoding(65001)
                Dim sw As StreamWriter = New StreamWriter(document, True, Encoders)
                sw.Write(htmlText)
                sw.Close()
            End If
        Next
        Dim txt As String '元のファイル全体
        'ファイル全体をまとめて読み込む
        Dim sr As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        txt = sr.ReadToEnd()
        sr.Close()
        ' The same fragment removal as the received-peta collector, so both kinds of page are left
        ' in the shape that jyogaishori is given.
        Dim result As String = System.Text.RegularExpressions.Regex.Replace(txt, _
            "/"" title=""", "")

        'ファイルに書き込み（上書き）
        Dim sw2 As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))
        sw2.WriteLine("startpagepeta")
        sw2.Close()

        Dim filePath As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'ファイルに追加して書き込み
        Dim writer As New StreamWriter(filePath, True, enc)
        writer.Write(result)
        writer.Close()

        Call jyogaishori(Nothing, Nothing)

        Dim sr3 As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Dim txt2 As String = sr3.ReadToEnd()
        sr3.Close()

        ' The result is copied to the sent-peta file that the menu handler chose, overwriting any
        ' earlier list of that size.
        Dim sw3 As New StreamWriter(Path, False, System.Text.Encoding.GetEncoding(65001))
        sw3.Write(txt2)
        sw3.Close()
        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        System.IO.File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub

    ''' <summary>
    ''' 2 pages cover 40 names.
    ''' </summary>
    Private Sub ToolStripMenuItem61_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem61.Click
        '　つけたペタ40名分"
        On Error Resume Next
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        kanshapeta_loop = 2
        Path = MyDocumentfilePath & "\deleteAmeID\つけたペタ４０名分ＩＤ.txt"
        datadownload = "http://peta.ameba.jp/p/showSelfPeta.do?pageNo="
        Call kanshapeta_Button55566_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 3 pages cover 60 names.
    ''' </summary>
    Private Sub ToolStripMenuItem60_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem60.Click
        '　つけたペタ60名分"
        On Error Resume Next
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        kanshapeta_loop = 3
        Path = MyDocumentfilePath & "\deleteAmeID\つけたペタ６０名分ＩＤ.txt"
        datadownload = "http://peta.ameba.jp/p/showSelfPeta.do?pageNo="
        Call kanshapeta_Button55566_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 4 pages cover 80 names.
    ''' </summary>
    Private Sub ToolStripMenuItem59_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem59.Click
        '　つけたペタ80名分"
        On Error Resume Next
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        kanshapeta_loop = 4
        Path = MyDocumentfilePath & "\deleteAmeID\つけたペタ８０名分ＩＤ.txt"
        datadownload = "http://peta.ameba.jp/p/showSelfPeta.do?pageNo="
        Call kanshapeta_Button55566_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 5 pages cover 100 names.
    ''' </summary>
    Private Sub ToolStripMenuItem58_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem58.Click
        '　つけたペタ100名分"
        On Error Resume Next
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        kanshapeta_loop = 5
        Path = MyDocumentfilePath & "\deleteAmeID\つけたペタ１００名分ＩＤ.txt"
        datadownload = "http://peta.ameba.jp/p/showSelfPeta.do?pageNo="
        Call kanshapeta_Button55566_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 10 pages cover 200 names.
    ''' </summary>
    Private Sub ToolStripMenuItem56_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem56.Click
        '　つけたペタ200名分"
        On Error Resume Next
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        kanshapeta_loop = 10
        Path = MyDocumentfilePath & "\deleteAmeID\つけたペタ２００名分ＩＤ.txt"
        datadownload = "http://peta.ameba.jp/p/showSelfPeta.do?pageNo="
        Call kanshapeta_Button55566_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 15 pages cover 300 names.
    ''' </summary>
    Private Sub ToolStripMenuItem55_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem55.Click
        '　つけたペタ300名分"
        On Error Resume Next
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        kanshapeta_loop = 15
        Path = MyDocumentfilePath & "\deleteAmeID\つけたペタ３００名分ＩＤ.txt"
        datadownload = "http://peta.ameba.jp/p/showSelfPeta.do?pageNo="
        Call kanshapeta_Button55566_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 20 pages cover 400 names.
    ''' </summary>
    Private Sub ToolStripMenuItem54_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem54.Click
        '　つけたペタ400名分"
        On Error Resume Next
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        kanshapeta_loop = 20
        Path = MyDocumentfilePath & "\deleteAmeID\つけたペタ４００名分ＩＤ.txt"
        datadownload = "http://peta.ameba.jp/p/showSelfPeta.do?pageNo="
        Call kanshapeta_Button55566_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' 25 pages cover 500 names.
    ''' </summary>
    Private Sub ToolStripMenuItem63_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem63.Click
        '　つけたペタ500名分"
        On Error Resume Next
        Call shokisetei_Click(Nothing, Nothing)
        Call pageyomikomi_Click(Nothing, Nothing)
        Call Label22_Click(Nothing, Nothing)

        kanshapeta_loop = 25
        Path = MyDocumentfilePath & "\deleteAmeID\つけたペタ５００名分ＩＤ.txt"
        datadownload = "http://peta.ameba.jp/p/showSelfPeta.do?pageNo="
        Call kanshapeta_Button55566_Click(Nothing, Nothing)
    End Sub

    '########################################################################################################################
    Private Sub アメンバーに承認した人にペタToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles アメンバーに承認した人にペタToolStripMenuItem.Click
        ' The menu items from here on only forward to other handlers, passing Nothing, so the
        ' target handler does all the setup and collection.
        On Error Resume Next
        Call ToolStripMenuItem43_Click(Nothing, Nothing)
    End Sub

    Private Sub アメンバーに申請した人にペタToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles アメンバーに申請した人にペタToolStripMenuItem.Click
        On Error Resume Next
        Call ToolStripMenuItem44_Click(Nothing, Nothing)
    End Sub

    Private Sub あなたの読者にペタToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles あなたの読者にペタToolStripMenuItem.Click
        On Error Resume Next
        Call 自分の読者リストToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub 読者になったブログにペタToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 読者になったブログにペタToolStripMenuItem.Click
        On Error Resume Next
        Call 読者になったブログ一覧ペタToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' This runs the same sent-peta 20-name collection as ToolStripMenuItem62_Click and writes to
    ''' the same output file.
    ''' </summary>
    Private Sub もう一度ペタペタ帳１ページ２０名分ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles もう一度ペタペタ帳１ページ２０名分ToolStripMenuItem.Click
        On Error Resume Next
        Call ToolStripMenuItem62_Click(Nothing, Nothing)
    End Sub

    Private Sub もう一度ペタペタ帳２ページ４０名分ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles もう一度ペタペタ帳２ページ４０名分ToolStripMenuItem.Click
        On Error Resume Next
        Call ToolStripMenuItem61_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Forwards to the 3-page, 60-name sent-peta handler.
    ''' </summary>
    Private Sub もう一度ペタペタ帳３ページ６０名分ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles もう一度ペタペタ帳３ページ６０名分ToolStripMenuItem.Click
        On Error Resume Next
        Call ToolStripMenuItem60_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Forwards to the 4-page, 80-name sent-peta handler.
    ''' </summary>
    Private Sub もう一度ペタペタ帳４ページ８０名分ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles もう一度ペタペタ帳４ページ８０名分ToolStripMenuItem.Click
        On Error Resume Next
        Call ToolStripMenuItem59_Click(Nothing, Nothing)
    End Sub

End Class
