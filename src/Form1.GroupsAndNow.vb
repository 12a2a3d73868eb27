' Gathers member IDs from three kinds of Ameba list pages: a blog's amember list, a group's member
' list, and now.ameba.jp followers and following. Each menu handler first reads a member count
' from the list's first page and turns it into a page count in kanshapeta_loop, capped at 1000
' members unless the matching *_kazu_museigen flag is set. The matching *_Button555_Click method
' then loads each page in WebBrowser4 and appends its HTML to one shared working file,
' C:\v15fy475ny\lm3vpbz58t.txt. Next, *_Button222_Click keeps only the anchor lines that carry an
' ID, *_Button333_Click strips the text before the ID, and the caller strips the text after it.
' The result is passed through jyogaishori, copied to Path, and the working file is deleted unless
' 失敗したら知らせる reports a failure. Every method runs under On Error Resume Next, so an error skips
' that statement and processing goes on with the next one.
Imports System.IO                       'inport区：対象のファイル操作に必要 
Imports System.Text                     'inport区：テキストファイルの文字コード変換に必要
Imports System.Text.RegularExpressions  'inport区：正規表現の利用に必要
Imports System.Threading               '「sleep」する場合に必要です。

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '＿＿＿グループに入っているメンバーIDを取得する手法＿＿＿グループっぽも対象

    Public group_kazu_museigen As String   '対象者数限度ラベル用
    ''' <summary>
    ''' Set from the current browser URL with the group URL prefix and every slash removed, then
    ''' used as groupId in each member-page URL.
    ''' </summary>
    Public group_ps2 As String             'HP解析上、GroupっぽIDが二つめのURL部分等

    ''' <summary>
    ''' Kept as a String; the count checks compare it with numbers, so the extracted text must
    ''' convert to a number for those checks to behave.
    ''' </summary>
    Public strResult_group2 As String  '読込対象者数を格納するラベル用（グループっぽ用）
    ''' <summary>
    ''' Shared by both now.ameba.jp handlers: when False the read is capped at 1000 people,
    ''' otherwise no cap is applied.
    ''' </summary>
    Public now_kazu_museigen As String  '対象者数限度ラベル用
    ''' <summary>
    ''' Spliced directly into every now.ameba.jp followers and following URL, so it must already
    ''' hold the account name before those handlers run.
    ''' </summary>
    Public login_get As String          '解析上、現在読込対象のログインＩＤを格納するもの

    ''' <summary>
    ''' Reads amember list pages until the next-page marker is seen, or until 1000 pages have been
    ''' read, then reduces the collected HTML to bare IDs and writes them to Path.
    ''' </summary>
    Private Sub amemberListTake_Button555_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '1000ページを念のための上限とし、アメンバーを読込み

        '██████ アメンバー 募集・解除 ██████

        On Error Resume Next
        ' Unlike the group and now loops, the page count is not computed in advance; the loop
        ' stops early only through the i = 1000 assignment below.
        For i As Long = 1 To 1000
            'データのダウンロード
            datadownload = "http://amember.ameba.jp/amemberListTake.do?oAid=" & ambloid2 & "&pageNo=" & i
            Dim Content As String           'コンテンツ内容を格納するための一時的変数
            Dim url As String = datadownload
            ' Navigation runs asynchronously; the following loop pumps window messages every 100
            ' ms and calls Throughtime3_Click until webcompflag becomes True again.
            WebBrowser4.Navigate(url)
            webcompflag = False
            While webcompflag = False
                Application.DoEvents()
                Thread.Sleep(100)
                Throughtime3_Click(Nothing, Nothing)
            End While
            ' Declaring the upper bound as Length - 1 gives a buffer of exactly Length bytes,
            ' which a single Read call fills.
            Dim buf(CType(WebBrowser4.DocumentStream.Length, Integer) - 1) As Byte
            WebBrowser4.DocumentStream.Read(buf, 0, CType(WebBrowser4.DocumentStream.Length, Integer))
            ' Decodes the bytes using the charset the loaded document reports, so pages in any
            ' declared encoding become a correct .NET string.
            Content = Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(buf)

            '<span class="right">次へ</span>を正規表現で検出し、次へボタン有無で最終ページか確認
            If Regex.IsMatch(Content, "<span class=""right"">次へ</span>", RegexOptions.ECMAScript) Then
                ' Setting the loop variable to its upper bound makes Next end the loop once this
                ' page's HTML has been appended below.
                i = 1000
                ' Appends (True) in code page 65001, UTF-8, so every page read builds up in one
                ' file; both branches write exactly the same content.
                Dim sw_empty As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", True, Encoding.GetEncoding(65001))
                sw_empty.Write(Content)
                sw_empty.Close()  'appendした内容を保存
            Else
                Dim sw2_empty As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", True, Encoding.GetEncoding(65001))
                sw2_empty.Write(Content)
                sw2_empty.Close()  'appendした内容を保存
            End If
        Next

        ''''****以下取得したHTMLを正規表現で整理し、改行ありに変換するコード

        amemberListTake_Button222_Click(Nothing, Nothing)
        ' The order matters: Button333 strips a prefix and assumes Button222 has already reduced
        ' the file to one matched anchor per line.
        amemberListTake_Button333_Click(Nothing, Nothing)

        ''①取得したHTMLをテキストファイルから読み込む。
        Dim Base_ameba As String               '一時的なHTMLソースを格納する
        Dim humei_strResult As String          'ＨＰ解析上、ＩＤに関わる項目を抽出するため一時的に正規表現をするための文字列を格納する
        ' At this point each line looks like abc/" target="_blank">; the Replace below strips that
        ' tail, leaving abc.
        Dim sr22_ameba As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Base_ameba = sr22_ameba.ReadToEnd
        sr22_ameba.Close()
        ''③正規表現を適用し、ID以外の部分を消す。
        humei_strResult = Regex.Replace(Base_ameba, "/"" target=""_blank"">", "")

        ''一端貸し借りするテキストファイルを初期化する
        Dim sw3_emptysyokika As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))
        ' Overwrites the working file with a single "startpagepeta" line, and then appends the
        ' cleaned IDs after it, before jyogaishori runs on the file.
        sw3_emptysyokika.WriteLine("startpagepeta")
        sw3_emptysyokika.Close()

        Dim sw4_empty As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", True, System.Text.Encoding.GetEncoding(65001))
        sw4_empty.Write(humei_strResult)
        sw4_empty.Close()  'appendした内容を保存

        ' Works on the working file in place; the text read back below is whatever it leaves
        ' there.
        jyogaishori(Nothing, Nothing)

        Dim base_sama As String                '一時的な加工前HTMLソースを格納する
        ''⑧退会業者等を除いたデータを取り出し
        Dim sr2 As New StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        base_sama = sr2.ReadToEnd()
        sr2.Close()

        ''⑨取り出したデータで保存先ファイルを作成
        Dim sw5_empty As New StreamWriter(Path, False, System.Text.Encoding.GetEncoding(65001)) '「False」について上書きとする
        ' Path was set by the calling handler, and False replaces any earlier list at that
        ' location.
        sw5_empty.Write(base_sama)
        sw5_empty.Close()

        ' The working file is deleted only when 失敗したら知らせる returns False; otherwise it is left on
        ' disk.
        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        ''【工程t】⑩一時ファイルを削除
        File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")
    End Sub
    ''' <summary>
    ''' Rewrites the working file so that it holds only the amember profile anchors, one per line.
    ''' </summary>
    Private Sub amemberListTake_Button222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        Dim Base As String     '一時的なHTMLソースを格納する
        Dim Reg As String  '正規表現式
        Dim sr22 As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Base = sr22.ReadToEnd
        sr22.Close()

        ' The one-argument constructor truncates the file after it has been read above, so if
        ' nothing matches the file ends up empty.
        Dim sw22 As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt")
        ' The pattern has no Singleline option, so .* is greedy but stays within one line and runs
        ' to the last matching target="_blank"> on that line.
        Reg = "<div class=""name""><a href=""http://profile.ameba.jp/.*/"" target=""_blank"">"
        Dim r22 As New Regex(Reg, RegexOptions.IgnoreCase)
        Dim m_ameba As MatchCollection = r22.Matches(Base)

        '一致した部分ごとに1行ずつ書き出す
        For Each m2 As Match In m_ameba
            sw22.AutoFlush = True
            Dim tw As TextWriter = TextWriter.Synchronized(sw22)
            ' Redirects Console output into sw22, so each Console.WriteLine puts one match on its
            ' own line in the working file.
            Console.SetOut(tw)
            str222 = m2.Value
            Console.WriteLine(str222)
        Next m2
        sw22.Close()
    End Sub
    Private Sub amemberListTake_Button333_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        Dim Base_sam As String                             '一時的なHTMLソースを格納する
        Dim sr4 As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Base_sam = sr4.ReadToEnd()
        sr4.Close()

        Dim strResult_sam As String = Regex.Replace(Base_sam, "<div class=""name""><a href=""http://profile.ameba.jp/", "")          'ＩＤの前の部分を除いた文字列を格納する

        ' Overwrites the working file rather than appending, so the file holds only the stripped
        ' text.
        Dim sw4 As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))     '「False」について上書きとする
        sw4.Write(strResult_sam)
        sw4.Close()
    End Sub

    ''' <summary>
    ''' Reads the group ID from the page currently shown in WebBrowser4, reads the member count,
    ''' sets kanshapeta_loop at 35 members per page, and starts group_Button555_Click.
    ''' </summary>
    Private Sub group_ToolStripMenuItem_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) Handles group_ToolStripMenuItem.Click
        On Error Resume Next
        ' Runs before petaURL is read; the URL must be taken from the page shown before this
        ' handler navigates anywhere.
        shokisetei_Click(Nothing, Nothing)

        petaURL = WebBrowser4.Url.ToString
        'group",:二つめのスラッシュまで
        Dim str_group As String = Regex.Replace(petaURL, "http://group.ameba.jp/group/", "")         'URLの前の部分を除外する
        ' Removes every slash, not only a trailing one, so any path segments after the ID are
        ' joined onto it.
        group_ps2 = Regex.Replace(str_group, "/", "")  '文字列の置き換え

        pageyomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        ' Fixes the output file for this list under the deleteAmeID folder inside
        ' MyDocumentfilePath.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿グルっぽＩＤ.txt"

        Dim Base_groupR As String          'ＨＰ解析上、ＩＤに関わる項目を書き出すため一時的に正規表現をするための文字列を格納する

        'データのダウンロード

        WebBrowser4.Navigate(petaURL)
        ' Waits for petaURL to reload, so the member count is read from fresh HTML.
        webcompflag = False
        While webcompflag = False
            Application.DoEvents()
            Thread.Sleep(100)
            Throughtime3_Click(Nothing, Nothing)
        End While
        ' Same byte-exact read as in the other loaders; the decoded HTML is used only to find the
        ' member count.
        Dim buf_groupR(CType(WebBrowser4.DocumentStream.Length, Integer) - 1) As Byte
        WebBrowser4.DocumentStream.Read(buf_groupR, 0, CType(WebBrowser4.DocumentStream.Length, Integer))
        Base_groupR = Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(buf_groupR)

        ' A full group shows its count inside the 満員 marker, so the count is taken from there;
        ' otherwise the first <em>…</em>人 pattern is used.
        If Regex.IsMatch(Base_groupR, "<em class=""full"">満員</em>（現在", RegexOptions.ECMAScript) Then
            Dim text_pet As Match
            Dim REG_pet As New Regex("<em class=""full"">満員</em>（現在.*人）", RegexOptions.IgnoreCase)

            ' Example: <em class="full">満員</em>（現在120人） first loses its leading marker and then
            ' 人）, leaving "120".
            text_pet = REG_pet.Match(Base_groupR)
            Dim result_petta As String = text_pet.Value
            Dim test_pet As String = Regex.Replace(result_petta, "<em class=""full"">満員</em>（現在", "")
            strResult_group2 = Regex.Replace(test_pet, "人）", "")
        Else
            Dim text_pet As Match
            ' The greedy .* takes the first line that contains <em> and runs to the last </em>人 on
            ' that line.
            Dim REG_pet As New Regex("<em>.*</em>人", RegexOptions.IgnoreCase)

            text_pet = REG_pet.Match(Base_groupR)
            Dim result_petta As String = text_pet.Value
            Dim test_pet As String = Regex.Replace(result_petta, "<em>", "")
            strResult_group2 = Regex.Replace(test_pet, "</em>人", "")
        End If

        ' A count of 0 stops the read after a message, and nothing is downloaded.
        If strResult_group2 = 0 Then
            MessageBox.Show("0人数です。", "対象者", MessageBoxButtons.OK, MessageBoxIcon.Question)
            Exit Sub
        End If
        ' Capped read: 1000 members gives Math.Ceiling(1000 / 35) = Ceiling(28.57) = 29 pages.
        If group_kazu_museigen = False And strResult_group2 >= 1000 Then
            strResult_group2 = 1000
            kanshapeta_loop = Math.Ceiling(strResult_group2 / 35) 'ページ毎にカウントした。1ページ35名で、実数だったため切り上げとする

            group_Button555_Click(Nothing, Nothing)
            Exit Sub
        End If
        ' Example: 70 members gives 2 pages and 71 members gives 3, because a partial last page
        ' still has to be read.
        If group_kazu_museigen = False And strResult_group2 < 1000 Then
            kanshapeta_loop = Math.Ceiling(strResult_group2 / 35) 'ページ毎にカウントした。1ページ35名で、実数だったため切り上げとする

            group_Button555_Click(Nothing, Nothing)
            Exit Sub
        End If
        ' With the cap lifted, a count of 9975 or more is set to 9975, which is exactly 285 pages
        ' of 35.
        If group_kazu_museigen And strResult_group2 >= 9975 Then
            MessageBox.Show("グルっぽの制限解除が設定されております。" & vbLf & _
                "なお、アメブロの仕様により読込上限が9975名までとなっております。", "読込状況", MessageBoxButtons.OK, MessageBoxIcon.Question)
            strResult_group2 = 9975
            kanshapeta_loop = Math.Ceiling(strResult_group2 / 35) 'ページ毎にカウントした。1ページ35名で、実数だったため切り上げとする

            group_Button555_Click(Nothing, Nothing)
            Exit Sub
        End If
        ' Shows the same notice but keeps the real count, so 100 members reads Ceiling(100 / 35) =
        ' 3 pages.
        If group_kazu_museigen And strResult_group2 < 9975 Then
            MessageBox.Show("グルっぽの制限解除が設定されております。" & vbLf & _
                "なお、アメブロの仕様により読込上限が9975名までとなっております。", "読込状況", MessageBoxButtons.OK, MessageBoxIcon.Question)
            kanshapeta_loop = Math.Ceiling(strResult_group2 / 35) 'ページ毎にカウントした。1ページ35名で、実数だったため切り上げとする

            group_Button555_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Downloads kanshapeta_loop member pages of the group in group_ps2, appends them to the
    ''' working file, and reduces them to IDs saved to Path.
    ''' </summary>
    Private Sub group_Button555_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        '■■■_______■■■グルっぽのメンバーをデータとして選択■■■■

        On Error Resume Next

        'ページ毎にカウントした。
        For i As Long = 1 To kanshapeta_loop
            'データのダウンロード
            Dim Content_friend As String           'コンテンツ内容を格納するための一時的変数
            ' Pages are numbered from 1; the page count comes entirely from the count-parsing
            ' handler.
            datadownload = "http://group.ameba.jp/members/?groupId=" & group_ps2 & "&page=" & i
            Dim url As String = datadownload
            WebBrowser4.Navigate(url)
            webcompflag = False
            While webcompflag = False
                Application.DoEvents()
                Thread.Sleep(100)
                Throughtime3_Click(Nothing, Nothing)
            End While
            Dim buf_rireki(CType(WebBrowser4.DocumentStream.Length, Integer) - 1) As Byte
            WebBrowser4.DocumentStream.Read(buf_rireki, 0, CType(WebBrowser4.DocumentStream.Length, Integer))
            Content_friend = Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(buf_rireki)
            ' Appends each page, so anything already in the working file before the loop stays
            ' ahead of the new pages.
            Dim sw_emptyame As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", True, Encoding.GetEncoding(65001))
            sw_emptyame.Write(Content_friend)
            sw_emptyame.Close()  'appendした内容を保存
        Next
        ''''****以下取得したHTMLを正規表現で整理し、改行ありに変換するコード

        group_Button222_Click(Nothing, Nothing)
        ' Button222 must run first, because Button333 assumes the file holds only matched nickName
        ' anchors.
        group_Button333_Click(Nothing, Nothing)

        ''①取得したHTMLをテキストファイルから読み込む。
        Dim Base_groupRR As String               '一時的なHTMLソースを格納する
        Dim humei_strResult As String          'ＨＰ解析上、ＩＤに関わる項目を抽出するため一時的に正規表現をするための文字列を格納する
        Dim sr22_groupRR As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Base_groupRR = sr22_groupRR.ReadToEnd
        sr22_groupRR.Close()
        ''③正規表現を適用し、ID以外の部分を消す。
        humei_strResult = Regex.Replace(Base_groupRR, """>", "")

        ' The lines now look like xyz"> and the Replace above removed every ">, leaving xyz; this
        ' write resets the file to the header line.
        Dim sw4_groupRp4 As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))
        sw4_groupRp4.WriteLine("startpagepeta")
        sw4_groupRp4.Close()

        Dim sw4_empty As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", True, System.Text.Encoding.GetEncoding(65001))
        sw4_empty.Write(humei_strResult)
        sw4_empty.Close()  'appendした内容を保存

        ' Filters the rebuilt working file in place before it is copied to Path.
        jyogaishori(Nothing, Nothing)

        Dim Base_samaname As String  '一時的な加工前HTMLソースを格納する

        ''⑧退会業者等を除いたデータを取り出し
        Dim sr As New StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Base_samaname = sr.ReadToEnd()
        sr.Close()
        ''⑨取り出したデータで保存先ファイルを作成
        Dim sw5_empty As New StreamWriter(Path, False, System.Text.Encoding.GetEncoding(65001)) '「False」について上書きとする
        ' The output file receives whatever jyogaishori left, header line included unless
        ' jyogaishori removed it.
        sw5_empty.Write(Base_samaname)
        sw5_empty.Close()

        ' On failure the working file is kept and this method returns without deleting it.
        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        ''【工程t】⑩一時ファイルを削除
        File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub
    ''' <summary>
    ''' Keeps only the group member anchors, writing each match on its own line as in the amember
    ''' version.
    ''' </summary>
    Private Sub group_Button222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Dim Base As String     '一時的なHTMLソースを格納する
        Dim Reg As String  '正規表現式
        Dim sr22 As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Base = sr22.ReadToEnd
        sr22.Close()

        Dim sw22 As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt")
        ' The greedy .* runs to the last "> on each line, so the match must end where the link tag
        ' closes.
        Reg = "<div class=""nickName""><a href=""/user/groups/.*"">"
        Dim r22 As New Regex(Reg, RegexOptions.IgnoreCase)
        Dim m_ameba As MatchCollection = r22.Matches(Base)

        '一致した部分ごとに1行ずつ書き出す
        For Each m2 As Match In m_ameba
            sw22.AutoFlush = True
            Dim tw As TextWriter = TextWriter.Synchronized(sw22)
            Console.SetOut(tw)
            str222 = m2.Value
            Console.WriteLine(str222)
        Next m2
        ' Closing flushes and releases the file so that group_Button333_Click can reopen it.
        sw22.Close()

    End Sub

    ''' <summary>
    ''' Example: &lt;div class="nickName"&gt;&lt;a href="/user/groups/xyz"&gt; becomes xyz"&gt; once
    ''' the prefix is removed.
    ''' </summary>
    Private Sub group_Button333_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        Dim Base_sam As String                             '一時的なHTMLソースを格納する
        Dim sr4 As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Base_sam = sr4.ReadToEnd()
        sr4.Close()

        Dim strResult_sam As String = Regex.Replace(Base_sam, "<div class=""nickName""><a href=""/user/groups/", "")          'ＩＤの前の部分を除いた文字列を格納する

        Dim sw4 As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))     '「False」について上書きとする
        sw4.Write(strResult_sam)
        sw4.Close()

    End Sub

    ''' <summary>
    ''' Reads the follower count from the followers page of login_get, sets kanshapeta_loop at 20
    ''' people per page, and starts now_Button555_Click.
    ''' </summary>
    Private Sub nowペタToolStripMenuItem_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) Handles nowペタToolStripMenuItem.Click
        On Error Resume Next
        ' The same setup calls as the group handler, in the same order, run before Path is
        ' assigned.
        shokisetei_Click(Nothing, Nothing)

        pageyomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        ' The follower list is saved to its own file, separate from the group and following lists.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿フォローされている人.txt"

        Dim Base_fol As String  'フォローされている人のページのHTML

        ' Only the first followers page is loaded here, to read the count.
        Dim url As String = "http://now.ameba.jp/" & login_get & "/followers/"
        WebBrowser4.Navigate(url)
        webcompflag = False
        While webcompflag = False
            Application.DoEvents()
            Thread.Sleep(100)
            Throughtime3_Click(Nothing, Nothing)
        End While
        ' The whole document is decoded so that the count pattern below can search the raw HTML.
        Dim buf(CType(WebBrowser4.DocumentStream.Length, Integer) - 1) As Byte
        WebBrowser4.DocumentStream.Read(buf, 0, CType(WebBrowser4.DocumentStream.Length, Integer))
        Base_fol = Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(buf)

        Dim text_folloved As Match
        Dim result_folloved As String
        Dim reselt2_folloved As String
        Dim result_folloved2 As String
        ' Captures the text between followCount's opening tag and </span>人; the two Replace calls
        ' below leave only the number.
        Dim REG_folloved As Regex = New Regex("フォローされている <span class=""followCount"">.*</span>人", RegexOptions.IgnoreCase)

        text_folloved = REG_folloved.Match(Base_fol)
        result_folloved = text_folloved.Value
        reselt2_folloved = Regex.Replace(result_folloved, "フォローされている <span class=""followCount"">", "")

        ' Example: フォローされている <span class="followCount">45</span>人 reduces to "45".
        result_folloved2 = Regex.Replace(reselt2_folloved, "</span>人", "")

        ' The branches are checked in order: zero stops, the capped cases come next, and the final
        ' branch applies no limit.
        If result_folloved2 = 0 Then
            MessageBox.Show("0人数です。", "対象者", MessageBoxButtons.OK, MessageBoxIcon.Question)
            Exit Sub
        ElseIf now_kazu_museigen = False And result_folloved2 >= 1000 Then
            result_folloved2 = 1000
            ' The capped follower read is Math.Ceiling(1000 / 20) = 50 pages.
            kanshapeta_loop = Math.Ceiling(result_folloved2 / 20) 'ページ毎にカウントした。1ページ20名で、実数だったため切り上げとする

            now_Button555_Click(Nothing, Nothing)
            Exit Sub
        ElseIf now_kazu_museigen = False And result_folloved2 < 1000 Then
            ' Example: 45 followers gives Ceiling(2.25) = 3 pages.
            kanshapeta_loop = Math.Ceiling(result_folloved2 / 20) 'ページ毎にカウントした。1ページ20名で、実数だったため切り上げとする

            now_Button555_Click(Nothing, Nothing)
            Exit Sub
        ElseIf now_kazu_museigen Then
            MessageBox.Show("読込数は無制限に設定されております。", "読込状況", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' Unlike the group path, no upper bound is applied here; 2500 followers would read 125
            ' pages.
            kanshapeta_loop = Math.Ceiling(result_folloved2 / 20) 'ページ毎にカウントした。1ページ20名で、実数だったため切り上げとする

            now_Button555_Click(Nothing, Nothing)
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Downloads kanshapeta_loop followers pages for login_get, appends them, and reduces them to
    ''' IDs in the follower list file.
    ''' </summary>
    Private Sub now_Button555_Click(ByVal sender As Object, ByVal e As EventArgs)
        '■■■_______■■■フォローされている人をデータとして選択■■■■

        On Error Resume Next

        'ページ毎にカウントした。
        For i As Long = 1 To kanshapeta_loop
            'データのダウンロード
            Dim Content_friend As String           'コンテンツ内容を格納するための一時的変数
            ' Each page is requested through the pageNo query parameter, counting from 1.
            datadownload = "http://now.ameba.jp/" & login_get & "/followers/?pageNo=" & i
            Dim url As String = datadownload
            WebBrowser4.Navigate(url)
            webcompflag = False
            While webcompflag = False
                Application.DoEvents()
                Thread.Sleep(100)
                Throughtime3_Click(Nothing, Nothing)
            End While
            Dim buf_rireki(CType(WebBrowser4.DocumentStream.Length, Integer) - 1) As Byte
            WebBrowser4.DocumentStream.Read(buf_rireki, 0, CType(WebBrowser4.DocumentStream.Length, Integer))
            Content_friend = Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(buf_rireki)
            ' Appended in UTF-8 like the other loaders, so the later UTF-8 reads decode it
            ' correctly.
            Dim sw_emptyame As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", True, Encoding.GetEncoding(65001))
            sw_emptyame.Write(Content_friend)
            sw_emptyame.Close()  'appendした内容を保存
        Next

        ''''****以下取得したHTMLを正規表現で整理し、改行ありに変換するコード

        now_Button222_Click(Nothing, Nothing)
        ' Button222 must run first, because the prefix strip assumes the file holds only profile
        ' link lines.
        now_Button333_Click(Nothing, Nothing)

        ''①取得したHTMLをテキストファイルから読み込む。
        Dim Base_now As String               '一時的なHTMLソースを格納する
        Dim humei_strResult As String          'ＨＰ解析上、ＩＤに関わる項目を抽出するため一時的に正規表現をするための文字列を格納する
        Dim sr22_now As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Base_now = sr22_now.ReadToEnd
        sr22_now.Close()
        ''③正規表現を適用し、ID以外の部分を消す。
        humei_strResult = Regex.Replace(Base_now, "/"">プロフィール</a> \|", "")

        ' The Replace above turned abc/">プロフィール</a> | into abc; this write resets the file to the
        ' header line.
        Dim sw4_syokika As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))
        sw4_syokika.WriteLine("startpagepeta")
        sw4_syokika.Close()

        Dim sw4_empty As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", True, System.Text.Encoding.GetEncoding(65001))
        sw4_empty.Write(humei_strResult)
        sw4_empty.Close()  'appendした内容を保存

        ' Same filtering step as in the other pipelines, run on the rebuilt working file.
        jyogaishori(Nothing, Nothing)
        Dim Base_samaname As String  '一時的な加工前HTMLソースを格納する

        ''⑧退会業者等を除いたデータを取り出し
        Dim sr As New StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Base_samaname = sr.ReadToEnd()
        sr.Close()
        ''⑨取り出したデータで保存先ファイルを作成
        Dim sw5_empty As New StreamWriter(Path, False, System.Text.Encoding.GetEncoding(65001)) '「False」について上書きとする
        sw5_empty.Write(Base_samaname)
        sw5_empty.Close()

        ' The working file is deleted only when 失敗したら知らせる returns False.
        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        ''【工程t】⑩一時ファイルを削除
        File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub
    ''' <summary>
    ''' Keeps only the profile links that end with the プロフィール label and pipe, one per line.
    ''' </summary>
    Private Sub now_Button222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Dim Base As String     '一時的なHTMLソースを格納する
        Dim Reg As String  '正規表現式
        Dim sr22 As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Base = sr22.ReadToEnd
        sr22.Close()

        Dim sw22 As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt")
        ' The pipe is escaped so that it matches a literal | instead of acting as regex
        ' alternation.
        Reg = "<a href=""http://profile.ameba.jp/.*/"">プロフィール</a> \|"
        Dim r22 As New Regex(Reg, RegexOptions.IgnoreCase)
        Dim m_ameba As MatchCollection = r22.Matches(Base)

        '一致した部分ごとに1行ずつ書き出す
        For Each m2 As Match In m_ameba
            sw22.AutoFlush = True
            Dim tw As TextWriter = TextWriter.Synchronized(sw22)
            Console.SetOut(tw)
            str222 = m2.Value
            Console.WriteLine(str222)
        Next m2
        sw22.Close()

    End Sub

    Private Sub now_Button333_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        Dim Base_sam As String                             '一時的なHTMLソースを格納する
        Dim sr4 As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Base_sam = sr4.ReadToEnd()
        sr4.Close()

        ' The dots in the pattern are unescaped, so they match any character, but they still match
        ' the literal dots in the URL.
        Dim strResult_sam As String = Regex.Replace(Base_sam, "<a href=""http://profile.ameba.jp/", "")          'ＩＤの前の部分を除いた文字列を格納する

        Dim sw4 As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))     '「False」について上書きとする
        sw4.Write(strResult_sam)
        sw4.Close()
    End Sub

    ''' <summary>
    ''' Does the same as the followers handler, for the following page, and hands off to
    ''' now_siteiru_Button555_Click.
    ''' </summary>
    Private Sub なうペタToolStripMenuItem_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) Handles なうペタToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)

        pageyomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿フォローしている人.txt"

        Dim Base_follow As String  'フォローしている人のページのHTML

        ' Uses the following path, which gives a different count and page set from the followers
        ' path above.
        Dim url As String = "http://now.ameba.jp/" & login_get & "/following/"
        WebBrowser4.Navigate(url)
        webcompflag = False
        While webcompflag = False
            Application.DoEvents()
            Thread.Sleep(100)
            Throughtime3_Click(Nothing, Nothing)
        End While
        Dim buf_follow(CType(WebBrowser4.DocumentStream.Length, Integer) - 1) As Byte
        WebBrowser4.DocumentStream.Read(buf_follow, 0, CType(WebBrowser4.DocumentStream.Length, Integer))
        Base_follow = Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(buf_follow)


        Dim text_Follow As Match
        Dim result_follow As String
        Dim reselt2_follow As String
        Dim result_follow2 As String
        ' The count is read the same way as for followers, but anchored on the フォローしている label.
        Dim REG_Follow As Regex = New Regex("フォローしている <span class=""followCount"">.*</span>人", RegexOptions.IgnoreCase)

        text_Follow = REG_Follow.Match(Base_follow)
        result_follow = text_Follow.Value
        reselt2_follow = Regex.Replace(result_follow, "フォローしている <span class=""followCount"">", "")

        result_follow2 = Regex.Replace(reselt2_follow, "</span>人", "")
        ' Shows the extracted count text before any check, so the user sees what was parsed.
        MsgBox(result_follow2)

        ' The checks after zero test the under-1000 case before the capped case, the reverse of
        ' the followers handler, with the same result.
        If result_follow2 = 0 Then

            MessageBox.Show("0人数です。", "対象者", MessageBoxButtons.OK, MessageBoxIcon.Question)
            Exit Sub
        ElseIf now_kazu_museigen = False And result_follow2 < 1000 Then
            ' Example: 30 people gives Ceiling(1.5) = 2 pages.
            kanshapeta_loop = Math.Ceiling(result_follow2 / 20)
            now_siteiru_Button555_Click(Nothing, Nothing)
            Exit Sub
        ElseIf now_kazu_museigen = False And result_follow2 >= 1000 Then
            ' Capped at 1000 people, which is 50 pages of 20.
            result_follow2 = 1000
            kanshapeta_loop = Math.Ceiling(result_follow2 / 20) 'ページ毎にカウントした。1ページ20名で、実数だったため切り上げとする

            now_siteiru_Button555_Click(Nothing, Nothing)
            Exit Sub
        ElseIf now_kazu_museigen Then
            MessageBox.Show("読込数は無制限に設定されております。", "読込状況", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ' No cap applies when now_kazu_museigen is set, so every page implied by the count is
            ' read.
            kanshapeta_loop = Math.Ceiling(result_follow2 / 20) 'ページ毎にカウントした。1ページ20名で、実数だったため切り上げとする

            now_siteiru_Button555_Click(Nothing, Nothing)
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Downloads the following pages for login_get and runs the same cleanup chain, saving to the
    ''' following list file.
    ''' </summary>
    Private Sub now_siteiru_Button555_Click(ByVal sender As Object, ByVal e As EventArgs)
        '■■■_______■■■フォローしている人をデータとして選択■■■

        On Error Resume Next

        'ページ毎にカウントした。
        For i As Long = 1 To kanshapeta_loop

            'データのダウンロード
            Dim Content_friend As String           'コンテンツ内容を格納するための一時的変数
            ' Uses the same pageNo paging as the followers loader, over the following path.
            datadownload = "http://now.ameba.jp/" & login_get & "/following/?pageNo=" & i
            Dim url As String = datadownload
            WebBrowser4.Navigate(url)
            webcompflag = False
            While webcompflag = False
                Application.DoEvents()
                Thread.Sleep(100)
                Throughtime3_Click(Nothing, Nothing)
            End While
            Dim buf_rireki(CType(WebBrowser4.DocumentStream.Length, Integer) - 1) As Byte
            WebBrowser4.DocumentStream.Read(buf_rireki, 0, CType(WebBrowser4.DocumentStream.Length, Integer))
            Content_friend = Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(buf_rireki)
            ' Appends each page, so the working file must not hold unrelated text when the loop
            ' starts.
            Dim sw_emptyame As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", True, Encoding.GetEncoding(65001))
            sw_emptyame.Write(Content_friend)
            sw_emptyame.Close()  'appendした内容を保存

        Next


        ''''****以下取得したHTMLを正規表現で整理し、改行ありに変換するコード

        now_siteiru_Button222_Click(Nothing, Nothing)
        ' These two helpers use the same patterns as now_Button222_Click and now_Button333_Click,
        ' since both pages share the profile link format.
        now_siteiru_Button333_Click(Nothing, Nothing)

        ''①取得したHTMLをテキストファイルから読み込む。
        Dim Base_siteiru As String               '一時的なHTMLソースを格納する
        Dim humei_strResult As String          'ＨＰ解析上、ＩＤに関わる項目を抽出するため一時的に正規表現をするための文字列を格納する
        Dim sr22_siteiru As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Base_siteiru = sr22_siteiru.ReadToEnd
        sr22_siteiru.Close()
        ''③正規表現を適用し、ID以外の部分を消す。
        humei_strResult = Regex.Replace(Base_siteiru, "/"">プロフィール</a> \|", "")

        ' Rebuilds the working file as the header line followed by the bare IDs before
        ' jyogaishori.
        Dim sw4_syokika As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))
        sw4_syokika.WriteLine("startpagepeta")
        sw4_syokika.Close()

        Dim sw4_empty As New StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", True, System.Text.Encoding.GetEncoding(65001))
        sw4_empty.Write(humei_strResult)
        sw4_empty.Close()  'appendした内容を保存

        ' Filters the rebuilt working file in place before it is copied to the output file.
        jyogaishori(Nothing, Nothing)

        Dim Base_samaname As String  '一時的な加工前HTMLソースを格納する

        ''⑧退会業者等を除いたデータを取り出し
        Dim sr As New StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))
        Base_samaname = sr.ReadToEnd()
        sr.Close()
        ''⑨取り出したデータで保存先ファイルを作成
        Dim sw5_empty As New StreamWriter(Path, False, System.Text.Encoding.GetEncoding(65001)) '「False」について上書きとする
        sw5_empty.Write(Base_samaname)
        sw5_empty.Close()

        ' If saving failed, this method exits and the working file is kept.
        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        ''【工程t】⑩一時ファイルを削除
        File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub

End Class
