Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds text lists of IDs from ranking pages. Each genre menu handler resets the form through
    ''' shokisetei_Click, stores an output path in Path and a URL prefix ending in page= in
    ''' datadownload, and then calls Button555_Click. Button558_Click reads those two fields,
    ''' appends pages 1 to 20 to one fixed temporary file, strips a character sequence, puts a
    ''' marker line first, runs jyogaishori (which removes each ID in deleteid.txt and then calls
    ''' kuhakushori to collapse line breaks), and copies the result to Path. Every stage rereads and
    ''' rewrites that same temporary file, so the stages give the intended result only in this
    ''' order, and s100022 holds the file text each time it is read. Separately,
    ''' kanshapeta_tuita_tuketa_Click loads a page in WebBrowser4 and waits until
    ''' WebBrowser4_DocumentCompleted sets webcompflag.
    ''' </summary>
    Public ToolStripButton18teisi As String
    ''' <summary>
    ''' Holds the last full text read from the temporary file by jyogaishori or kuhakushori.
    ''' </summary>
    Public s100022 As String
    ''' <summary>
    ''' Folder under which deleteAmeID, the output lists and the exclusion list deleteid.txt are
    ''' placed.
    ''' </summary>
    Public MyDocumentfilePath As String

    ''' <summary>
    ''' 迷惑ペタリストのダウンロード処理です
    ''' </summary>
    Private Sub Button558_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Builds one ID list from ranking pages 1 to 20 of the genre in datadownload and writes it
        ' to Path. Every step passes data through the same fixed temporary file, and jyogaishori
        ' and kuhakushori edit that file in place, so the order of the steps below must be kept.
        ' With On Error Resume Next, a failed statement is skipped silently and the next one runs.
        On Error Resume Next
        ' i2 counts pages, and its value is appended to datadownload as the page number, so the
        ' first request is for page 1.
        Dim i2 As Long
        i2 = 1
        ' The test sits after the body, so at least one page is always fetched. When page 20 has
        ' been written, i2 becomes 21, 21 > 20 holds, and the loop ends after exactly 20 requests.
        Do
            ' datadownload ends in page=, so the page number is appended directly. For example, 1
            ' gives ...genreCode=dameonna&page=1, and the loop runs through &page=20.
            Dim txtfile4 As String = datadownload & (i2)
            ' A new client is made for every page and disposed right after its download, so
            ' nothing carries over from one request to the next.
            Dim htmlGet4 As New System.Net.WebClient
            'エンコードを指定する
            htmlGet4.Encoding = System.Text.Encoding.GetEncoding(65001)
            'ダウンロード
            Dim data4 As String = htmlGet4.DownloadString(txtfile4)
            '後始末
            htmlGet4.Dispose()
            ' Throughtime3_Click runs once per page here and once per pass of the wait loop in
            ' kanshapeta_tuita_tuketa_Click, and Nothing is always passed for both arguments.
            Throughtime3_Click(Nothing, Nothing)
            '書き込み（utf-8）
            Dim saveDirectory4 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
            ' Code page 65001 is UTF-8. Every reader and writer of the temporary file in this file
            ' uses it, so text written by one stage is read back unchanged by the next.
            Dim encode24 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
            '書き込み用のファイルを開く
            Dim wf4 As New System.IO.StreamWriter(saveDirectory4, True, encode24)
            ' Because the writer appends, pages land in request order with page 1 first. Text left
            ' in the file by an earlier run that stopped before the final delete would stay ahead
            ' of page 1.
            wf4.Write(data4)
            ' The writer is closed on each pass so the file is not held open when the next page is
            ' appended or when it is read back below.
            wf4.Close()
            i2 = i2 + 1
        Loop Until i2 > 20
        ' These two calls come after the last append and before the read-back, so anything they
        ' write into the temporary file ends up in s5 and from there in the list.
        Button222_Click(Nothing, Nothing)

        Button333_Click(Nothing, Nothing)
        '=============================================================
        Dim sr6 As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        ' s5 takes the whole temporary file in one read. Once the file is truncated below, s5 is
        ' the only copy of the downloaded text.
        Dim s5 As String

        s5 = sr6.ReadToEnd()
        ' The reader must be closed before the file is reopened for overwriting, because an open
        ' StreamReader shares the file for reading only and the truncating writer could not open
        ' it.
        sr6.Close()
        Dim s4 As String

        ' Removes every occurrence of the three characters / " > from the downloaded text. None of
        ' them is special in a regular expression, so the match is literal.
        s4 = System.Text.RegularExpressions.Regex.Replace(s5, "/"">", "")
        ' With append False, this truncates the temporary file and starts it with the line
        ' startpagepeta. The downloaded text must already be in s5 at this point, or it is lost.
        Dim w6 As New System.IO.StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))
        w6.WriteLine("startpagepeta")
        ' After this close the file holds only the marker line and its line break. For example, if
        ' s4 is abc, the two appends give the lines startpagepeta and abc.
        w6.Close()

        Dim saveDirectory6 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim encode8 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        '書き込み用のファイルを開く
        Dim wf6 As New System.IO.StreamWriter(saveDirectory6, True, encode8)
        ' s4 starts right after the marker's line break, so the marker stays alone on the first
        ' line. jyogaishori removes it only if deleteid.txt lists that exact word.
        wf6.Write(s4)
        wf6.Close()
        ' Exclusions and blank-line removal must run after the marker is written and before the
        ' result is copied to Path. Both work on the temporary file only.
        jyogaishori(Nothing, Nothing)
        ' This read happens after jyogaishori returns, and jyogaishori calls kuhakushori before it
        ' returns, so the text read here already has both the exclusions and the collapsed line
        ' breaks.
        Dim sr As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        'いらない情報を除外
        Dim jyogaichild1 As String
        jyogaichild1 = sr.ReadToEnd()
        sr.Close()
        '書き込み（utf-8）
        Dim saveDirectory As String = Path
        Dim encode As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        '書き込み用のファイルを開く
        Dim wf As New System.IO.StreamWriter(saveDirectory, False, encode)
        ' With append False the list at Path is replaced, not extended, so running the same genre
        ' twice leaves only the newest list.
        wf.Write(jyogaichild1)
        ' Under On Error Resume Next, Err keeps the last error raised in this method. The check on
        ' the next line can therefore catch an earlier failure, such as one failed page download,
        ' and in that case the temporary file is kept.
        wf.Close()
        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        ' Deleting the temporary file keeps the next run's appends from starting on old data.
        System.IO.File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")
    End Sub
    ''' <summary>
    ''' Loads petaURL in WebBrowser4 and waits on the UI thread until the load completes. It then
    ''' reads the loaded document's raw bytes and decodes them into htmlbase with the document's own
    ''' encoding.
    ''' </summary>
    Private Sub kanshapeta_tuita_tuketa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        WebBrowser4.Navigate(petaURL)
        ' The flag is cleared after Navigate is called and is set only by
        ' WebBrowser4_DocumentCompleted, so the loop below waits for that event.
        webcompflag = False
        ' Navigate returns before the page has loaded. This loop pumps messages with DoEvents so
        ' that WebBrowser4_DocumentCompleted can run on this thread and set webcompflag. Without
        ' the pumping, the flag would never change.
        While webcompflag = False
            Application.DoEvents()
            ' Each pass sleeps 100 ms after pumping, so a load that takes 3 seconds needs about 30
            ' passes. There is no limit on passes: the loop ends only when the flag becomes True.
            Threading.Thread.Sleep(100)
            Throughtime3_Click(Nothing, Nothing)
        End While
        ' A Visual Basic array bound is the last index, so Length - 1 gives an array of exactly
        ' Length bytes for the whole stream.
        Dim a(WebBrowser4.DocumentStream.Length - 1) As Byte
        ' The count passed to Read is the full Length, so a single call asks for all the bytes.
        ' Length is a Long and is narrowed to the Integer parameter by implicit conversion.
        WebBrowser4.DocumentStream.Read(a, 0, WebBrowser4.DocumentStream.Length)
        ' Decodes with the character set the loaded document reports, not with a fixed encoding.
        Dim htmlbase As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(a)

    End Sub

    ''' <summary>
    ''' e is not examined, so the flag is set by whichever load finishes. The wait loop can
    ''' therefore end on a load that an earlier Navigate call started, not only on the page
    ''' kanshapeta_tuita_tuketa_Click requested.
    ''' </summary>
    Private Sub WebBrowser4_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser4.DocumentCompleted
        On Error Resume Next
        ' Ends the wait loop in kanshapeta_tuita_tuketa_Click. This handler runs for every
        ' navigation of WebBrowser4, including those started by yomikomi_Click and
        ' pageyomikomi_Click.
        webcompflag = True
    End Sub
    ''' <summary>
    ''' Requests a fixed page in WebBrowser4. Every genre handler calls this right after
    ''' shokisetei_Click. The load finishes later, while messages are pumped, and its
    ''' DocumentCompleted event sets webcompflag.
    ''' </summary>
    Private Sub yomikomi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Dim uriheader As New System.Uri("http://jisakusoftware.meldavan.example/yomikomi")
        ' Navigate is asynchronous, so callers continue before this page has finished loading.
        WebBrowser4.Navigate(uriheader)
    End Sub
    ''' <summary>
    ''' Follows the same pattern as yomikomi_Click with another fixed page. A load it starts also
    ''' sets webcompflag when it completes.
    ''' </summary>
    Private Sub pageyomikomi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Dim uriheader As New System.Uri("http://meldavan.example/petacleaner_kesitarou_home/pageyomikomi")
        WebBrowser4.Navigate(uriheader)
    End Sub
    ''' <summary>
    ''' The parameter list matches a DocumentCompleted handler, but there is no Handles clause and
    ''' the shown callers pass Nothing, so this runs only when it is called directly.
    ''' </summary>
    Private Sub shokisetei_Click(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)
        ' Resets the label, list and stop flags before a new run. Every genre menu item calls this
        ' first.
        On Error Resume Next
        Dim nca6 As Integer = 0
        ' The Integer is converted implicitly, so the label shows the text 0.
        Label3.Text = nca6
        ' Clearing ListBox1 removes the entries of the previous run, so the box starts empty for
        ' the new genre.
        ListBox1.Items.Clear()
        ' ToolStripButton18teisi is reset to an empty string at the start of every run.
        ToolStripButton18teisi = ""
        ' DOから抜ける is a String, so this stores the text "False". Any code that reads it has to
        ' compare against that text.
        DOから抜ける = False

    End Sub
    ''' <summary>
    ''' Removes each entry of deleteid.txt from the temporary file, one entry per pass, and then
    ''' squeezes out the blank lines left behind. FileShare.ReadWrite allows the list to be opened
    ''' even while another handle has it open for writing.
    ''' </summary>
    Private Sub jyogaishori(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Errors are skipped here too. If deleteid.txt is missing, the loop ends on its first
        ' pass, and only kuhakushori's line-break collapsing is applied to the temporary file.
        On Error Resume Next
        ' FileMode.Open does not create the file, so the list must already exist. If
        ' MyDocumentfilePath is Nothing, concatenation treats it as empty and the path starts with
        ' a backslash.
        Dim fs As New System.IO.FileStream( _
       MyDocumentfilePath & "\deleteAmeID\seting\data\deleteid.txt", _
        System.IO.FileMode.Open, _
        System.IO.FileAccess.Read, _
        System.IO.FileShare.ReadWrite)

        '指定されたパス名のファイルをUTF-8コードで開く
        Dim sr As New System.IO.StreamReader(fs, System.Text.Encoding.GetEncoding(65001))
        Dim jyogai1 As String
        ' strju91 holds the file text after the current entry has been removed.
        Dim strju91 As String

        ' Runs one pass per line of deleteid.txt. Each pass reads the file, removes one entry and
        ' writes the file back, so a list of 50 entries means 50 full read-and-rewrite cycles of
        ' the temporary file.
        Do
            ' The file is reread on every pass, so each entry works on text already stripped by
            ' the entries before it.
            Dim sr5 As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
            s100022 = sr5.ReadToEnd()
            sr5.Close()

            ' After the last line, or when the list could not be opened, jyogai1 is Nothing and the
            ' loop ends before the file is rewritten, so the list keeps its text.
            jyogai1 = sr.ReadLine
            ' The entry is spliced into the pattern below without escaping, so characters such as
            ' . or * in it act as regex syntax. The lookarounds stop a match that touches a word
            ' character or hyphen on either side. With the entry abc, abc on its own line is
            ' removed, while abcd and x-abc are left as they are.
            If jyogai1 Is Nothing Then Exit Do
            '文字列中の文字列Aを文字列Bに置き換える（前後にＩＤの文字が続く所は別のＩＤなので残す）
            strju91 = System.Text.RegularExpressions.Regex.Replace(s100022, "(?<![\w-])" & jyogai1 & "(?![\w-])", "")
            ' The rewrite uses append False, so the whole file is replaced by strju91 before the
            ' next entry is read.
            Dim saveDirectory15 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
            Dim encode15 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
            '書き込み用のファイルを開く
            Dim wf15 As New System.IO.StreamWriter(saveDirectory15, False, encode15)
            'saveDirectoryにsを書き込む
            wf15.Write(strju91)
            ' The Loop Until test uses =, and for a String that treats Nothing and the empty
            ' string as equal. A blank line in deleteid.txt therefore ends the loop after its
            ' pass, and the entries below it are not applied.
            wf15.Close()
            '閉じる
        Loop Until jyogai1 = Nothing
        ' The list reader stays open for the whole loop because it gives one line per pass. It is
        ' closed only after the last entry has been read.
        sr.Close()
        ' Blank lines are squeezed out only after every exclusion has run, so the gaps left by all
        ' removed entries are closed in one pass.
        kuhakushori(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Collapses every run of consecutive CRLF pairs in the temporary file to a single CRLF and
    ''' writes the result back in place. For example, a CRLF CRLF CRLF b becomes a CRLF b. A lone LF
    ''' or CR is not matched, so such line breaks stay as they are. A run at the very start or end
    ''' of the text is shortened to one CRLF, not removed.
    ''' </summary>
    Private Sub kuhakushori(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Dim sr14 As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        ' s100022 is shared with jyogaishori and is overwritten here with the file's current text.
        s100022 = sr14.ReadToEnd()
        sr14.Close()
        ' strju92 holds the collapsed text that replaces the file's contents.
        Dim strju92 As String

        '文字列中の文字列Aを文字列Bに置き換える
        strju92 = System.Text.RegularExpressions.Regex.Replace(s100022, "(" & vbCrLf & "){1,}", vbCrLf)
        '書き込み（utf-8）
        Dim saveDirectory30 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim encode29 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        '書き込み用のファイルを開く
        Dim wf30 As New System.IO.StreamWriter(saveDirectory30, False, encode29)
        'saveDirectoryにsを書き込む
        wf30.Write(strju92)
        wf30.Close()
    End Sub

    ''' <summary>
    ''' After a step under On Error Resume Next, shows the error it left in Err and returns True, so
    ''' the caller can stop before deleting or sending anything. Returns False when nothing failed.
    ''' </summary>
    Private Function 失敗したら知らせる() As Boolean
        ' Err.Number is 0 when no error has been recorded. Any nonzero value counts as a failure,
        ' whichever statement left it.
        If Err.Number = 0 Then Return False
        ' The box shows the recorded description, so the user sees the text of the most recent
        ' error that was skipped.
        MessageBox.Show(Err.Description, "状況", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Return True
    End Function
    Private Sub ToolStripButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton21.Click
        On Error Resume Next
        ' Show opens the form's default instance without blocking, so this returns at once.
        My.Forms.jyogaishori1.Show()
    End Sub
    Private Sub インポートToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next

    End Sub
    ''' <summary>
    ''' Calls the toolbar button's handler directly, so the menu item and ToolStripButton21 open the
    ''' same form. The Nothing arguments are never read by that handler.
    ''' </summary>
    Private Sub ペタ除外者リストToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ペタ除外者リストToolStripMenuItem.Click
        On Error Resume Next
        ToolStripButton21_Click(Nothing, Nothing)
    End Sub
    Private Sub ダメ女ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ダメ女ランキング１５００位ToolStripMenuItem.Click
        ' Every genre menu item below follows these same steps. Only the output file name and the
        ' genreCode in the URL differ.
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        ' Navigate inside yomikomi_Click returns at once, so that page may still be loading while
        ' Label22_Click, the field assignments and Button555_Click run.
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        ' Path and datadownload are the form fields that Button558_Click reads for its target file
        ' and page URLs, so they are set before the download is started. Each run overwrites both.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ダメ女ランキング５００ＩＤ" & ".txt"
        ' The URL is left ending in page= so that a page number can be appended to it.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=dameonna&page="
        ' Button555_Click is called last, after both fields hold this genre's values. Called any
        ' earlier, it would see the previous genre's Path and datadownload.
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 小悪魔ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 小悪魔ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        ' For example, with MyDocumentfilePath set to C:\Data, this list is written to
        ' C:\Data\deleteAmeID\ペタＩＤ＿小悪魔ランキング５００ＩＤ.txt.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿小悪魔ランキング５００ＩＤ" & ".txt"
        ' Once a page number is appended, page 7 of this genre is requested with the query ending
        ' genreCode=koakuma&page=7.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=koakuma&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 腐女子ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 腐女子ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿腐女子ランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=fujoshi&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 独身貴族ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 独身貴族ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿独身貴族ランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=dokushin&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub ひとりもんランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ひとりもんランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        ' The list file names end in ５００ＩＤ and the menu names say １５００位, but the shown download
        ' loop fetches 20 pages whatever either number says.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ひとりもんランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hitorimon&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub バツイチランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バツイチランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿バツイチランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=batsuichi&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 自由人ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自由人ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿自由人ランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=jiyujin&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub メガネランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles メガネランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿メガネランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=megane&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub ろくでなしランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ろくでなしランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ろくでなしランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=rokudenashi&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub ヒゲランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヒゲランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ヒゲランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hige&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub ヲタクランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ヲタクランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ヲタクランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=wotaku&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub のんだくれランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles のんだくれランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿のんだくれランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=nondakure&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub ほろよいランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ほろよいランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ほろよいランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=horoyoi&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub へべれけランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles へべれけランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿へべれけランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hebereke&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub ひとでなしランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ひとでなしランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ひとでなしランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hitodenashi&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub あらくれランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles あらくれランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿あらくれランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=arakure&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub メタボランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles メタボランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿メタボランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=metabo&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 脱メタボランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 脱メタボランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿脱メタボランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=datsumetabo&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub ツンデレランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ツンデレランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ツンデレランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=tsundere&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub LGBTランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LGBTランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        ' The file name uses the capital letters LGBT and the genreCode uses lowercase lgbt. The
        ' two strings are set independently, so changing one does not change the other.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿LGBTランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=lgbt&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub ニューハーフランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ニューハーフランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ニューハーフランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=newhalf&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub アウトローランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アウトローランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿アウトローランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=outlow&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub ハードボイルドランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ハードボイルドランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ハードボイルドランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hardboiled&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 元ギャル元ヤンランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 元ギャル元ヤンランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        ' The file name puts a full-width ＿ between 元ギャル and 元ヤン, which the menu item's name does
        ' not have, so any code that looks up this list file needs this exact spelling.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿元ギャル＿元ヤンランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=galyan&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub セレブランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles セレブランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿セレブランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=celeb&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 美容コスメジャンル１４００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 美容コスメジャンル１４００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        ' Despite the menu item's name, this handler sets the happylife genreCode and the ハッピーライフ
        ' list file. As with every handler, the two fields, not the name, decide what is fetched
        ' and where it is saved.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ハッピーライフランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=happylife&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 健康ダイエットジャンル３１００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 健康ダイエットジャンル３１００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        ' This handler also pairs its menu item with a different list, genreCode wonderfullife and
        ' the ワンダフルライフ file.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ワンダフルライフランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=wonderfullife&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 出産子育てジャンル９０００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 出産子育てジャンル９０００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        ' From here through the 車バイク handler, each menu name names one genre while Path and
        ' datadownload name another, here sawayaka. Button555_Click receives the pair that is
        ' written to the fields.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿さわやかな日びランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=sawayaka&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 料理食べ物ジャンル３７００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 料理食べ物ジャンル３７００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿キュートな毎日ランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=cute&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub ドリンクお酒ジャンル９００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ドリンクお酒ジャンル９００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ロックな日びランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=rock&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 生活インテリアジャンル６３００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 生活インテリアジャンル６３００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ぐうたらブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=gutara&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub ペットジャンル３６００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ペットジャンル３６００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿のんびりブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=nombiri&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 園芸ジャンル１５００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 園芸ジャンル１５００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿脱力系ブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=datsuryoku&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 趣味ゲームジャンル６８００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 趣味ゲームジャンル６８００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿まったりブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=mataari&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 映画ＴＶジャンル１６００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 映画ＴＶジャンル１６００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿キラキラブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kirakira&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 音楽ジャンル２４００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 音楽ジャンル２４００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿お気楽ブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=okiraku&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 旅行海外情報ジャンル３２００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 旅行海外情報ジャンル３２００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿気まぐれブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kimagure&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 読書コミックジャンル２１００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 読書コミックジャンル２１００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿気ままブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kimama&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub パソコン家電ジャンル１０００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles パソコン家電ジャンル１０００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿テキトーブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=tekitou&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub アウトドア釣りジャンル１４００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アウトドア釣りジャンル１４００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿いいかげんブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=iikagen&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub スポーツジャンル２８００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles スポーツジャンル２８００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ドタバタブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=dotabata&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 車バイクジャンル１４００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 車バイクジャンル１４００ブログに足あとペタToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ウダウダブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=udauda&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub 自己満ブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自己満ブログランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿自己満ブログランキング５００ＩＤ" & ".txt"
        ' From here on the names match again: the menu, the file name and the genreCode all name
        ' the same ranking, as with jikoman here.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=jikoman&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub ジコチューブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ジコチューブログランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ジコチューブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=jikochu&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub くだらないブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles くだらないブログランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿くだらないブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kudaranai&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    Private Sub つれづれブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles つれづれブログランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        '念の為の初期化
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿つれづれブログランキング５００ＩＤ" & ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=tsurezure&page="
        ' As in every handler, Path ends in .txt and datadownload ends in page=. A run for this
        ' genre writes ペタＩＤ＿つれづれブログランキング５００ＩＤ.txt under deleteAmeID.
        Button555_Click(Nothing, Nothing)

    End Sub

End Class
