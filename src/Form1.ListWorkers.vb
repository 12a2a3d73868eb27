' Builds a list of blog or profile IDs from numbered listing pages, plus the form's wait,
' progress-bar and tray handlers. Each collector appends a page number to datadownload, fetches
' pages with WebClient or with WebBrowser4, and appends the raw HTML to one shared working file. A
' pair of helpers then runs in a fixed order: the first rewrites the file as one regex match per
' line, and the second strips the URL prefix. The collector then strips the trailing text, writes
' a startpagepeta line at the top, calls jyogaishori, copies the file to Path and deletes the
' working file. Everything runs on the UI thread under On Error Resume Next, so a failing
' statement is skipped and later steps work on whatever the file then holds.
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read as a Boolean in the first wait loop of blogkiji_petaangou_Click; when its text converts
    ''' to True, for example "True", that loop stops waiting for webcompflag.
    ''' </summary>
    Public DOから抜ける As String
    ''' <summary>
    ''' Holds the href taken from the first petaLink anchor; blogkiji_petaangou_Click sets it and
    ''' then navigates WebBrowser4 to it.
    ''' </summary>
    Public strResult3 As String
    ''' <summary>
    ''' Set to 1 when ComboBox1 shows "はい" and to 0 for "いいえ"; any other text leaves the earlier
    ''' value in place.
    ''' </summary>
    Public Close_shori As Integer
    ''' <summary>
    ''' Upper bound of the Throughtime_Click loop in 100 ms steps, so 20 gives 21 sleeps, about 2.1
    ''' seconds.
    ''' </summary>
    Public timeloop2 As Integer
    ''' <summary>
    ''' Wait length in tenths of a second, set from ComboBox2; "3秒" gives 30, which Label2_Click
    ''' runs as 31 sleeps of 100 ms.
    ''' </summary>
    Public timeloop As Integer
    ''' <summary>
    ''' Start page that blogkiji_petaangou_Click loads before looking for the petaLink anchor.
    ''' </summary>
    Public petaURL As String
    ''' <summary>
    ''' Each extractor loop overwrites this with the current match, so after a run it holds only the
    ''' last match written.
    ''' </summary>
    Public str222 As String
    ''' <summary>
    ''' Destination of every finished list, overwritten on each run. Inside Form1 this field hides
    ''' System.IO.Path, so the bare name Path refers to this string.
    ''' </summary>
    Public Path As String
    ''' <summary>
    ''' URL prefix for paged fetches; the collectors append the loop counter, so h = 7 requests
    ''' datadownload &amp; "7".
    ''' </summary>
    Public datadownload As String
    ''' <summary>
    ''' Click count that Label4_Click shows in Label3.
    ''' </summary>
    Public Counter As Integer
    ''' <summary>
    ''' Counter1 and Counter2 are raised together with Counter on each Label4 click.
    ''' </summary>
    Dim Counter1 As Integer
    Dim Counter2 As Integer
    ''' <summary>
    ''' Page-load gate: each wait loop sets it False and then spins until it is True again.
    ''' Resetting it first keeps a True left over from the previous page from ending the next wait
    ''' at once.
    ''' </summary>
    Public webcompflag As Boolean

    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Loads petaURL, reads the loaded page, takes the href of the first petaLink anchor and loads
    ''' that URL too. The method blocks in message-pumping loops until each load is flagged
    ''' complete.
    ''' </summary>
    Private Sub blogkiji_petaangou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' When a statement fails, for example because there is no document stream or no match,
        ' execution goes on with the next statement instead of leaving the method.
        On Error Resume Next

        Dim url As String
        url = petaURL

        '表示するURL


        WebBrowser4.Navigate(petaURL)
        ' Cleared after Navigate and before the wait, so only a completion signalled from here on
        ' ends the loop.
        webcompflag = False
        Timerイベント(Nothing, Nothing)

        ' DoEvents lets WebBrowser4 and other events run on this UI thread while waiting.
        ' Sleep(100) makes the flag check run about ten times a second instead of spinning.
        While webcompflag = False
            Application.DoEvents()
            Thread.Sleep(100)
            If DOから抜ける Then
                Exit While
            End If
        End While

        ' An upper bound of Length - 1 gives exactly Length bytes, and the single Read below fills
        ' the buffer from the stream's current position.
        Dim buffer(WebBrowser4.DocumentStream.Length - 1) As Byte

        WebBrowser4.DocumentStream.Read(buffer, 0, WebBrowser4.DocumentStream.Length)

        ' Decodes with the encoding the loaded page declares, because the bytes come raw from the
        ' browser's stream.
        Dim strResult As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(buffer)

        ' The lazy .*? ends at the first quote-bracket, so <a class="petaLink" href="X"> matches
        ' up to X">. Only the first match in the page is used.
        Dim myRegex As New Regex("<a class=""petaLink"" href="".*?"">", RegexOptions.IgnoreCase)

        Dim myMatch As Match = myRegex.Match(strResult)

        Dim str As String
        str = myMatch.Value


        ' Removing the opening tag text here and then the closing "> below leaves just the href,
        ' so the example gives X.
        Dim strResult2 As String = Regex.Replace(str, "<a class=""petaLink"" href=""", "")

        strResult3 = Regex.Replace(strResult2, """>", "")


        WebBrowser4.Navigate(strResult3)

        'もう一つ裏に隠れたURLへ
        webcompflag = False
        ' This second wait has no DOから抜ける exit, so it returns only once webcompflag is set True.
        While webcompflag = False
            Application.DoEvents()
            Thread.Sleep(100)

        End While

    End Sub

    ''' <summary>
    ''' Maps the chosen seconds to tenths of a second: "N秒" gives N × 10, so "7秒" gives 70 and "10秒"
    ''' gives 100. Text outside the list leaves timeloop unchanged.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        On Error Resume Next


        ' For "ランダム", 待ち時間乱数 runs first and timeloop is then set to 0, so this 0 replaces anything
        ' that call stored in timeloop.
        If ComboBox2.Text = "ランダム" Then
            待ち時間乱数(Nothing, Nothing)
            timeloop = 0

        ElseIf ComboBox2.Text = "1秒" Then
            timeloop = 10

        ElseIf ComboBox2.Text = "2秒" Then
            timeloop = 20

        ElseIf ComboBox2.Text = "3秒" Then
            timeloop = 30

        ElseIf ComboBox2.Text = "4秒" Then
            timeloop = 40

        ElseIf ComboBox2.Text = "5秒" Then
            timeloop = 50

        ElseIf ComboBox2.Text = "6秒" Then
            timeloop = 60

        ElseIf ComboBox2.Text = "7秒" Then
            timeloop = 70

        ElseIf ComboBox2.Text = "8秒" Then
            timeloop = 80

        ElseIf ComboBox2.Text = "9秒" Then
            timeloop = 90

        ElseIf ComboBox2.Text = "10秒" Then
            timeloop = 100
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        On Error Resume Next

        If ComboBox1.Text = "はい" Then
            Close_shori = 1

        ElseIf ComboBox1.Text = "いいえ" Then
            Close_shori = 0

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next

    End Sub

    ''' <summary>
    ''' Fixed-choice wait: runs timeloop + 1 sleeps of 100 ms while advancing ProgressBar1. It
    ''' returns at once in random mode.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        If ComboBox2.Text = "ランダム" Then Exit Sub
        ProgressBar1.Minimum = 0

        ' A Maximum of 150 is above the largest timeloop (100), so Value = h stays in range for
        ' every ComboBox2 choice.
        ProgressBar1.Maximum = 150

        'ProgressBarの初期値をセット
        ProgressBar1.Value = 0


        ' h runs from 0 to timeloop inclusive, so "5秒" (50) makes 51 passes, about 5.1 seconds,
        ' and the bar stops at 50 of 150.
        For h As Integer = 0 To timeloop
            'コントロールをすぐに描画する
            Application.DoEvents()

            Thread.Sleep(100)
            ProgressBar1.Value = h


        Next h

    End Sub


    ''' <summary>
    ''' Same wait as Label2_Click but bounded by timeloop2 and without the random-mode exit. A value
    ''' above 150 makes the Value assignment fail, and only that statement is skipped.
    ''' </summary>
    Private Sub Throughtime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        ProgressBar1.Minimum = 0

        ProgressBar1.Maximum = 150

        'ProgressBarの初期値をセット
        ProgressBar1.Value = 0

        'Sleepを使用する
        For h As Integer = 0 To timeloop2
            'コントロールをすぐに描画する
            Application.DoEvents()

            'ループ負担軽減
            Thread.Sleep(100)
            ProgressBar1.Value = h

        Next h

    End Sub



    ''' <summary>
    ''' Selects each index in turn; in a multi-select ListBox every item ends up selected.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        For i As Integer = 0 To ListBox1.Items.Count - 1
            ListBox1.SetSelected(i, True)        '事実上の全選択
        Next


    End Sub

    ''' <summary>
    ''' Label3.Text receives Counter through an implicit Integer-to-String conversion.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        Counter += 1
        Label3.Text = Counter

        Counter1 += 1
        Counter2 += 1


    End Sub

    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

        'タスクトレイ化（リサイズイベント発生）
        On Error Resume Next
        ' When minimized, the form is kept Visible rather than hidden, and NotifyIcon1 is shown.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Visible = True
            NotifyIcon1.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Restores the window to Normal; the tray icon stays shown because it is set True here, not
    ''' hidden.
    ''' </summary>
    Private Sub NotifyIcon1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.Click

        'タスクトレイクリック！
        On Error Resume Next
        Me.WindowState = FormWindowState.Normal
        Me.Visible = True
        NotifyIcon1.Visible = True


    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        On Error Resume Next
        ' Shown modally with this form as owner; Dispose runs only after the user closes it,
        ' because ShowDialog returns only then.
        Dim frmDlog1 As New Dialog1
        frmDlog1.ShowDialog(Me)
        frmDlog1.Dispose()
    End Sub

    ''' <summary>
    ''' Fixed wait of 51 passes of 100 ms, about 5.1 seconds, independent of ComboBox2.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        ProgressBar1.Minimum = 0

        ProgressBar1.Maximum = 150

        'ProgressBarの初期値をセット
        ProgressBar1.Value = 0


        For h As Integer = 0 To 50
            'コントロールをすぐに描画する
            Application.DoEvents()

            Thread.Sleep(100)
            ProgressBar1.Value = h

        Next h

    End Sub

    ''' <summary>
    ''' Fixed wait of 11 passes, about 1.1 seconds.
    ''' </summary>
    Private Sub stoptime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        ProgressBar1.Minimum = 0

        ProgressBar1.Maximum = 150

        'ProgressBarの初期値をセット
        ProgressBar1.Value = 0


        For h As Integer = 0 To 10
            'コントロールをすぐに描画する
            Application.DoEvents()

            Thread.Sleep(100)
            ProgressBar1.Value = h


        Next h

    End Sub

    ''' <summary>
    ''' First helper of the entry-link chain that Button556_Click uses. It replaces the working file
    ''' with only the matched anchor starts, one per line.
    ''' </summary>
    Private Sub Button223_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        ' The whole file is read as UTF-8 (code page 65001) and closed before the same path is
        ' reopened for writing. The writer below truncates the file, so its content must already
        ' be in memory.
        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()


        ' This StreamWriter opens in overwrite mode with its default UTF-8 encoding, so the raw
        ' HTML on disk is gone once it is created.
        Dim sd As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt")

        '余分なものを正規表現で消したものを出力

        Dim myRegex As New Regex("<a target=""_blank"" href=""http://ameblo.jp/.*?/entry-", RegexOptions.IgnoreCase)

        Dim myMatches As MatchCollection = myRegex.Matches(strResult)

        '出力結果部分！

        Dim myMatch As Match
        ' Console output is pointed at a synchronized wrapper over sd, so each Console.WriteLine
        ' puts one match on its own line of the working file. AutoFlush pushes every line to the
        ' file as it is written.
        For Each myMatch In myMatches
            '以下の２行と最後１行が改行を可能にする。
            sd.AutoFlush = True
            Dim d As TextWriter
            d = TextWriter.Synchronized(sd)
            Console.SetOut(d)
            str222 = myMatch.Value

            '格納
            Console.WriteLine(str222)

        Next



        sd.Close()

    End Sub

    ''' <summary>
    ''' Second helper: removes the prefix from each line, so the earlier example becomes abc/entry-.
    ''' The result is written back as UTF-8, overwriting the file.
    ''' </summary>
    Private Sub Button334_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        '先ず、ファイルを読み込み、文字列に変換する
        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()


        Dim strResult2 As String = Regex.Replace(strResult, "<a target=""_blank"" href=""http://ameblo.jp/", "")


        'ファイルに書き出す。
        Dim WritefileName As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw As New System.IO.StreamWriter(WritefileName, False, Writeenc)
        '書き込む
        sw.Write(strResult2)
        '閉じる
        sw.Close()

    End Sub

    ''' <summary>
    ''' Collects blog IDs from pages 1 to 10 with WebClient and appends each page to the working
    ''' file. It then runs Button222_Click and Button333_Click and cleans the remaining lines.
    ''' </summary>
    Private Sub Button555_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        For h As Long = 1 To 10

            Dim str555 As String
            ' Joins a String and a Long, so h = 10 gives datadownload followed by "10".
            str555 = datadownload & h

            Dim targetURL As String = str555

            Dim wc As New System.Net.WebClient
            'ダウンロード時の文字コードを指定
            wc.Encoding = System.Text.Encoding.GetEncoding(65001)
            Dim html As String = wc.DownloadString(targetURL)

            wc.Dispose()

            '待ち時間用にダミー
            Throughtime3_Click(Nothing, Nothing)

            'ファイルに書き出す。上書きはOFFで。
            Dim WritefileNamePage As String = "C:\v15fy475ny\lm3vpbz58t.txt"
            Dim WriteencPage As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
            ' Append mode (True) stacks the pages in order. Anything left in the working file by a
            ' run that stopped before the final delete is included as well.
            Dim swPage As New System.IO.StreamWriter(WritefileNamePage, True, WriteencPage)
            '書き込む
            swPage.Write(html)
            '閉じる
            swPage.Close()

        Next


        Button222_Click(Nothing, Nothing)
        Button333_Click(Nothing, Nothing)

        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()


        ' Removes the remaining /"> so that abc/"> becomes abc.
        Dim strResult2 As String = Regex.Replace(strResult, "/"">", "")


        'ファイルに書き出す。
        Dim WritefileName2 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc2 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        ' Append False truncates the file so it holds only the marker line before the cleaned text
        ' is appended. strResult2 was read into memory first, which is why that text survives.
        Dim sw2 As New System.IO.StreamWriter(WritefileName2, False, Writeenc2)

        'スタートページを♪を入れる。
        sw2.WriteLine("startpagepeta")
        sw2.Close()

        Dim WritefileName As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw As New System.IO.StreamWriter(WritefileName, True, Writeenc)

        '書き込む
        sw.Write(strResult2)
        '閉じる
        sw.Close()

        '>重複消し！
        jyogaishori(Nothing, Nothing)


        ' Read again after jyogaishori and copied whole to Path, replacing any earlier list at
        ' that location.
        Dim filename2 As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr2 As New System.IO.StreamReader( _
        filename2, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult2222 As String = sr2.ReadToEnd()
        sr2.Close()
        '>結果をファイルに書きだす<
        Dim WritefileName998 As String = Path
        Dim Writeenc999 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw999 As New System.IO.StreamWriter(WritefileName998, False, Writeenc999)
        '書き込む
        sw999.Write(strResult2222)
        '閉じる
        sw999.Close()

        ' If 失敗したら知らせる returns True, the method leaves here and the working file stays on disk.
        ' Otherwise the file is deleted, so the next run's appends start a new file.
        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        'ファイル消去
        File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub

    ''' <summary>
    ''' Loads datadownload &amp; h in WebBrowser4 for h from 1 to 1000. It stops after the first
    ''' page that has no "次へ" link, and that last page is still saved.
    ''' </summary>
    Private Sub dokushapeta_Button555_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        For h As Long = 1 To 1000


            Dim str555 As String
            str555 = datadownload & h

            Dim targetURL As String = str555

            WebBrowser4.Navigate(targetURL)

            ' Throughtime3_Click runs inside each 100 ms poll, so it is called repeatedly while
            ' one page loads, not once per page.
            webcompflag = False
            While webcompflag = False
                Application.DoEvents()
                Thread.Sleep(100)
                'コントロールをすぐに描画する
                Throughtime3_Click(Nothing, Nothing)
            End While


            ' Same exact-size buffer as in blogkiji_petaangou_Click: Length bytes, filled by one
            ' Read and decoded with the page's declared encoding.
            Dim buffer(WebBrowser4.DocumentStream.Length - 1) As Byte

            WebBrowser4.DocumentStream.Read(buffer, 0, WebBrowser4.DocumentStream.Length)

            Dim strResultPage As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(buffer)

            ' A "次へ" anchor with class "right" is taken to mean another page follows. Both
            ' branches append the page; only the else branch ends the loop.
            If Regex.IsMatch(strResultPage, "class=""right"">次へ</a>", RegexOptions.ECMAScript) = True Then

                'ファイルに書き出す。上書きはOFFで。
                Dim WritefileNamePage As String = "C:\v15fy475ny\lm3vpbz58t.txt"
                Dim WriteencPage As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
                Dim swPage As New System.IO.StreamWriter(WritefileNamePage, True, WriteencPage)
                '書き込む
                swPage.Write(strResultPage)
                '閉じる
                swPage.Close()
            Else

                ' Setting h to 1000 ends the loop after this pass, because Next raises it to 1001,
                ' past the bound.
                h = 1000
                'ファイルに書き出す。上書きはOFFで。
                Dim WritefileNamePage As String = "C:\v15fy475ny\lm3vpbz58t.txt"
                Dim WriteencPage As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
                Dim swPage As New System.IO.StreamWriter(WritefileNamePage, True, WriteencPage)
                '書き込む
                swPage.Write(strResultPage)
                '閉じる
                swPage.Close()
            End If
        Next


        dokushapeta_Button222_Click(Nothing, Nothing)
        dokushapeta_Button333_Click(Nothing, Nothing)

        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()

        ' Removes the trailing " class="profThmb">, leaving abc.
        Dim strResult2 As String = Regex.Replace(strResult, """ class=""profThmb"">", "")


        'ファイルに書き出す。
        Dim WritefileName2 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc2 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw2 As New System.IO.StreamWriter(WritefileName2, False, Writeenc2)

        'スタートページを♪を入れる。
        sw2.WriteLine("startpagepeta")
        sw2.Close()

        Dim WritefileName As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw As New System.IO.StreamWriter(WritefileName, True, Writeenc)

        '書き込む
        sw.Write(strResult2)
        '閉じる
        sw.Close()

        '>重複消し！
        jyogaishori(Nothing, Nothing)


        Dim filename2 As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr2 As New System.IO.StreamReader( _
        filename2, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult2222 As String = sr2.ReadToEnd()
        sr2.Close()
        '>結果をファイルに書きだす<
        Dim WritefileName998 As String = Path
        Dim Writeenc999 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw999 As New System.IO.StreamWriter(WritefileName998, False, Writeenc999)
        '書き込む
        sw999.Write(strResult2222)
        '閉じる
        sw999.Close()

        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        'ファイル消去
        File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub

    ''' <summary>
    ''' Same paged WebBrowser4 loop as dokushapeta_Button555_Click, but its lines come from the
    ''' nata_dokushapeta helpers and are cleaned by removing /"&gt;.
    ''' </summary>
    Private Sub nata_dokushapeta_Button555_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        For h As Long = 1 To 1000


            Dim str555 As String
            str555 = datadownload & h

            Dim targetURL As String = str555

            WebBrowser4.Navigate(targetURL)


            webcompflag = False
            While webcompflag = False
                Application.DoEvents()
                Thread.Sleep(100)
                'コントロールをすぐに描画する
                Throughtime3_Click(Nothing, Nothing)
            End While

            Dim buffer(WebBrowser4.DocumentStream.Length - 1) As Byte

            WebBrowser4.DocumentStream.Read(buffer, 0, WebBrowser4.DocumentStream.Length)

            Dim strResultPage As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(buffer)

            If Regex.IsMatch(strResultPage, "class=""right"">次へ</a>", RegexOptions.ECMAScript) = True Then

                'ファイルに書き出す。上書きはOFFで。
                Dim WritefileNamePage As String = "C:\v15fy475ny\lm3vpbz58t.txt"
                Dim WriteencPage As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
                Dim swPage As New System.IO.StreamWriter(WritefileNamePage, True, WriteencPage)
                '書き込む
                swPage.Write(strResultPage)
                '閉じる
                swPage.Close()
            Else
                ' Ends the loop after this pass, since Next moves h to 1001.
                h = 1000
                'ファイルに書き出す。上書きはOFFで。
                Dim WritefileNamePage As String = "C:\v15fy475ny\lm3vpbz58t.txt"
                Dim WriteencPage As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
                Dim swPage As New System.IO.StreamWriter(WritefileNamePage, True, WriteencPage)
                '書き込む
                swPage.Write(strResultPage)
                '閉じる
                swPage.Close()
            End If
        Next


        nata_dokushapeta_Button222_Click(Nothing, Nothing)
        nata_dokushapeta_Button333_Click(Nothing, Nothing)

        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()


        Dim strResult2 As String = Regex.Replace(strResult, "/"">", "")


        'ファイルに書き出す。
        Dim WritefileName2 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc2 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw2 As New System.IO.StreamWriter(WritefileName2, False, Writeenc2)

        'スタートページを♪を入れる。
        sw2.WriteLine("startpagepeta")
        sw2.Close()

        Dim WritefileName As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw As New System.IO.StreamWriter(WritefileName, True, Writeenc)

        '書き込む
        sw.Write(strResult2)
        '閉じる
        sw.Close()

        '>重複消し！
        jyogaishori(Nothing, Nothing)


        Dim filename2 As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr2 As New System.IO.StreamReader( _
        filename2, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult2222 As String = sr2.ReadToEnd()
        sr2.Close()
        '>結果をファイルに書きだす<
        Dim WritefileName998 As String = Path
        Dim Writeenc999 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw999 As New System.IO.StreamWriter(WritefileName998, False, Writeenc999)
        '書き込む
        sw999.Write(strResult2222)
        '閉じる
        sw999.Close()

        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        'ファイル消去
        File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub

    Private Sub 空白_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same one-match-per-line rewrite as Button223_Click, but for title anchors. The greedy .*
    ''' runs to the last /"&gt; on a line, so one match can cover several anchors on the same line.
    ''' Dot does not match a newline, so a match never crosses lines.
    ''' </summary>
    Private Sub Button222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()


        Dim sd As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt")

        '余分なものを正規表現で消したものを出力

        Dim myRegex As New Regex("<dd class=""title""><a href=""http://ameblo.jp/.*/"">", RegexOptions.IgnoreCase)

        Dim myMatches As MatchCollection = myRegex.Matches(strResult)

        '出力結果部分！

        Dim myMatch As Match
        For Each myMatch In myMatches
            '以下の２行と最後１行が改行を可能にする。
            sd.AutoFlush = True
            Dim d As TextWriter
            d = TextWriter.Synchronized(sd)
            Console.SetOut(d)
            str222 = myMatch.Value

            '格納
            Console.WriteLine(str222)

        Next



        sd.Close()


    End Sub

    ''' <summary>
    ''' Removes the title-anchor prefix wherever it appears, not only at line starts, and overwrites
    ''' the file with the result.
    ''' </summary>
    Private Sub Button333_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        '先ず、ファイルを読み込む
        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()


        Dim strResult2 As String = Regex.Replace(strResult, "<dd class=""title""><a href=""http://ameblo.jp/", "")


        'ファイルに書き出す。
        Dim WritefileName As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw As New System.IO.StreamWriter(WritefileName, False, Writeenc)
        '書き込む
        sw.Write(strResult2)
        '閉じる
        sw.Close()


    End Sub

    ''' <summary>
    ''' Rewrites the working file as profile-thumbnail anchors, one per line. The lazy .*? ends each
    ''' match at the first " class="profThmb"&gt;.
    ''' </summary>
    Private Sub dokushapeta_Button222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next

        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()


        Dim sd As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt")

        '余分なものを正規表現で消したものを出力

        Dim myRegex As New Regex("<a target=""_blank"" href=""http://profile.ameba.jp/.*?"" class=""profThmb"">", RegexOptions.IgnoreCase)

        Dim myMatches As MatchCollection = myRegex.Matches(strResult)

        '出力結果部分！

        Dim myMatch As Match
        For Each myMatch In myMatches
            '以下の２行と最後１行が改行を可能にする。
            sd.AutoFlush = True
            Dim d As TextWriter
            d = TextWriter.Synchronized(sd)
            Console.SetOut(d)
            str222 = myMatch.Value

            '格納
            Console.WriteLine(str222)

        Next



        sd.Close()

    End Sub

    ''' <summary>
    ''' Removes the profile prefix from each line and overwrites the file.
    ''' </summary>
    Private Sub dokushapeta_Button333_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        '先ず、ファイルを読み込む
        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()


        Dim strResult2 As String = Regex.Replace(strResult, "<a target=""_blank"" href=""http://profile.ameba.jp/", "")


        'ファイルに書き出す。
        Dim WritefileName As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw As New System.IO.StreamWriter(WritefileName, False, Writeenc)
        '書き込む
        sw.Write(strResult2)
        '閉じる
        sw.Close()


    End Sub

    ''' <summary>
    ''' Greedy variant for blog links. Each match runs to the last /"&gt; on its line, so lines with
    ''' one link give one clean entry.
    ''' </summary>
    Private Sub nata_dokushapeta_Button222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next

        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()


        Dim sd As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt")

        '余分なものを正規表現で消したものを出力

        Dim myRegex As New Regex("<a target=""_blank"" href=""http://ameblo.jp/.*/"">", RegexOptions.IgnoreCase)

        Dim myMatches As MatchCollection = myRegex.Matches(strResult)

        '出力結果部分！

        Dim myMatch As Match
        For Each myMatch In myMatches
            '以下の２行と最後１行が改行を可能にする。
            sd.AutoFlush = True
            Dim d As TextWriter
            d = TextWriter.Synchronized(sd)
            Console.SetOut(d)
            str222 = myMatch.Value

            '格納
            Console.WriteLine(str222)

        Next



        sd.Close()


    End Sub

    ''' <summary>
    ''' Removes the blog-link prefix and overwrites the file; the trailing /"&gt; is left for the
    ''' caller to strip.
    ''' </summary>
    Private Sub nata_dokushapeta_Button333_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        '先ず、ファイルを読み込む
        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()


        Dim strResult2 As String = Regex.Replace(strResult, "<a target=""_blank"" href=""http://ameblo.jp/", "")


        'ファイルに書き出す。
        Dim WritefileName As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw As New System.IO.StreamWriter(WritefileName, False, Writeenc)
        '書き込む
        sw.Write(strResult2)
        '閉じる
        sw.Close()


    End Sub

    ''' <summary>
    ''' Uses the same pattern and rewrite as Button222_Click.
    ''' </summary>
    Private Sub Button224_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()


        Dim sd As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt")

        '余分なものを正規表現で消したものを出力

        Dim myRegex As New Regex("<dd class=""title""><a href=""http://ameblo.jp/.*/"">", RegexOptions.IgnoreCase)

        Dim myMatches As MatchCollection = myRegex.Matches(strResult)

        '出力結果部分！

        Dim myMatch As Match
        For Each myMatch In myMatches
            '以下の２行と最後１行が改行を可能にする。
            sd.AutoFlush = True
            Dim d As TextWriter
            d = TextWriter.Synchronized(sd)
            Console.SetOut(d)
            str222 = myMatch.Value

            '格納
            Console.WriteLine(str222)

        Next



        sd.Close()

    End Sub

    ''' <summary>
    ''' Uses the same prefix removal as Button333_Click.
    ''' </summary>
    Private Sub Button335_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        '先ず、ファイルを読み込む
        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()


        Dim strResult2 As String = Regex.Replace(strResult, "<dd class=""title""><a href=""http://ameblo.jp/", "")


        'ファイルに書き出す。
        Dim WritefileName As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw As New System.IO.StreamWriter(WritefileName, False, Writeenc)
        '書き込む
        sw.Write(strResult2)
        '閉じる
        sw.Close()


    End Sub

    ''' <summary>
    ''' Collects from pages 1 to 100 with WebClient, then runs Button223_Click and Button334_Click
    ''' on the entry links.
    ''' </summary>
    Private Sub Button556_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        For h As Long = 1 To 100

            Dim str555 As String
            str555 = datadownload & h

            Dim targetURL As String = str555

            Dim wc As New System.Net.WebClient
            'ダウンロード時の文字コードを指定
            wc.Encoding = System.Text.Encoding.GetEncoding(65001)
            Dim html As String = wc.DownloadString(targetURL)

            wc.Dispose()

            '待ち時間用にダミー
            Throughtime3_Click(Nothing, Nothing)

            'ファイルに書き出す。上書きはOFFで。
            Dim WritefileNamePage As String = "C:\v15fy475ny\lm3vpbz58t.txt"
            Dim WriteencPage As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
            Dim swPage As New System.IO.StreamWriter(WritefileNamePage, True, WriteencPage)
            '書き込む
            swPage.Write(html)
            '閉じる
            swPage.Close()

        Next


        Button223_Click(Nothing, Nothing)
        Button334_Click(Nothing, Nothing)

        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()

        ' Removes /entry-, so abc/entry- becomes abc before the marker line is written and
        ' duplicates are handled.
        Dim strResult2 As String = Regex.Replace(strResult, "/entry-", "")


        'ファイルに書き出す。
        Dim WritefileName2 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc2 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw2 As New System.IO.StreamWriter(WritefileName2, False, Writeenc2)

        'スタートページを♪を入れる。
        sw2.WriteLine("startpagepeta")
        sw2.Close()

        Dim WritefileName As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw As New System.IO.StreamWriter(WritefileName, True, Writeenc)

        '書き込む
        sw.Write(strResult2)
        '閉じる
        sw.Close()

        '>重複消し！
        jyogaishori(Nothing, Nothing)

        Dim filename2 As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr2 As New System.IO.StreamReader( _
        filename2, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult2222 As String = sr2.ReadToEnd()
        sr2.Close()
        '>結果をファイルに書きだす<
        Dim WritefileName998 As String = Path
        Dim Writeenc999 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw999 As New System.IO.StreamWriter(WritefileName998, False, Writeenc999)
        '書き込む
        sw999.Write(strResult2222)
        '閉じる
        sw999.Close()

        ' On a True result the working file is kept; otherwise it is deleted after the copy to
        ' Path.
        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        'ファイル消去
        File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub

    ''' <summary>
    ''' Same chain as Button555_Click over pages 1 to 20: title anchors, prefix strip, /"&gt; strip,
    ''' marker line, jyogaishori, copy to Path.
    ''' </summary>
    Private Sub Button557_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        For h As Long = 1 To 20

            Dim str555 As String
            str555 = datadownload & h

            Dim targetURL As String = str555

            Dim wc As New System.Net.WebClient
            'ダウンロード時の文字コードを指定
            wc.Encoding = System.Text.Encoding.GetEncoding(65001)
            Dim html As String = wc.DownloadString(targetURL)

            wc.Dispose()

            '待ち時間用にダミー
            Throughtime3_Click(Nothing, Nothing)

            'ファイルに書き出す。上書きはOFFで。
            Dim WritefileNamePage As String = "C:\v15fy475ny\lm3vpbz58t.txt"
            Dim WriteencPage As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
            Dim swPage As New System.IO.StreamWriter(WritefileNamePage, True, WriteencPage)
            '書き込む
            swPage.Write(html)
            '閉じる
            swPage.Close()

        Next


        Button222_Click(Nothing, Nothing)
        Button333_Click(Nothing, Nothing)

        Dim filename As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr As New System.IO.StreamReader( _
        filename, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult As String = sr.ReadToEnd()
        sr.Close()


        ' Leaves bare IDs, for example abc/"> becomes abc.
        Dim strResult2 As String = Regex.Replace(strResult, "/"">", "")


        'ファイルに書き出す。
        Dim WritefileName2 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc2 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw2 As New System.IO.StreamWriter(WritefileName2, False, Writeenc2)

        'スタートページを♪を入れる。
        sw2.WriteLine("startpagepeta")
        sw2.Close()

        Dim WritefileName As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim Writeenc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw As New System.IO.StreamWriter(WritefileName, True, Writeenc)

        '書き込む
        sw.Write(strResult2)
        '閉じる
        sw.Close()

        '>重複消し！
        jyogaishori(Nothing, Nothing)


        Dim filename2 As String = "C:\v15fy475ny\lm3vpbz58t.txt"

        Dim sr2 As New System.IO.StreamReader( _
        filename2, _
        System.Text.Encoding.GetEncoding(65001))

        Dim strResult2222 As String = sr2.ReadToEnd()
        sr2.Close()
        '>結果をファイルに書きだす<
        Dim WritefileName998 As String = Path
        Dim Writeenc999 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim sw999 As New System.IO.StreamWriter(WritefileName998, False, Writeenc999)
        '書き込む
        sw999.Write(strResult2222)
        '閉じる
        sw999.Close()

        ' Same exit rule: the working file survives only when 失敗したら知らせる returns True.
        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        'ファイル消去
        File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub
End Class
