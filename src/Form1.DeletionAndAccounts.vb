Imports System.Text.RegularExpressions 'バリデーションは最初のインポートして下さい。
Imports System.UriBuilder
Imports System.Uri
Imports System.Diagnostics.Process
Imports System.Threading


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "変数設定"
    ''変数名の設定
    ''全削除関連
    ''個別削除関連
    Public Line個別削除ＩＤ As String
    ''' <summary>
    ''' These fields hold the lines read in the current pass of 個別削除スタート; each pass reads line N of
    ''' the ID, page, encrypted-target and kind files, so together they describe one entry.
    ''' </summary>
    Public Line個別削除ページ As String
    Public Line個別削除暗号 As String
    Public Line個別削除種類 As String
    ''個別ＩＤ
    Public Line個別ＩＤ一行読 As String

    ''全般関連
#End Region

#Region "設定 MyDocumentfilePath"
#End Region

#Region "設定 Counter"
#End Region

#Region "設定 webcompflag"
#End Region


#Region "全体削除スタート"
    ''' <summary>
    ''' データリスト　→　 WebBrowser4でURLを作成し、移動してからGETリクエストを送る。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>結果の保存先は、Document(Sorce)である可能性がある。</remarks>
    Private Sub 全ブログ削除スタート(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ''関数実行時にエラーが出ても処理を続行する
        On Error Resume Next

        ' Three readers walk three parallel files in step, so line N of each file must belong to
        ' the same entry; a file with an extra or missing line shifts every later request.
        Dim objStreamReader_id As System.IO.StreamReader
        Dim objStreamReader_peta As System.IO.StreamReader
        Dim objStreamReader_ango As System.IO.StreamReader
        Dim strSample1 As String
        Dim strSample2 As String
        Dim strSample3 As String


        ' Each file is opened read-only with FileShare.ReadWrite and decoded as UTF-8 (code page
        ' 65001), so another writer holding the file open does not block the open.
        strSample1 = "C:\v15fy475ny\全削除ＩＤ.txt"
        Dim objStreamdata_all_id As New System.IO.FileStream(strSample1, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
        Dim Encoding_Text1 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        objStreamReader_id = New System.IO.StreamReader(objStreamdata_all_id, Encoding_Text1)

        '全削除ページ
        strSample2 = "C:\v15fy475ny\全削除ページ.txt"
        Dim objStreamdata_all_peta As New System.IO.FileStream(strSample2, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
        Dim Encoding_Text2 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        objStreamReader_peta = New System.IO.StreamReader(objStreamdata_all_peta, Encoding_Text2)

        '全削除暗号
        strSample3 = "C:\v15fy475ny\全削除暗号.txt"
        Dim objStreamdata_all_ango As New System.IO.FileStream(strSample3, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
        Dim Encoding_Text3 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        objStreamReader_ango = New System.IO.StreamReader(objStreamdata_all_ango, Encoding_Text3)
        ' When 失敗したら知らせる returns True the method leaves here, before any delete request is sent.
        If 失敗したら知らせる() Then Exit Sub ''入力ファイルを開けなかったら削除せずに知らせる


        ' One pass reads one line from each file; the loop ends when any file runs out or the stop
        ' flag is set.
        Do
            Line全削除ＩＤ = objStreamReader_id.ReadLine() '全削除ＩＤの読み込み
            Line全削除ページ = objStreamReader_peta.ReadLine() '全削除ページの読み込み 
            Line全削除暗号 = objStreamReader_ango.ReadLine() '全削除暗号の読み込み
            ' In Visual Basic, comparing a String to Nothing treats Nothing as an empty string, so
            ' an empty line ends the loop just as the end of the file does.
            If Line全削除ＩＤ = Nothing Then  '' 全削除ＩＤの最終行まで来たら終了する
                ' Label3 and Label5 text is converted to Integer and the sum is written back, e.g.
                ' "4" and "10" give "14"; under On Error Resume Next a failed conversion skips its
                ' line, leaving that variable at 0.
                Dim number_sum As Integer = Label3.Text
                Dim number_sum2 As Integer = Label5.Text
                Label5.Text = number_sum + number_sum2

                ' Counter and the progress bar (0 to 150) are reset so the next run starts from
                ' zero.
                Counter = 0 ''初期化
                ProgressBar1.Minimum = 0 'プログレスバーの最小値
                ProgressBar1.Maximum = 150
                ProgressBar1.Value = 0
                Exit Do
            End If

            ' This is the same end-of-data handling as the ID check, repeated for the page file.
            If Line全削除ページ = Nothing Then  ''全削除ページの最終行まで来たら終了する

                Dim number_sum As Integer = Label3.Text
                Dim number_sum2 As Integer = Label5.Text
                Label5.Text = number_sum + number_sum2

                Counter = 0 ''初期化
                ProgressBar1.Minimum = 0 'プログレスバーの最小値
                ProgressBar1.Maximum = 150
                ProgressBar1.Value = 0
                Exit Do
            End If
            ' This is the same end-of-data handling again, for the encrypted-target file.
            If Line全削除暗号 = Nothing Then  ''全削除暗号の最終行まで来たら終了する

                Dim number_sum As Integer = Label3.Text
                Dim number_sum2 As Integer = Label5.Text
                Label5.Text = number_sum + number_sum2

                Counter = 0 ''初期化
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = 150
                ProgressBar1.Value = 0
                Exit Do
            End If


            ' The stop flag is checked after the lines for this pass have been read, so the entry
            ' just read gets no request.
            If ToolStripButton18teisi = "停止" Then

                Dim number_sum As Integer = Label3.Text
                Dim number_sum2 As Integer = Label5.Text
                Label5.Text = number_sum + number_sum2

                Counter = 0 ''初期化
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = 150
                ProgressBar1.Value = 0
                Exit Do

            End If


            ' The request is sent only while the flag is empty; any value other than "" or "停止"
            ' lets the loop keep reading lines without sending requests.
            If ToolStripButton18teisi = "" Then ''停止ボタンを押していない場合

                ' The service value here is the single 全削除種類 value for every entry, while page and
                ' encrypted target come from the files; login_get is added as the key parameter.
                petaURL = ("http://peta.ameba.jp/p/deletePeta.do?encPetaTargetId=" & Line全削除暗号 & "&pageNo=" & Line全削除ページ & "&service=" & 全削除種類 & "&key=" & login_get)
                WebBrowser4.Navigate(petaURL)
                ' The flag is cleared after Navigate is called, and the wait ends only when
                ' webcompflag is set True elsewhere. DoEvents keeps pumping UI messages so browser
                ' events can fire on this same thread.
                webcompflag = False ''初期化
                Do Until webcompflag ''削除の読み込みが終わるまで待つ
                    Application.DoEvents()
                    Thread.Sleep(100) ''0.1秒待つ
                Loop

                ' The ID is listed once the page has loaded; the response content is not examined.
                ListBox1.Items.Add(Line全削除ＩＤ) '' OKリストに追加する        
                ' The counter handlers are called directly with Nothing for sender and e.
                Label3_Click(Nothing, Nothing) 'データの数を－１していく・実行
                Label4_Click(Nothing, Nothing) 'データの数を+１していく・実行
                Label2_Click(Nothing, Nothing) ''OKボタンの数を＋１していく・実行
            End If


        Loop

        ' The browser is sent to a completion page without waiting for it to load.
        Dim uri4 As New System.Uri("http://software.example/petacleaner_kesitarou_home/kanryo")
        WebBrowser4.Navigate(uri4)


        ' The readers are closed before the deletes below, because the files cannot be deleted
        ' while these streams hold them open.
        objStreamReader_id.Close()
        objStreamReader_peta.Close()
        objStreamReader_ango.Close()

#Region "ファイル削除"
        '◆ファイル削除コード

        '========================================================
        Call System.IO.File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")
        ' All working files, including the three input lists, are removed, so a later run needs
        ' them produced again; File.Delete does not throw when a file is already missing.
        Call System.IO.File.Delete("C:\v15fy475ny\グルっぽ抽出.txt")
        Call System.IO.File.Delete("C:\v15fy475ny\全削除ＩＤ.txt")
        Call System.IO.File.Delete("C:\v15fy475ny\全削除ページ.txt")
        Call System.IO.File.Delete("C:\v15fy475ny\全削除暗号.txt")
        Call System.IO.File.Delete("C:\v15fy475ny\全削除ＩＤ暗号ページ.txt")
#End Region



        ' Me.Close does not end this method, so the message box below still appears after the form
        ' is told to close.
        If Close_shori = 1 Then ''全て終わったら閉じる設定だったら
            Label22_Click(Nothing, Nothing) ''設定の読み込み
            Me.Close() ''チェックを外したか外してないかをでタイマー動作と終了を設定する
        End If

        ' The message is shown both when the loop ends at the end of the data and when it ends on
        ' the stop flag.
        MessageBox.Show("ペタ削除が完了いたしました。", "状況", MessageBoxButtons.OK, MessageBoxIcon.Question)

    End Sub


#End Region

    ''' <summary>
    ''' This handler passes Nothing for sender and e to the shared handler, so that handler must not
    ''' depend on them.
    ''' </summary>
    Private Sub RadioButton2プロフィール_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ''ラベルテキスト取得処理を呼び出す
        RadioButton1ブログ_CheckedChanged(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' This handler likewise passes Nothing for sender and e to the same shared handler.
    ''' </summary>
    Private Sub RadioButton3なう_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ''ラベルテキスト取得処理を呼び出す
        RadioButton1ブログ_CheckedChanged(Nothing, Nothing)

    End Sub

#Region "RadioButton5個人ＩＤ_CheckedChanged"
    ''' <summary>
    ''' 削除ＩＤリストに載っているＩＤのペタを抽出して削除する。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub RadioButton5個人ＩＤ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ''関数実行中にエラーが出ても処理を続行する
        On Error Resume Next
        On Error Resume Next

        ' These three calls run before the page loop; petakaisu, the loop's upper page bound, is
        ' read after them.
        shokisetei_Click(Nothing, Nothing) '' 初期設定処理

        pageyomikomi_Click(Nothing, Nothing) '設定の読み込み、実行・この処理でラベル読み込み完了

        Label22_Click(Nothing, Nothing) ''設定の読み込み

        ' i is the page number placed in the URL.
        Dim i As Long
        Dim kaishiPage As Long ''抽出を始めるページ

        kaishiPage = 1
        ' Pages 1 to petakaisu are fetched. If petakaisu is below 1 the loop does not run, and
        ' lm3vpbz58t.txt may not exist when it is read below.
        For i = kaishiPage To petakaisu Step 1  '抽出する　上からのページ数設定した数を参照
            ' The datadownload field is overwritten on every pass with the same base URL.
            datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="
            Dim 本質データ As String = (datadownload & i)
            WebBrowser4.Navigate(本質データ)

            '完了したかどうか
            webcompflag = False ''初期化
            ' This wait also calls Throughtime3_Click every 100 ms until the page reports
            ' completion.
            Do Until webcompflag
                Application.DoEvents() ''webcompflagがTrueになるまで待つ
                Thread.Sleep(100) ''0.1秒待つ
                Throughtime3_Click(Nothing, Nothing)
            Loop


            ' The whole DocumentStream is copied into a byte array of its exact length. It is then
            ' decoded with the encoding the loaded document declares, not a fixed one.
            Dim bytes(CInt(WebBrowser4.DocumentStream.Length - 1)) As Byte
            WebBrowser4.DocumentStream.Read(bytes, 0, CInt(WebBrowser4.DocumentStream.Length))
            Dim strResource As String = System.Text.Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(bytes)
            ' A literal "次へ" next-page link means more pages follow; the match is tested only to
            ' decide whether to stop early.
            If System.Text.RegularExpressions.Regex.IsMatch(strResource, "class=""next"">次へ</a></li>", System.Text.RegularExpressions.RegexOptions.ECMAScript) Then
                Dim strpas1 As String
                Dim Encoding_Text1 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001) ''UTF8
                strpas1 = "C:\v15fy475ny\lm3vpbz58t.txt" ''入力データ取得元ファイル出力先ファイル
                ' The True argument means append, so the HTML of every fetched page builds up in
                ' one file until it is deleted at the end of this method.
                Dim objstremwriter As New System.IO.StreamWriter(strpas1, True, Encoding_Text1)
                objstremwriter.Write(strResource)
                objstremwriter.Close()
            Else
                ' Setting i to petakaisu makes Next step past the bound, so this page is the last
                ' one. For example, with petakaisu 10 and no next link on page 3, i becomes 10,
                ' Next makes it 11, and the loop exits after page 3 is saved.
                i = petakaisu



                Dim strpas1 As String
                Dim Encoding_Text1 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001) ''UTF8
                strpas1 = "C:\v15fy475ny\lm3vpbz58t.txt" ''入力データ取得元ファイル出力先ファイル
                Dim objstremwriter As New System.IO.StreamWriter(strpas1, True, Encoding_Text1)
                objstremwriter.Write(strResource)
                objstremwriter.Close()

            End If ''完全に次ページが無い場合の条件分岐


        Next i



#Region "個別ＩＤ取得 ID、个別ペタ、個別暗号、種類読み込み・変換処理"
        '◆個別ＩＤ取得 ID、个別ペタ、個別暗号、種類読み込み・変換処理
        Dim objStreamReader_id As System.IO.StreamReader

        Dim ds_a_ID As String
        Dim ds_a_pege As String
        Dim ds_a_angou As String
        Dim kari As String
        Dim str234 As String
        Dim str223 As String
        Dim str3222 As String


        ' The combined HTML of all fetched pages is loaded into one string for the per-ID matching
        ' below.
        Dim yoko_red As New System.IO.StreamReader("C:\v15fy475ny\lm3vpbz58t.txt", System.Text.Encoding.GetEncoding(65001))

        Dim yoko_textA As String = yoko_red.ReadToEnd()
        yoko_red.Close()

        Dim strFileName As String
        ' deleteid.txt under MyDocumentfilePath supplies one account ID per line.
        strFileName = (MyDocumentfilePath & "\deleteAmeID\seting\data\deleteid.txt")

        Dim objStremdeleteid As New System.IO.FileStream(strFileName, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
        Dim Encoding_Text5 As System.Text.Encoding = System.Text.Encoding.GetEncoding((65001))
        objStreamReader_id = New System.IO.StreamReader(objStremdeleteid, Encoding_Text5)
        '====================================
        Dim sw12 As New System.IO.StreamWriter("C:\v15fy475ny\個別ＩＤ削除ページ３種.txt")
        '====================================
        Do
            ' One ID is read per pass.
            Line個別ＩＤ一行読 = objStreamReader_id.ReadLine()
            ' This blocks on a message box for every ID, and once more with an empty box when the
            ' list runs out.
            MsgBox(Line個別ＩＤ一行読)

            ' The ID is placed into the pattern as raw text. The pattern expects bare \n line
            ' breaks between the HTML lines, and each match covers one entry from its pigg link to
            ' the third removeBox argument.
            Dim exp_kari As New Regex(("<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=" & Line個別ＩＤ一行読 & """ target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '.*', .*, '.*',"), RegexOptions.IgnoreCase)
            ' Every entry for this ID across all saved pages is matched.
            Dim exp_kari_match As MatchCollection = exp_kari.Matches(yoko_textA)
            For Each creature As Match In exp_kari_match
                'MessageBox.Show（）の場合数量に関係なく１回　
                sw12.AutoFlush = True
                Dim writer As System.IO.TextWriter = System.IO.TextWriter.Synchronized(sw12)
                Console.SetOut(writer)


                ' Each match's full text becomes one record in 個別ＩＤ削除ページ３種.txt.
                str222 = creature.Value

                ' Each record is written as a single Console.WriteLine, so every record ends with
                ' its own line break.
                Console.WriteLine(str222)
            Next
            ' The end check comes after the match, so the final pass matches with an empty ID; an
            ' empty line in deleteid.txt also ends the list early.
            If Line個別ＩＤ一行読 = Nothing Then


                Exit Do

            End If
        Loop

        ' sw12 must be closed before the file is reopened for reading below.
        sw12.Close()  'ファイルを閉じる
        objStreamReader_id.Close()


        ' kari holds all matched records. The four extractions below each cut a different part out
        ' of the same records, so their output files stay aligned line by line.
        Dim ya_red As New System.IO.StreamReader("C:\v15fy475ny\個別ＩＤ削除ページ３種.txt", System.Text.Encoding.GetEncoding(65001))
        kari = ya_red.ReadToEnd()
        ya_red.Close()

#Region "全削除種類"
        '全削除種類

        str3222 = Regex.Replace(kari, ("<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=.*"" target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '.*', .*, '"), "")


        '種類抽出 ファイル保存土
        Dim strFileName4 As String = "C:\v15fy475ny\個別削除種類.txt"
        ' The pattern above removes each record up to the opening quote of the kind argument in
        ' removeBox, leaving e.g. "blog',". The file is written and read back, which leaves the
        ' string unchanged.
        Dim Encoding_Text4 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim objStreamWriter4 As New System.IO.StreamWriter(strFileName4, False, Encoding_Text4)
        '----------------------------------
        objStreamWriter4.Write(str3222)
        objStreamWriter4.Close()
        '----------------------------------
        Dim file_red12 As New System.IO.StreamReader("C:\v15fy475ny\個別削除種類.txt", System.Text.Encoding.GetEncoding(65001))

        str223 = file_red12.ReadToEnd()
        file_red12.Close()

        '種類抽出・ファイル保存先
        Dim str22 As String

        ' Removing "'," turns "blog'," into "blog", leaving one kind per line.
        str22 = Regex.Replace(str223, ("',"), "")

        Dim strFileName12 As String = "C:\v15fy475ny\個別削除種類.txt"
        Dim Encoding_Text12 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim objStreamWriter12 As New System.IO.StreamWriter(strFileName12, False, Encoding_Text12)
        '----------------------------------
        objStreamWriter12.Write(str22)
        objStreamWriter12.Close()



#End Region


#Region "削除暗号"
        '削除暗号
        ds_a_angou = Regex.Replace(kari, ("<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=.*"" target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '"), "")

        '保存先1
        Dim strFileName2 As String = "C:\v15fy475ny\個別削除暗号.txt"
        ' The pattern above removes everything through "removeBox(this, '", leaving e.g. "abc', 3,
        ' 'blog',".
        Dim Encoding_Text2 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim objStreamWriter2 As New System.IO.StreamWriter(strFileName2, False, Encoding_Text2)
        '----------------------------------
        objStreamWriter2.Write(ds_a_angou)
        objStreamWriter2.Close()
        '------------------------------------
        '種類抽出・ファイル保存先
        Dim file_red6 As New System.IO.StreamReader("C:\v15fy475ny\個別削除暗号.txt", System.Text.Encoding.GetEncoding(65001))

        str234 = file_red6.ReadToEnd()
        file_red6.Close()

        Dim aaf As String

        ' Removing "', 3, 'blog'," turns "abc', 3, 'blog'," into "abc", the encrypted target
        ' alone.
        aaf = Regex.Replace(str234, ("', .*, '.*',"), "")

        Dim strFileName6 As String = "C:\v15fy475ny\個別削除暗号.txt"
        Dim Encoding_Text6 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim objStreamWriter6 As New System.IO.StreamWriter(strFileName6, False, Encoding_Text6)
        '----------------------------------
        objStreamWriter6.Write(aaf)
        objStreamWriter6.Close()


#End Region


#Region "削除ページ数"
        '削除ページ数

        ds_a_pege = Regex.Replace(kari, ("<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=.*"" target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '.*', "), "")

        ' The pattern above removes through the first quoted argument and its ", ", leaving e.g.
        ' "3, 'blog',".
        Dim strFileName8 As String = "C:\v15fy475ny\個別削除ページ.txt"
        Dim Encoding_Text8 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim objStreamWriter8 As New System.IO.StreamWriter(strFileName8, False, Encoding_Text8)
        '----------------------------------
        objStreamWriter8.Write(ds_a_pege)
        objStreamWriter8.Close()
        '----------------------------------
        Dim file7 As New System.IO.StreamReader("C:\v15fy475ny\個別削除ページ.txt", System.Text.Encoding.GetEncoding(65001))

        str223 = file7.ReadToEnd()
        file7.Close()

        Dim pageKekka As String

        ' Removing ", 'blog'," leaves "3", the page number.
        pageKekka = Regex.Replace(str223, (", '.*',"), "")


        Dim strFileName7 As String = "C:\v15fy475ny\個別削除ページ.txt"
        Dim Encoding_Text7 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim objStreamWriter7 As New System.IO.StreamWriter(strFileName7, False, Encoding_Text7)
        objStreamWriter7.Write(pageKekka)
        objStreamWriter7.Close()

#End Region

#Region "個別ＩＤ"
        '個別ＩＤ -------------------------------

        ds_a_ID = Regex.Replace(kari, "<li class=""last""><a href=""http://pigg.ameba.jp/\?targetAmebaId=", "")

        ' Only the link prefix has been removed so far, so each record still starts with the ID
        ' followed by the rest of its HTML.
        Dim strFileName3 As String = "C:\v15fy475ny\個別削除ＩＤ.txt"
        Dim Encoding_Text3 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim objStreamWriter3 As New System.IO.StreamWriter(strFileName3, False, Encoding_Text3)
        '----------------------------------
        objStreamWriter3.Write(ds_a_ID)
        objStreamWriter3.Close()
        '----------------------------------


        Dim file_red As New System.IO.StreamReader("C:\v15fy475ny\個別削除ＩＤ.txt", System.Text.Encoding.GetEncoding(65001))
        Dim file_red2 As String = file_red.ReadToEnd()
        file_red.Close()

        ' Removing everything from the quote after the ID to the end of the removeBox arguments
        ' leaves the bare ID on each line.
        Dim 個別削除ＩＤ秩序 As String
        個別削除ＩＤ秩序 = Regex.Replace(file_red2, ("" & """ target=""_blank"">ピグの部屋</a></li>\n</ul>\n<p class=""dateTxt"">.*時.*分\n</p>\n<p class=""deleteIcon"">\n<a href=""#"" onclick=""removeBox\(this, '.*', .*, '.*',"), "")

        Dim strFileName5 As String = "C:\v15fy475ny\個別削除ＩＤ.txt"
        Dim Encoding_Text As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim objStreamWriter_love As New System.IO.StreamWriter(strFileName5, False, Encoding_Text)
        '----------------------------------
        objStreamWriter_love.Write(個別削除ＩＤ秩序)
        objStreamWriter_love.Close()

#End Region
#End Region

        ' The per-ID deletion starts only when 失敗したら知らせる returns False.
        If Not 失敗したら知らせる() Then 個別削除スタート(Nothing, Nothing) ''読み込みや抽出に失敗したら削除せずに知らせる

        ' The combined page HTML is removed so the append at the start of the next run begins with
        ' an empty file.
        Call System.IO.File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")


    End Sub
#End Region

#Region "個人や著名人等の個別削除スタート"
    Private Sub ToolStripButton6_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ''関数実行時にエラーが出ても処理を続行する

        On Error Resume Next


        ' The default instance of jyogaishori1 is shown without blocking this form.
        My.Forms.jyogaishori1.Show()
    End Sub

    ''' <summary>
    ''' データリスト　→　 WebBrowser4でURLを作成し、移動してからGETリクエストを送る。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>結果の保存先は、Document(Sorce)である可能性がある。</remarks>
    Private Sub 個別削除スタート(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ''関数実行時にエラーが出ても処理を続行する
        On Error Resume Next

        ' Four readers walk the four files written by RadioButton5個人ＩＤ_CheckedChanged; since all
        ' come from the same records, line N of each file describes the same entry.
        Dim objStreamReader_id As System.IO.StreamReader
        Dim objStreamReader_peta As System.IO.StreamReader
        Dim objStreamReader_ango As System.IO.StreamReader
        Dim strSample1 As String
        Dim strSample2 As String
        Dim strSample3 As String
        Dim strSample4 As String

        strSample1 = "C:\v15fy475ny\個別削除ＩＤ.txt"
        Dim objStreamTxt_id As New System.IO.FileStream(strSample1, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
        Dim Encoding_Text1 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        objStreamReader_id = New System.IO.StreamReader(objStreamTxt_id, Encoding_Text1)


        ''個別ページ削除
        strSample2 = "C:\v15fy475ny\個別削除ページ.txt"
        Dim objStreamTxt_peta As New System.IO.FileStream(strSample2, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
        Dim Encoding_Text2 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        objStreamReader_peta = New System.IO.StreamReader(objStreamTxt_peta, Encoding_Text2)

        ''個別削除用暗号
        strSample3 = "C:\v15fy475ny\個別削除暗号.txt"
        Dim objStreamTxt_ango As New System.IO.FileStream(strSample3, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
        Dim Encoding_Text3 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        objStreamReader_ango = New System.IO.StreamReader(objStreamTxt_ango, Encoding_Text3)

        ''個別削除種類
        strSample4 = "C:\v15fy475ny\個別削除種類.txt"
        Dim objStreamTxt_syurui As New System.IO.FileStream(strSample4, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.ReadWrite)
        Dim Encoding_Text4 As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
        Dim objStreamReader_syurui As System.IO.StreamReader = New System.IO.StreamReader(objStreamTxt_syurui, Encoding_Text4)



        '+++++++++++++++++++++++++++++++++++++++
        '+ For文使用不可の為、do loopにて構成
        '+++++++++++++++++++++++++++++++++++++++

        Do

            ' The kind is read first, but all four lines are read in every pass before any check,
            ' so the files advance together.
            Line個別削除種類 = objStreamReader_syurui.ReadLine() ''個別削除種類の読み込み
            Line個別削除ＩＤ = objStreamReader_id.ReadLine() ''個別ＩＤの読み込み
            Line個別削除ページ = objStreamReader_peta.ReadLine() ''個別ページの読み込み
            Line個別削除暗号 = objStreamReader_ango.ReadLine() '個別削除暗号の読み込み

            ' Any of the four files running out ends the loop; an empty line counts as the end
            ' because of how Visual Basic compares a String to Nothing.
            If Line個別削除ＩＤ = Nothing Then  '' 個別削除ＩＤの最終行まで来たら終了する

                Dim number_sum As Integer = Label3.Text
                Dim number_sum2 As Integer = Label5.Text
                Label5.Text = number_sum + number_sum2


                Counter = 0 ''初期化
                ProgressBar1.Minimum = 0 '1番目から ＊重要：　Loop処理からの呼び出しのためプログレスバーの数字が反映されない。
                ProgressBar1.Maximum = 150 '最大で 
                ProgressBar1.Value = 0
                Exit Do
            End If

            ' This is the same end handling, repeated for the page file.
            If Line個別削除ページ = Nothing Then  ''個別削除ページ

                Dim number_sum As Integer = Label3.Text
                Dim number_sum2 As Integer = Label5.Text
                Label5.Text = number_sum + number_sum2

                Counter = 0 ''初期化
                ProgressBar1.Minimum = 0 '1番目から ＊重要：　Loop処理からの呼び出しのためプログレスバーの数字が反映されない。
                ProgressBar1.Maximum = 150 '最大で
                ProgressBar1.Value = 0

                Exit Do
            End If
            ' This is the same end handling, repeated for the encrypted-target file.
            If Line個別削除暗号 = Nothing Then  ''個別暗号

                Dim number_sum As Integer = Label3.Text
                Dim number_sum2 As Integer = Label5.Text
                Label5.Text = number_sum + number_sum2

                Counter = 0 ''初期化
                ProgressBar1.Minimum = 0 '1番目から ＊重要：　Loop処理からの呼び出しのためプログレスバーの数字が反映されない。
                ProgressBar1.Maximum = 150 '最大で
                ProgressBar1.Value = 0
                Exit Do
            End If

            ' This is the same end handling, repeated for the kind file.
            If Line個別削除種類 = Nothing Then  ''個別削除種類

                Dim number_sum As Integer = Label3.Text
                Dim number_sum2 As Integer = Label5.Text
                Label5.Text = number_sum + number_sum2

                Counter = 0 ''初期化
                ProgressBar1.Minimum = 0 '  ＊重要：　Loop処理からの呼び出しのためプログレスバーの数字が反映されない。
                ProgressBar1.Maximum = 150 '最大で
                ProgressBar1.Value = 0
                Exit Do
            End If

            ' As in the whole-list deletion, the entry read in this pass is dropped when the stop
            ' flag is set.
            If ToolStripButton18teisi = "停止" Then '' 停止ボタンが押されていたら

                Dim number_sum As Integer = Label3.Text
                Dim number_sum2 As Integer = Label5.Text
                Label5.Text = number_sum + number_sum2

                Counter = 0 ''初期化
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = 150
                ProgressBar1.Value = 0
                Exit Do

            End If


            ' Only an empty stop flag sends a request; any other value keeps the loop reading
            ' lines without sending.
            If ToolStripButton18teisi = "" Then ''停止ボタンを押していない場合

                ' Unlike the whole-list deletion, the service value comes from each entry's own
                ' kind line.
                petaURL = ("http://peta.ameba.jp/p/deletePeta.do?encPetaTargetId=" & Line個別削除暗号 & "&pageNo=" & Line個別削除ページ & "&service=" & Line個別削除種類 & "&key=" & login_get)

                WebBrowser4.Navigate(petaURL)
                ' The wait ends only when webcompflag is set True elsewhere; DoEvents keeps
                ' browser events flowing on the UI thread.
                webcompflag = False ''初期化
                Do Until webcompflag ''削除の読み込みが終わるまで待つ
                    Application.DoEvents()
                    Thread.Sleep(100) ''0.1秒待つ
                Loop

                ' The ID is listed once the load finishes, whatever the response says.
                ListBox1.Items.Add(Line個別削除ＩＤ) ''ListBox1にてOKとなったリストを表示する。
                Label3_Click(Nothing, Nothing) 'データの数を－１していく・実行
                Label4_Click(Nothing, Nothing) 'データの数を+１していく・実行
                Label2_Click(Nothing, Nothing) ''OKボタンの数を＋１していく・実行
            End If

        Loop

        ' The completion page is opened without waiting for it to load.
        Dim uri5 As New System.Uri("http://software.example/petacleaner_kesitarou_home/kanryo")
        WebBrowser4.Navigate(uri5)


        ' All four readers must be closed before the files they hold can be deleted below.
        objStreamReader_id.Close()
        objStreamReader_peta.Close()
        objStreamReader_ango.Close()
        objStreamReader_syurui.Close()

        '◆ファイル削除コード
        Call System.IO.File.Delete("C:\v15fy475ny\lm3vpbz58t.txt")
        ' Every intermediate file from the extraction is removed; deleteid.txt in the documents
        ' folder is kept.
        Call System.IO.File.Delete("C:\v15fy475ny\グルっぽ抽出.txt")
        Call System.IO.File.Delete("C:\v15fy475ny\個別削除種類.txt")
        Call System.IO.File.Delete("C:\v15fy475ny\個別削除ＩＤ.txt")
        Call System.IO.File.Delete("C:\v15fy475ny\個別削除ページ.txt")
        Call System.IO.File.Delete("C:\v15fy475ny\個別削除暗号.txt")
        Call System.IO.File.Delete("C:\v15fy475ny\個別ＩＤ削除ページ３種.txt")
        '========================================================

        If Close_shori = 1 Then ''全て終わったら閉じる設定だったら
            ' The settings are read again before the form closes; the message box below still runs
            ' afterwards.
            Label22_Click(Nothing, Nothing) ''設定の読み込み
            Me.Close() ''チェックを外したか外してないかをでタイマー動作と終了を設定する

        End If
        MessageBox.Show("ペタ削除が完了いたしました。", "状況", MessageBoxButtons.OK, MessageBoxIcon.Question)

    End Sub


#End Region


    ''' <summary>
    ''' This handler is wired to the radio button but does nothing.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2グルッぽ.CheckedChanged

    End Sub

    ''' <summary>
    ''' This handler is also wired to the radio button but does nothing.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1ブログ記事.CheckedChanged

    End Sub

    Private Sub 評価版制限表示(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The dialog is shown modally and disposed as soon as it closes.
        Dim eventadlalog As New Dialog3評価版()

        eventadlalog.ShowDialog(Me)
        eventadlalog.Dispose()

    End Sub

#Region "ToolStripButton13_Click_1 操作　→　設定画面に移動"
    ''' <summary>
    ''' 設定画面へ移動
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ToolStripButton13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        ' Index 1 selects the second tab page.
        TabControl1.SelectedIndex = 1
    End Sub
#End Region

#Region " Form3_Load　パスワード文字ごとマスク処理  "
    ''' <summary>
    ''' Despite its name, this handles this form's Load event and masks the five password boxes.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ''関数実行中にエラーが出ても処理を続行する
        On Error Resume Next


        TextBox2.PasswordChar = "*"  ''パスワードマスク処理
        TextBox4.PasswordChar = "*"  ''パスワードマスク処理
        TextBox6.PasswordChar = "*"  ''パスワードマスク処理
        TextBox8.PasswordChar = "*"  ''パスワードマスク処理
        TextBox10.PasswordChar = "*"  ''パスワードマスク処理

    End Sub
#End Region

#Region "Button3_Click_1　Amebaログイン"
    ''' <summary>
    ''' 選択されたアカウントでAmebaにログインする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ''関数実行時にエラーが出ても処理を続行する
        On Error Resume Next

        '#================================
        '# URL - ログインページURLをセットする
        '#================================
        Dim url As String
        '----------------------------------------------------------------------------

        url = "https://www.ameba.jp/login.do"

        ' The login page is opened in the same WebBrowser4 that sends the later delete requests,
        ' so the session it creates is shared with them.
        WebBrowser4.Navigate(url)
        '==============================================
        '# ログイン画面に飛ぶ
        '==============================================
        '完了したかどうか
        webcompflag = False ''初期化
        ' Each outer pass sleeps 100 ms and then 21 more times 100 ms, so the flag is checked only
        ' about every 2.2 seconds, and the wait lasts at least that long.
        Do Until webcompflag
            Application.DoEvents() ''webcompflagがTrueになるまで待つ
            Thread.Sleep(100) ''0.1秒待つ
            Dim i As Integer
            For i = 0 To 20 Step 1 ''0.1秒×21＝約2秒
                Application.DoEvents() ''webcompflagがTrueになるまで待つ
                Thread.Sleep(100) ''0.1秒待つ
            Next
        Loop

        '' htmlエラー内蔵のため、エラー・警告がでる機能は必ず中止する設定　VisualStudioのツール→オプション→デバッグ→スクリプトのエラーの表示のチェックを外す事

        If RadioButton11.Checked Then
            ' The page's fields are found by the element IDs amebaId, password and login_button.
            ' Only the checked radio button's account is used, and with none checked nothing is
            ' filled, yet the wait and the next step still run.
            WebBrowser4.Document.GetElementById("amebaId").SetAttribute("value", TextBox1.Text)
            WebBrowser4.Document.GetElementById("password").SetAttribute("value", TextBox2.Text)
            WebBrowser4.Document.GetElementById("login_button").InvokeMember("click")
        ElseIf RadioButton22.Checked Then
            WebBrowser4.Document.GetElementById("amebaId").SetAttribute("value", TextBox3.Text)
            WebBrowser4.Document.GetElementById("password").SetAttribute("value", TextBox4.Text)
            WebBrowser4.Document.GetElementById("login_button").InvokeMember("click")
        ElseIf RadioButton33.Checked Then
            WebBrowser4.Document.GetElementById("amebaId").SetAttribute("value", TextBox5.Text)
            WebBrowser4.Document.GetElementById("password").SetAttribute("value", TextBox6.Text)
            WebBrowser4.Document.GetElementById("login_button").InvokeMember("click")
        ElseIf RadioButton44.Checked Then
            WebBrowser4.Document.GetElementById("amebaId").SetAttribute("value", TextBox7.Text)
            WebBrowser4.Document.GetElementById("password").SetAttribute("value", TextBox8.Text)
            WebBrowser4.Document.GetElementById("login_button").InvokeMember("click")
        ElseIf RadioButton55.Checked Then
            WebBrowser4.Document.GetElementById("amebaId").SetAttribute("value", TextBox9.Text)
            WebBrowser4.Document.GetElementById("password").SetAttribute("value", TextBox10.Text)
            WebBrowser4.Document.GetElementById("login_button").InvokeMember("click")

        End If


        Dim kkkai As Integer
        ' Iterations 0 to 30 give about 3.1 seconds of fixed waiting; whether the login worked is
        ' not checked.
        For kkkai = 0 To 30 Step 1 ''3秒待つ
            Application.DoEvents() ''画面の処理を進める
            Thread.Sleep(100) ''0.1秒待つ
        Next kkkai


        ' This calls ToolStripButton13_Click, a handler distinct from ToolStripButton13_Click_1
        ' above.
        Call ToolStripButton13_Click(Nothing, Nothing) ''リスト取得へ行く
    End Sub
#End Region

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The dialog starts in the deleteAmeID folder under MyDocumentfilePath and suggests a
        ' default file name.
        Dim saveFileDialog1 As New SaveFileDialog()

        saveFileDialog1.Title = "エクスポートについて"
        '初期表示するフォルダを指定する
        saveFileDialog1.InitialDirectory = (MyDocumentfilePath & "\deleteAmeID")
        '初期ファイル名を設定する
        saveFileDialog1.FileName = "削除ＩＤリストエクスポート"
        '[ファイルの種類]に表示される選択肢を設定する
        saveFileDialog1.Filter = "テキスト ファイル|*.txt"

        '[ファイルの種類]ではじめにを選択状態にする
        saveFileDialog1.FilterIndex = 2
        'ダイアログボックスを閉じる前に現在のディレクトリを復元する
        saveFileDialog1.RestoreDirectory = True
        '[ヘルプ]ボタンを表示する
        saveFileDialog1.ShowHelp = True

        '存在しないファイルの名前が入力された時に新しいファイル作成を促すかどうか
        saveFileDialog1.CreatePrompt = False



        'ダイアログを表示する
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            '選択されたファイルに削除ＩＤリストを書き込む
            Dim filename As String = saveFileDialog1.FileName
            ' The file is overwritten (False) in UTF-8, with one line per ListBox1 item written as
            ' the item's string form.
            Dim Encoding As System.Text.Encoding = System.Text.Encoding.GetEncoding(65001)
            Dim objTextWriter As New System.IO.StreamWriter(filename, False, Encoding)
            For Each item As Object In ListBox1.Items
                objTextWriter.WriteLine(item)
            Next
            objTextWriter.Close()

        End If


        ' The dialog is disposed whether or not a file was chosen.
        saveFileDialog1.Dispose()

    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Start is Process.Start, brought in by the Imports line. It launches RunDll32 to run
        ' ClearMyTracksByProcess from InetCpl.cpl with argument 8 as a separate process, and does
        ' not wait for it to finish.
        Start("RunDll32", "InetCpl.cpl,ClearMyTracksByProcess 8")

    End Sub

End Class
