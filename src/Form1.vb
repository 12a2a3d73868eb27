' A WinForms main window that fills its option lists, prepares working folders and a seed ID file,
' reads a version note from the tool's site, stamps the start time, and on first display checks in
' an embedded browser whether the user is logged in to the blog service, showing one of two
' dialogs. Toolbar buttons open web pages, drive both embedded browsers together, stop loading, or
' quit. Shared state lives in form-level variables (petaURL, webcompflag, login_get,
' ToolStripButton18teisi, DOから抜ける) that these handlers set and read. A purchase prompt is attached
' to application exit and removes itself after it runs once.
Imports System.Text.RegularExpressions
Imports System.Runtime
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer-style control fields; WithEvents lets methods in this class attach to their events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents RadioButton1ブログ記事 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Public Sub Form1_Load10(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        On Error Resume Next
        ' On Error Resume Next means a failed navigation is silently skipped and loading goes on.
        WebBrowser2.Navigate("http://www.amazon.co.jp/gp/redirect.html?ie=UTF8&location=http%3A%2F%2Fwww.amazon.co.jp%2F%25E5%25AE%25B6%25E9%259B%25BB-%25E3%2582%25AB%25E3%2583%2586%25E3%2582%25B4%25E3%2583%25AA%25E3%2583%25BC%25E5%2588%25A5%2Fb%3Fie%3DUTF8%26node%3D124048011%26ref_%3Dsa_menu_ha2&tag=AFFILIATE_TAG&linkCode=ur2&camp=247&creative=7399")
    End Sub

    Public Sub 待ち時間乱数(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Public Sub Form1_Load3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Text is set before the items exist, so the boxes show their defaults ("いいえ", "3秒",
        ' "1ﾍﾟｰｼﾞﾏﾃﾞ") even though nothing is selected by index.
        ComboBox1.Text = "いいえ"
        ComboBox1.Items.Add("いいえ")
        ComboBox1.Items.Add("はい")
        ComboBox2.Text = "3秒"
        ComboBox2.Items.Add("0秒")
        ComboBox2.Items.Add("1秒")
        ComboBox2.Items.Add("2秒")
        ComboBox2.Items.Add("3秒")
        ComboBox2.Items.Add("4秒")
        ComboBox2.Items.Add("5秒")
        ComboBox2.Items.Add("6秒")
        ComboBox2.Items.Add("7秒")
        ComboBox2.Items.Add("8秒")
        ComboBox2.Items.Add("9秒")
        ComboBox2.Items.Add("10秒")
        ComboBox3.Text = "1ﾍﾟｰｼﾞﾏﾃﾞ"
        ComboBox3.Items.Add("1ﾍﾟｰｼﾞﾏﾃﾞ")
        ComboBox3.Items.Add("2ﾍﾟｰｼﾞﾏﾃﾞ")
        ComboBox3.Items.Add("3ﾍﾟｰｼﾞﾏﾃﾞ")
        ComboBox3.Items.Add("4ﾍﾟｰｼﾞﾏﾃﾞ")
        ComboBox3.Items.Add("5ﾍﾟｰｼﾞﾏﾃﾞ")
        ComboBox3.Items.Add("全ﾍﾟｰｼﾞ")
        ' CreateDirectory creates any missing parent folders and does nothing if the folder
        ' already exists, so running this on every start is harmless.
        System.IO.Directory.CreateDirectory("C:\v15fy475ny")
    End Sub
    Public Sub Form1_Load4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
    End Sub
    Public Sub Form1_Load55(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Dim URL As String = "http://tool-maker.example/petacleaner_kesitarou_home/ver_up_jyouhou_petacleaner_kesitarou.txt"

        Dim wc As System.Net.WebClient = New System.Net.WebClient
        ' Code page 65001 is UTF-8, so a Japanese version note decodes correctly.
        wc.Encoding = System.Text.Encoding.GetEncoding(65001)

        Dim Content As String = wc.DownloadString(URL)

        wc.Dispose()
        ' The dot does not match line breaks and .* is greedy, so this takes everything from the
        ' first "(" to the last ")" on one line: "ver (1.2) note (beta)" gives "(1.2) note
        ' (beta)". With no match, Value is an empty string and the label is cleared; a download
        ' failure skips straight through because of On Error Resume Next.
        Dim reg As Regex = New Regex("\(.*\)", RegexOptions.IgnoreCase)
        Dim test As Match = reg.Match(Content)

        Dim hoge As String = test.Value

        LinkLabel2.Text = hoge

    End Sub
    Public Sub Form1_Load5(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        Dim sampleDate1 As DateTime = DateTime.Now
        ' tt is the AM/PM designator and hh the 12-hour hour, so 14:05:09 on a Monday shows as "午後
        ' 02時05分 09 秒" under a Japanese culture, with the day name from dddd.
        Dim x3 As String = sampleDate1.ToString(" 起動日時： yyyy 年MM月 dd 日 (dddd) tt hh時mm分 ss 秒")

        ToolStripStatusLabel1.Text = x3

    End Sub
    Public Sub Form1_Load6(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        MyDocumentfilePath = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' The deeper path below already creates this folder, so these calls only guarantee the
        ' folders exist before the file is written.
        System.IO.Directory.CreateDirectory(MyDocumentfilePath & "\deleteAmeID")
        System.IO.Directory.CreateDirectory(MyDocumentfilePath & "\deleteAmeID")
        System.IO.Directory.CreateDirectory(MyDocumentfilePath & "\deleteAmeID\seting\data\importing")

        ' The False argument overwrites the file, so each start resets deleteid.txt to this fixed
        ' seed content in UTF-8.
        Dim sw As New System.IO.StreamWriter(MyDocumentfilePath & "\deleteAmeID\seting\data\deleteid.txt", False, System.Text.Encoding.GetEncoding(65001))


        ' The file begins with a line holding one space, then the note saying blank lines cause
        ' errors.
        sw.WriteLine(" " & vbCrLf & "[空白行はエラーになります]")
        '閉じる
        sw.Close()
    End Sub


    ''' <summary>
    ''' Runs once the form is first shown, after all Load handlers, so the controls and combo boxes
    ''' are ready before the page is fetched.
    ''' </summary>
    Public Sub login(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        On Error Resume Next

        petaURL = "http://www.ameba.jp/"
        WebBrowser4.Navigate(petaURL)
        webcompflag = False
        Dim n As Integer
        ' DoEvents keeps the UI and browser events pumping while waiting; the loop ends only when
        ' webcompflag becomes True. Each outer pass sleeps 100 ms and then 31 more times 100 ms,
        ' so the flag is checked roughly every 3.2 seconds.
        Do While webcompflag = False
            System.Windows.Forms.Application.DoEvents()
            ''特に意味はナシ
            System.Threading.Thread.Sleep(100)
            ''待機期間
            For n = 0 To 30 Step 1
                System.Windows.Forms.Application.DoEvents()
                'いろんな処理
                System.Threading.Thread.Sleep(100)
            Next
        Loop

        'ダウンロードしたデータを読み込むバイト型配列を作成する
        Dim rBytes(CInt(WebBrowser4.DocumentStream.Length - 1)) As Byte
        'ダウンロード
        WebBrowser4.DocumentStream.Read(rBytes, 0, CInt(WebBrowser4.DocumentStream.Length))
        'バイト型配列を文字列に変換する
        Dim src As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(rBytes)

        ' The page source contains this script variable only when a user is logged in, so its
        ' presence picks the branch.
        If System.Text.RegularExpressions.Regex.IsMatch(src, "var amebaId =", System.Text.RegularExpressions.RegexOptions.ECMAScript) Then

            ' Greedy .* runs to the last quote-semicolon on the line; for `var amebaId = "abc";`
            ' the two replaces below strip the prefix, then the closing quote and semicolon,
            ' leaving "abc" in login_get.
            Dim reg As Regex = New Regex("var amebaId = "".*"";", RegexOptions.IgnoreCase)
            Dim test As Match = reg.Match(src)

            Dim hoge As String = test.Value

            ' Regex.Replace removes every occurrence, not just the first.
            Dim fuga As String = System.Text.RegularExpressions.Regex.Replace(hoge, "var amebaId = """, "")

            login_get = System.Text.RegularExpressions.Regex.Replace(fuga, """;", "")

            ToolStripStatusLabel5.Text = login_get

            Dim MyDialog2 As New Dialog1

            ' Shown modally, so the handler waits here until the dialog closes, then disposes it
            ' because ShowDialog does not.
            MyDialog2.ShowDialog(Me)
            MyDialog2.Dispose()
        Else
            ' Not logged in: login_get keeps whatever value it had before.
            ToolStripStatusLabel5.Text = "ログインしておりません"
            Dim MyDialog2 As New Dialog3

            MyDialog2.ShowDialog(Me)
            MyDialog2.Dispose()

        End If


    End Sub
    ''' <summary>
    ''' Same check as login but with no Handles clause, and its wait loop polls webcompflag every
    ''' 100 ms instead of about every 3.2 seconds.
    ''' </summary>
    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next


        petaURL = "http://www.ameba.jp/"
        WebBrowser4.Navigate(petaURL)
        webcompflag = False
        Do While webcompflag = False
            System.Windows.Forms.Application.DoEvents()
            ''特に意味はナシ
            System.Threading.Thread.Sleep(100)
        Loop

        'ダウンロードしたデータを読み込むバイト型配列を作成する
        Dim rBytes(CInt(WebBrowser4.DocumentStream.Length - 1)) As Byte
        'ダウンロード
        WebBrowser4.DocumentStream.Read(rBytes, 0, CInt(WebBrowser4.DocumentStream.Length))
        'バイト型配列を文字列に変換する
        Dim src As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(rBytes)

        If System.Text.RegularExpressions.Regex.IsMatch(src, "var amebaId =", System.Text.RegularExpressions.RegexOptions.ECMAScript) Then

            Dim reg As Regex = New Regex("var amebaId = "".*"";", RegexOptions.IgnoreCase)
            Dim test As Match = reg.Match(src)

            Dim hoge As String = test.Value

            Dim fuga As String = System.Text.RegularExpressions.Regex.Replace(hoge, "var amebaId = """, "")

            login_get = System.Text.RegularExpressions.Regex.Replace(fuga, """;", "")

            ToolStripStatusLabel5.Text = login_get

            Dim MyDialog2 As New Dialog1

            MyDialog2.ShowDialog(Me)
            MyDialog2.Dispose()
        Else
            ToolStripStatusLabel5.Text = "ログインしておりません"
            Dim MyDialog2 As New Dialog3

            MyDialog2.ShowDialog(Me)
            MyDialog2.Dispose()

        End If


    End Sub

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        On Error Resume Next
        ' Process.Start with a web address opens it in the default browser, outside this form.
        System.Diagnostics.Process.Start("http://tool-maker.example/petacleaner_kesitarou_home/top01.htm#koumoku2")
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://mail.tool-maker.example/postmail/postmail.php")
    End Sub

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://shop.tool-maker.example/")
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://tool-maker.example/petacleaner_kesitarou_home/")
    End Sub

    Private Sub ToolStripButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton17.Click
        On Error Resume Next
        System.Diagnostics.Process.Start("http://auctions.yahoo.co.jp/jp/booth/sample_seller")
    End Sub

    Private Sub ToolStripButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.roboform.com/php/land.php?affid=AFFILIATE_ID&frm=frame7")
    End Sub

    Private Sub ToolStripButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        System.Diagnostics.Process.Start("http://www.goodsync.com/jp/index.html?affid=AFFILIATE_ID")
    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        On Error Resume Next
        ' Both embedded browsers move together; On Error Resume Next skips a browser that has no
        ' history in that direction.
        WebBrowser4.GoBack()
        WebBrowser2.GoBack()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        On Error Resume Next
        WebBrowser4.GoForward()
        WebBrowser2.GoForward()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        On Error Resume Next
        WebBrowser4.Refresh()
        WebBrowser2.Refresh()
    End Sub

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Attaches the exit prompt when the form loads so it runs as the application shuts down.
        AddHandler Application.ApplicationExit, AddressOf Me.Application_ApplicationExit

    End Sub


    ''' <summary>
    ''' Shows the purchase prompt and opens the home page, then detaches itself so a later
    ''' ApplicationExit does not run it again.
    ''' </summary>
    Private Sub Application_ApplicationExit(ByVal sender As Object, ByVal e As System.EventArgs)
        MessageBox.Show(" お気に召しましたら制限を解除した正式版のご購入をお勧めいたします。 ", " アプリケーション終了 ", MessageBoxButtons.OK, MessageBoxIcon.Question)
        System.Diagnostics.Process.Start("http://tool-maker.example/petacleaner_kesitarou_home/")
        RemoveHandler Application.ApplicationExit, AddressOf Me.Application_ApplicationExit
    End Sub


    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        On Error Resume Next
        Dim btn As DialogResult
        ' Button2 makes "No" the default, so pressing Enter does not quit.
        btn = MessageBox.Show(" 本当に終了しますか？ ", " 終了 ", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

        Select Case btn
            Case Windows.Forms.DialogResult.Yes
                ' Called directly before closing; because the handler then detaches itself, the
                ' prompt appears once rather than again when the application exits.
                Application_ApplicationExit(Nothing, Nothing)
                Me.Close()
            Case Windows.Forms.DialogResult.No

        End Select
        ' Runs after either answer; it forces a collection and writes the remaining managed memory
        ' to the console.
        System.GC.Collect()
        Console.WriteLine(System.GC.GetTotalMemory(False))
    End Sub

    Private Sub ToolStripButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton18.Click
        On Error Resume Next
        Dim btn As DialogResult
        btn = MessageBox.Show("本当に停止しますか？", "停止", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

        Select Case btn
            Case Windows.Forms.DialogResult.Yes
                ' Sets the shared stop marker that other routines can read, then halts the page
                ' load in progress.
                ToolStripButton18teisi = "停止"
                WebBrowser4.Stop()
            Case Windows.Forms.DialogResult.No
        End Select
        System.GC.Collect()
        Console.WriteLine(System.GC.GetTotalMemory(False))

    End Sub

    Private Sub ToolStripButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton16.Click
        On Error Resume Next
        AboutBox2.Show()
    End Sub
    ''' <summary>
    ''' Not tied to any event by a Handles clause; it clears the flag and starts Timer1 so that 10
    ''' 000 ms later the tick sets it back to True.
    ''' </summary>
    Private Sub Timerイベント(ByVal sender As Object, ByVal e As System.EventArgs)

        DOから抜ける = False

        Timer1.Interval = 10000

        Timer1.Enabled = True

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Timer1 is never disabled in this class, so after the first start this sets the flag
        ' again every 10 seconds.
        DOから抜ける = True
    End Sub

End Class
