' Collects blog IDs from paged ranking pages and member-list pages and saves them as UTF-8 text
' files in the deleteAmeID folder under MyDocumentfilePath. Each menu handler runs the same setup
' calls, then sets two form fields: Path, the output file, and datadownload, a base URL ending in
' a page parameter. It then hands off to a collector routine. The two amemberList collectors load
' pages one at a time in WebBrowser4, waiting in a DoEvents loop until webcompflag turns True, and
' append each page's HTML to one fixed work file. That file is then rewritten in stages: a regex
' keeps only profile-link markup, a prefix and a suffix are stripped to leave one ID per line, a
' marker line is put first, jyogaishori runs, and the result is copied to Path.
Imports System.Text.RegularExpressions
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'マイドキュメントファイルのパス
    'ページの遷移が終わったかどうか
    '******************************************************

    '【他人の承認してくれたアメンバーＩＤ】を保存=======================================
    Private Sub ToolStripMenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem48.Click
        ' Any runtime error here, such as a null Url before the browser has loaded anything, moves
        ' execution to the next statement, so the handler carries on with whatever values are
        ' already in the fields.
        On Error Resume Next
        ' shokisetei_Click runs before anything else, so any form state it resets is in place
        ' before the ID and Path fields below are assigned.
        shokisetei_Click(Nothing, Nothing)

        '表示中のページのURL
        Dim normalftobID As String
        ' The page currently shown in WebBrowser4 is the source, so the user must browse to the
        ' right blog before choosing this menu item.
        normalftobID = Me.WebBrowser4.Url.ToString()
        ' petaURL is a form field, so the URL stays available to other handlers after this one
        ' returns.
        petaURL = normalftobID
        '【アメンバーID】
        Dim amebid1 As String
        ' Two regex passes reduce the URL to the blog ID. This pass removes the blog host prefix,
        ' so a path like abc/entry-1.html is left.
        amebid1 = System.Text.RegularExpressions.Regex.Replace(petaURL, "http://ameblo.jp/", "")
        '【アメンバーID】
        ambloid2 = System.Text.RegularExpressions.Regex.Replace(amebid1, "/.*", "")

        ' pageyomikomi_Click runs after ambloid2 is set and before the Path below is assigned.
        pageyomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)

        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿他人の承認してくれたアメンバーＩＤ" + ".txt"
        'self囲うまでURLの設定**************************************************



        'そのページのソースを得る*****************************************************************************************
        Dim datadownload As String
        ' This datadownload is a local variable that hides the form field of the same name, so the
        ' form field keeps its previous value through this handler.
        datadownload = petaURL


        'read from URL**************************************************************************************************
        'URLにWebBrowserをナビゲートする
        '読みたいURLをdatadownloadとしておく
        Dim readURL As String = datadownload
        ' This reloads the page that is already shown, because readURL is the current URL taken
        ' above.
        Me.WebBrowser4.Navigate(readURL)
        'ページの遷移がすべて終わるまでループにて待機タイムアウト処理
        webcompflag = False
        ' The flag is cleared just before this loop, and nothing in the loop body sets it back, so
        ' the loop ends only when other handlers set it to True. DoEvents lets them run, and
        ' Throughtime3_Click is called on each 100 ms pass.
        Do While webcompflag = False
            'ページが遷移したかチェック
            Application.DoEvents()
            Thread.Sleep(100)
            Throughtime3_Click(Nothing, Nothing)
        Loop
        'ページ遷移が終わったら
        'ページのHTMLデータを取得する
        Dim source1 As String
        ' The upper bound is Length - 1, so the array holds exactly Length bytes. For a 2048-byte
        ' document the indexes are 0 to 2047. For an empty stream the bound is -1 and the array is
        ' empty.
        Dim byteBuffer(CInt(WebBrowser4.DocumentStream.Length - 1)) As Byte
        WebBrowser4.DocumentStream.Read(byteBuffer, 0, CInt(WebBrowser4.DocumentStream.Length))
        ' The bytes are decoded with the encoding the loaded document declares, not a fixed one.
        source1 = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(byteBuffer)

        ' The collection step runs last, after ambloid2 and Path have both been set above.
        amemberListTake_Button555_Click(Nothing, Nothing)

    End Sub


    '【日びのできごとランキング】を保存
    Private Sub 日びのできごとランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日びのできごとランキング１５００位ToolStripMenuItem.Click
        ' Every ranking handler below follows this same five-step pattern. Only the output file
        ' name and the genre code in the URL differ.
        On Error Resume Next

        ' The order is shokisetei_Click, yomikomi_Click, Label22_Click, then the two field
        ' assignments, then the collector. The fields are set after the setup calls, so a setup
        ' call cannot overwrite them.
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿日びのできごとランキング５００ＩＤ" + ".txt"
        ' The URL ends in "page=" with no number. amemberList_Button555_Click builds page URLs the
        ' same way, by appending the loop counter with &, so page 3 is this string followed by 3.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hibi&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)
    End Sub
    '=================================================================================================================

    '=========================================================================================
    '【ひとことブログランキング】を保存=======================================

    Private Sub ひとことブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ひとことブログランキング１５００位ToolStripMenuItem.Click

        ' Same sequence as the daily-events ranking handler. Only Path and the genre code differ.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿ひとことブログランキング５００ＩＤ" + ".txt"
        ' The genre code is the only part of the URL that changes between the genre handlers.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hitokoto&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【自虐ネタランキング】を保存=======================================

    Private Sub 自虐ネタランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自虐ネタランキング１５００位ToolStripMenuItem.Click
        ' Same pattern: set up, set Path and datadownload, then call Button555_Click.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿自虐ネタランキング５００ＩＤ" + ".txt"
        ' Base URL for this genre. The page number is appended later by the collector.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=jigyaku&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【たわごとランキング】を保存=======================================

    Private Sub たわごとランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles たわごとランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿たわごとランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=tawagoto&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【ひとりごとランキング】を保存=======================================

    Private Sub ひとりごとランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ひとりごとランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿ひとりごとランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hitorigoto&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【観察ブログランキング】を保存=======================================

    Private Sub 観察ブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 観察ブログランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿観察ブログランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kansatsu&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【妄想ブログランキング】を保存=======================================

    Private Sub 妄想ブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 妄想ブログランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿妄想ブログランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=mousou&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【書籍化ブログランキング】を保存=======================================

    Private Sub 書籍化ブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 書籍化ブログランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿書籍化ブログランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=shosekika&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【自叙伝ランキング】を保存=======================================

    Private Sub 自叙伝ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自叙伝ランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿自叙伝ランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=jijoden&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【私の履歴書ランキング】を保存=======================================

    Private Sub 私の履歴書ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 私の履歴書ランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿私の履歴書ランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=rirekisho&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【備忘録ランキング】を保存=======================================

    Private Sub 備忘録ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 備忘録ランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿備忘録ランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=bibouroku&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【ネタ帳ランキング】を保存=======================================

    Private Sub ネタ帳ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ネタ帳ランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿ネタ帳ランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=netacho&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【アメブロ批評ランキング】を保存=======================================

    Private Sub アメブロ批評ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アメブロ批評ランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿アメブロ批評ランキング５００ＩＤ" + ".txt"
        ' This genre code contains a hyphen. It is used as is in the query string.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=ameblo-critic&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【部活＿サークルランキング】を保存=======================================

    Private Sub 部活サークルランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 部活サークルランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿部活＿サークルランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=bukatsu&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【グループ＿団体ランキング】を保存=======================================

    Private Sub グループ団体ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles グループ団体ランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿グループ＿団体ランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=group&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【ブログ初心者ランキング】を保存=======================================

    Private Sub ブログ初心者ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ブログ初心者ランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿ブログ初心者ランキング５００ＩＤ" + ".txt"
        ' The genre code is kept exactly as written, because it goes straight into the query
        ' string.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=blog-biginner&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【癒しランキング】を保存=======================================

    Private Sub 癒しランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 癒しランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿癒しランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=healing&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【禁煙ランキング】を保存=======================================

    Private Sub 禁煙ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 禁煙ランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿禁煙ランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kinen&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【闘病ランキング】を保存=======================================

    Private Sub 闘病ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 闘病ランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿闘病ランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=toubyou&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【関西ランキング】を保存=======================================

    Private Sub 関西ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 関西ランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿関西ランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kansai&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【アメーバピグランキング】を保存=======================================

    Private Sub アメーバピグランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アメーバピグランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿アメーバピグランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=pigg&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【プーぺガールランキング】を保存=======================================

    Private Sub プーぺガールランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles プーぺガールランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿プーぺガールランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=pupe&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【ブログネタランキング】を保存=======================================

    Private Sub ブログネタランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ブログネタランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿ブログネタランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=blogneta&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【AmebaPACOランキング】を保存=======================================

    Private Sub AmebaPACOランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmebaPACOランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿AmebaPACOランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=paco&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【ブーシュカランキング】を保存=======================================

    Private Sub ブーシュカランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ブーシュカランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿ブーシュカランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=boo&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【アメーバなうランキング】を保存=======================================

    Private Sub Amebaなうランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Amebaなうランキング１５００位ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿Amebaなうランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=now&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【月間総合ランキング】を保存=======================================

    Private Sub 全てのジャンル１１００００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全てのジャンル１１００００ブログに足あとペタToolStripMenuItem.Click
        ' Same setup and field pattern, but this handler targets the monthly overall list rather
        ' than a genre detail page.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿月間総合ランキング１０００ＩＤ" + ".txt"
        ' This base URL has no genreCode parameter; only the page number is appended.
        datadownload = "http://ranking.ameba.jp/genre/monthly?page="
        'self囲うまでURLの設定**************************************************
        Button557_Click(Nothing, Nothing)

    End Sub

    '【デイリー総合ランキング】を保存=======================================

    Private Sub 全てのジャンル１０００１２００００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全てのジャンル１０００１２００００ブログに足あとペタToolStripMenuItem.Click
        ' Same setup pattern, but for the daily overall list.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿デイリー総合ランキング１０００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/daily?page="
        'self囲うまでURLの設定**************************************************
        Button558_Click(Nothing, Nothing)

    End Sub

    '【グルっぽ】を表示=======================================

    Private Sub 全てのジャンル３０００１４００００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全てのジャンル３０００１４００００ブログに足あとペタToolStripMenuItem.Click

        ' This only navigates. It does not wait for the page, set Path or save anything.
        Dim myUri3 As System.Uri = New System.Uri("http://group.ameba.jp/")
        WebBrowser4.Navigate(myUri3)

    End Sub

    '【Amebaなう公式】を表示=======================================

    Private Sub 全てのジャンル６０００１７００００ブログに足あとペタToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 全てのジャンル６０００１７００００ブログに足あとペタToolStripMenuItem.Click

        ' This only navigates, the same as the group page handler, with no waiting or saving.
        Dim myUri4 As System.Uri = New System.Uri("http://now.ameba.jp/now/official/")
        WebBrowser4.Navigate(myUri4)

    End Sub

    '=========================================================

    Private Sub グルっぽButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles グルっぽButton20.Click
        全てのジャンル３０００１４００００ブログに足あとペタToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The toolbar button reuses the menu handler and passes Nothing for both arguments, because
    ''' that handler reads neither.
    ''' </summary>
    Private Sub ToolStripButton9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click
        全てのジャンル６０００１７００００ブログに足あとペタToolStripMenuItem_Click(Nothing, Nothing)

    End Sub

    '--------------------------------------------------------------------------------------------------------------------------------------
    '【のほほんブログランキング】を保存=======================================

    Private Sub のほほんToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles のほほんToolStripMenuItem49.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿のほほんブログランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=nohohon&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【グルメランキング】を保存=======================================

    Private Sub グルメランキング５００ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles グルメランキング５００ToolStripMenuItem.Click
        ' Same pattern as the other genre ranking handlers.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        'フォルダが存在しない時の処理
        Label22_Click(Nothing, Nothing)
        'self囲うまでURLの設定**************************************************
        Path = MyDocumentfilePath + "\deleteAmeID\" + "ペタＩＤ＿グルメランキング５００ＩＤ" + ".txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=gourmet&page="
        'self囲うまでURLの設定**************************************************
        Button555_Click(Nothing, Nothing)

    End Sub

    '【amemberList.do】登録していない場合はデータがありませんと自動で返します*****************************************************************************************
    Private Sub amemberList_Button555_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Errors are skipped line by line. A page that fails to load or decode still lets the loop
        ' go on to the next page number.
        On Error Resume Next

        'そのページのソースを得る*****************************************************************************************
        Dim x1 As Long
        ' kanshapeta_loop is the page count. If it is 0 or less, no page is fetched and only the
        ' later text passes run on whatever the work file already holds.
        For x1 = 1 To kanshapeta_loop
            'read from URL**************************************************************************************************
            'URLにWebBrowserをナビゲートする
            Dim readURL As String = datadownload & x1
            ' Each pass loads one page, numbered 1 to kanshapeta_loop, by appending x1 to the base
            ' URL in datadownload.
            Me.WebBrowser4.Navigate(readURL)
            'ページの遷移がすべて終わるまでループにて待機タイムアウト処理
            webcompflag = False
            ' Blocks until webcompflag is set to True elsewhere, pumping messages every 100 ms so
            ' the browser can finish loading.
            Do While webcompflag = False
                'ページが遷移したかチェック
                Application.DoEvents()
                Thread.Sleep(100)
                Throughtime3_Click(Nothing, Nothing)
            Loop
            'ページ遷移が終わったら
            'ページのHTMLデータを取得する
            Dim source1 As String
            ' The buffer is sized to the stream length, so the whole document is read in one Read
            ' call.
            Dim byteBuffer(CInt(WebBrowser4.DocumentStream.Length - 1)) As Byte
            WebBrowser4.DocumentStream.Read(byteBuffer, 0, CInt(WebBrowser4.DocumentStream.Length))
            source1 = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(byteBuffer)

            'ファイルへの書き込み
            '#UFT-8でないと文字化けしてしまう
            Dim path200 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
            ' Code page 65001 is UTF-8. The same encoding is used for every read and write of the
            ' work file, so Japanese text survives the round trips.
            Dim enc200 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
            'PathとEncodingを指定して、StreamWriterオブジェクトを生成
            Dim sw200 As New System.IO.StreamWriter(path200, True, enc200)
            ' The writer was opened in append mode, so the HTML of every page collects in the one
            ' work file across loop passes.
            sw200.Write(source1)
            '閉じる
            sw200.Close()
        Next

        ' The order matters. Button222 reduces the file to matched list-item lines, and Button333
        ' removes their leading markup. The suffix is removed below, which leaves one ID per line.
        amemberList_Button222_Click(Nothing, Nothing)
        'プロフィール削除
        amemberList_Button333_Click(Nothing, Nothing)
        'read ファイル
        Dim readPath As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'PathとEncodingを指定して、StreamReaderオブジェクトを生成
        Dim sr As New System.IO.StreamReader(readPath, enc)
        '最後まで読み込み
        Dim myStr002 As String = sr.ReadToEnd()
        'リンクの残りを削除************************************************************
        Dim replaceString5 As String = "/"" target=""_blank"">プロフィール</a></li>"
        '""に置換する
        Dim Yomikomi_str2 As String = System.Text.RegularExpressions.Regex.Replace(myStr002, replaceString5, "")
        '閉じる
        sr.Close()

        'ひとまず初期化MUST
        Dim sw1160 As New System.IO.StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))
        ' Opening with append False empties the work file, so the marker line written here comes
        ' first and the IDs are appended after it.
        sw1160.WriteLine("startpagepeta")
        sw1160.Close()


        'ファイルへの書き込み
        '#UFT-8でないと文字化けしてしまう
        Dim path121 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc121 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'PathとEncodingを指定して、StreamWriterオブジェクトを生成
        Dim sw121 As New System.IO.StreamWriter(path121, True, enc121)
        ' The cleaned ID text goes right after the marker line.
        sw121.Write(Yomikomi_str2)
        '閉じる
        sw121.Close()

        'lm3vpbz58tよりamebidに登録している人を除外する
        Me.jyogaishori(Nothing, Nothing)

        'read ファイル
        Dim path34 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        ' The work file is read again because jyogaishori has just run on it. What is copied to
        ' Path is the result after that step.
        Dim enc34 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'PathとEncodingを指定して、StreamReaderオブジェクトを生成
        Dim sr2 As New System.IO.StreamReader(path34, enc34)
        '最後まで読み込み
        Dim myStr003 As String = sr2.ReadToEnd()
        sr2.Close()

        'write ファイル
        'ファイルへの書き込み
        'UFT-8でないと文字化けしてしまう
        Dim path28 As String = Path
        ' Path was set by the menu handler that started the run. Append is False, so the output
        ' file is replaced, not extended.
        Dim enc28 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'PathとEncodingを指定して、StreamWriterオブジェクトを生成
        Dim sw28 As New System.IO.StreamWriter(path28, False, enc28)
        'テキストを保存
        sw28.Write(myStr003)
        '閉じる
        sw28.Close()

        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        ' Every step above appends to this temporary file, so deleting it here lets the next
        ' run start from an empty file. It is kept, and the error shown, when the list could not
        ' be read back or saved.
        System.IO.File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub

    '【amemberList_Button222_Click】プロフィールリンク以外削除*******************************************************
    Private Sub amemberList_Button222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Reads the whole work file, reopens it empty, and writes back only the regex matches, one
        ' per line.
        On Error Resume Next

        'read ファイル
        Dim readPath As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'PathとEncodingを指定して、StreamReaderオブジェクトを生成
        Dim sr As New System.IO.StreamReader(readPath, enc)
        '最後まで読み込み
        Dim myStr002 As String = sr.ReadToEnd()
        '閉じる
        sr.Close()
        'write オープン＆クリア
        'ファイルをオープン＆クリアする
        Dim sw1 As New System.IO.StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt")
        '#マッチする文字列を検索する
        Dim reg As New Regex("<li><a href=""http://profile.ameba.jp/.*/"" target=""_blank"">プロフィール</a></li>", RegexOptions.IgnoreCase)
        ' The pattern is matched line by line, because .* does not cross newlines without
        ' RegexOptions.Singleline. If nothing matches, the work file is left empty, since it was
        ' already truncated when sw1 was opened.
        Dim mc As MatchCollection = reg.Matches(myStr002)
        '#結果をファイルに書き込む
        Dim m75 As Match
        For Each m75 In mc
            ' AutoFlush sends each line to the file as soon as it is written, so nothing waits in
            ' the buffer until Close.
            sw1.AutoFlush = True
            Dim tw As System.IO.TextWriter = System.IO.TextWriter.Synchronized(sw1)
            ' Console output is redirected to the work file through a synchronized wrapper, so the
            ' Console.WriteLine below writes each match there.
            Console.SetOut(tw)

            ' str222 is a form field. After the loop it holds the last match, or its earlier value
            ' if there were no matches.
            str222 = m75.Value
            Console.WriteLine(str222)

        Next m75
        'ファイルを閉じる
        sw1.Close()
    End Sub
    ''' <summary>
    ''' Second pass on the work file. It removes the profile-link prefix from every line, so each
    ''' line starts with the ID.
    ''' </summary>
    Private Sub amemberList_Button333_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next

        'read ファイル
        Dim readPath As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'PathとEncodingを指定して、StreamReaderオブジェクトを生成
        Dim sr As New System.IO.StreamReader(readPath, enc)
        '最後まで読み込み
        Dim myStr As String = sr.ReadToEnd()
        '閉じる
        sr.Close()
        '<li><a href="http://profile.ameba.jp/」を消す***************(
        Dim replaceString2 As String = "<li><a href=""http://profile.ameba.jp/"
        '""に置換する
        Dim Yomikomi_str As String = System.Text.RegularExpressions.Regex.Replace(myStr, replaceString2, "")
        'write オープン＆クリア
        'ファイルをオープン＆クリアする
        '#UFT-8でないと文字化けしてしまう
        Dim sw002 As New System.IO.StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))
        ' Append is False, so the stripped text replaces the file's contents.
        sw002.Write(Yomikomi_str)
        '閉じる
        sw002.Close()
    End Sub

    '【amemberListGive.do】のアメンバーIDを保存*******************************************************
    Private Sub amemberListGive_Button555_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This collector pages through the member list of the blog whose ID is in ambloid2. It
        ' stops on the page that shows the plain-text next marker, or after 1000 pages.
        On Error Resume Next

        'そのページのソースを得る*****************************************************************************************
        Dim x1 As Long = 1
        Dim source_this111 As String
        Do
            ' The form field datadownload is overwritten here with each page URL, so after this
            ' routine it holds the URL of the last page requested.
            datadownload = "http://amember.ameba.jp/amemberListGive.do?oAid=" & ambloid2 & "&pageNo=" & x1

            'read from URL**************************************************************************************************
            'URLにWebBrowserをナビゲートする
            '読みたいURLをdatadownloadとしておく
            Dim readURL As String = datadownload
            Me.WebBrowser4.Navigate(readURL)
            'ページの遷移がすべて終わるまでループにて待機タイムアウト処理
            webcompflag = False
            ' Same wait as the other collectors: DoEvents and a 100 ms sleep until webcompflag is
            ' True.
            Do While webcompflag = False
                'ページが遷移したかチェック
                Application.DoEvents()
                Thread.Sleep(100)
                Throughtime3_Click(Nothing, Nothing)
            Loop
            'ページ遷移が終わったら
            'ページのHTMLデータを取得する
            Dim source1 As String
            Dim byteBuffer(CInt(WebBrowser4.DocumentStream.Length - 1)) As Byte
            WebBrowser4.DocumentStream.Read(byteBuffer, 0, CInt(WebBrowser4.DocumentStream.Length))
            source1 = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(byteBuffer)

            source_this111 = source1

            '最後のページならループを抜ける
            If System.Text.RegularExpressions.Regex.IsMatch(source_this111, "<span class=""right"">次へ</span>", RegexOptions.ECMAScript) = True Then
                ' Setting x1 to 1000 ends the loop after this pass, because the increment below
                ' makes it 1001, which is greater than 1000. If the marker shows on page 3, three
                ' pages are saved.
                x1 = 1000

                'ファイルへの書き込み
                '#UFT-8でないと文字化けしてしまう
                Dim path200 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
                Dim enc200 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
                'PathとEncodingを指定して、StreamWriterオブジェクトを生成
                Dim sw200 As New System.IO.StreamWriter(path200, True, enc200)
                ' The last page is appended the same way as the other pages, so its IDs are kept
                ' too.
                sw200.Write(source1)
                '閉じる
                sw200.Close()
            Else
                'ファイルへの書き込み
                '#UFT-8でないと文字化けしてしまう
                Dim path201 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
                Dim enc201 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
                'PathとEncodingを指定して、StreamWriterオブジェクトを生成
                Dim sw201 As New System.IO.StreamWriter(path201, True, enc201)
                ' Pages before the last one are appended in the same way.
                sw201.Write(source1)
                '閉じる
                sw201.Close()

            End If

            ' Incremented after each page. Without the last-page marker, the loop stops after page
            ' 1000.
            x1 += 1
        Loop Until x1 > 1000

        ' Same three-stage cleanup as amemberList_Button555_Click. The only differences are the
        ' regex, the prefix and the suffix, which match the div-based markup of these pages.
        amemberListGive_Button222_Click(Nothing, Nothing)
        'プロフィール削除
        amemberListGive_Button333_Click(Nothing, Nothing)
        'read ファイル
        Dim readPath As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'PathとEncodingを指定して、StreamReaderオブジェクトを生成
        Dim sr As New System.IO.StreamReader(readPath, enc)
        '最後まで読み込み
        Dim myStr002 As String = sr.ReadToEnd()
        'リンクの残りを削除************************************************************
        Dim replaceString5 As String = "/"" target=""_blank"">"
        '""に置換する
        Dim Yomikomi_str2 As String = System.Text.RegularExpressions.Regex.Replace(myStr002, replaceString5, "")
        '閉じる
        sr.Close()

        'ひとまず初期化MUST
        Dim sw1160 As New System.IO.StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))
        ' The work file is emptied and starts with the same marker line as in the ranking flow.
        sw1160.WriteLine("startpagepeta")
        sw1160.Close()


        'ファイルへの書き込み
        '#UFT-8でないと文字化けしてしまう
        Dim path121 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc121 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'PathとEncodingを指定して、StreamWriterオブジェクトを生成
        Dim sw121 As New System.IO.StreamWriter(path121, True, enc121)
        ' The one-ID-per-line text is appended after the marker.
        sw121.Write(Yomikomi_str2)
        '閉じる
        sw121.Close()

        'lm3vpbz58tよりamebidに登録している人を除外する
        Me.jyogaishori(Nothing, Nothing)

        'read ファイル
        Dim path34 As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        ' The work file is read back after jyogaishori, so the saved list reflects that step.
        Dim enc34 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'PathとEncodingを指定して、StreamReaderオブジェクトを生成
        Dim sr2 As New System.IO.StreamReader(path34, enc34)
        '最後まで読み込み
        Dim myStr003 As String = sr2.ReadToEnd()
        sr2.Close()

        'write ファイル
        'ファイルへの書き込み
        'UFT-8でないと文字化けしてしまう
        Dim path28 As String = Path
        ' The output file at Path is overwritten in UTF-8.
        Dim enc28 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'PathとEncodingを指定して、StreamWriterオブジェクトを生成
        Dim sw28 As New System.IO.StreamWriter(path28, False, enc28)
        'テキストを保存
        sw28.Write(myStr003)
        '閉じる
        sw28.Close()

        If 失敗したら知らせる() Then Exit Sub ''リストを保存できなかったら作業ファイルを残して知らせる
        ' The work file is removed only after a successful save, so the next run's append-mode
        ' writes start from no file.
        System.IO.File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")

    End Sub

    '【amemberListGive_Button222_Click】プロフィールリンク以外削除*******************************************************
    Private Sub amemberListGive_Button222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Filter step for the member-list pages. It keeps only the name-link markup of each entry,
        ' one match per line.
        On Error Resume Next

        'read ファイル
        Dim readPath As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'PathとEncodingを指定して、StreamReaderオブジェクトを生成
        Dim sr As New System.IO.StreamReader(readPath, enc)
        '最後まで読み込み
        Dim myStr002 As String = sr.ReadToEnd()
        '閉じる
        sr.Close()
        'write オープン＆クリア
        'ファイルをオープン＆クリアする
        Dim sw1 As New System.IO.StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt")
        '#マッチする文字列を検索する
        Dim reg As New Regex("<div class=""name""><a href=""http://profile.ameba.jp/.*/"" target=""_blank"">", RegexOptions.IgnoreCase)
        ' If nothing matches, the work file stays empty after this method, and the later steps
        ' work on an empty text.
        Dim mc As MatchCollection = reg.Matches(myStr002)
        '#結果をファイルに書き込む
        Dim m75 As Match
        For Each m75 In mc
            sw1.AutoFlush = True
            Dim tw As System.IO.TextWriter = System.IO.TextWriter.Synchronized(sw1)
            ' Console output goes to the work file, so Console.WriteLine writes each match as one
            ' line.
            Console.SetOut(tw)

            ' The form field str222 is overwritten on every match. It holds the last one when the
            ' loop ends.
            str222 = m75.Value
            Console.WriteLine(str222)

        Next m75
        'ファイルを閉じる
        sw1.Close()
    End Sub
    ''' <summary>
    ''' Removes the name-div prefix so each line starts with the ID. It runs after
    ''' amemberListGive_Button222_Click and before the caller removes the suffix.
    ''' </summary>
    Private Sub amemberListGive_Button333_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next

        'read ファイル
        Dim readPath As String = "C:\v15fy475ny\lm3vpbz58t.txt"
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        'PathとEncodingを指定して、StreamReaderオブジェクトを生成
        Dim sr As New System.IO.StreamReader(readPath, enc)
        '最後まで読み込み
        Dim myStr As String = sr.ReadToEnd()
        '閉じる
        sr.Close()
        '<div class="name"><a href="http://profile.ameba.jp/」を消す***************(
        Dim replaceString2 As String = "<div class=""name""><a href=""http://profile.ameba.jp/"
        '""に置換する
        Dim Yomikomi_str As String = System.Text.RegularExpressions.Regex.Replace(myStr, replaceString2, "")
        'write オープン＆クリア
        'ファイルをオープン＆クリアする
        '#UFT-8でないと文字化けしてしまう
        Dim sw002 As New System.IO.StreamWriter("C:\v15fy475ny\lm3vpbz58t.txt", False, System.Text.Encoding.GetEncoding(65001))
        ' Overwrites the work file with the stripped text, using the same UTF-8 encoding as the
        ' other passes.
        sw002.Write(Yomikomi_str)
        '閉じる
        sw002.Close()
    End Sub

End Class
