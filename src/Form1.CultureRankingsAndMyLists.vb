Imports System.Threading
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.IO.Compression
Imports System.Text
Imports System.Security.Cryptography
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blog name taken from the browser's current address by ToolStripMenuItem46_Click and
    ''' ToolStripMenuItem47_Click. The fixed host prefix is removed first, then everything from the
    ''' first remaining slash, so an address whose path is abc/entry-1.html leaves abc. If the
    ''' address does not start with that prefix, the first replace changes nothing and the second
    ''' cuts at the first slash of the whole address, leaving only http:.
    ''' </summary>
    Public ambloid2 As String
    ''' <summary>
    ''' Page count set by the member and reader list handlers. A count scraped from the page is
    ''' divided by 10 for the member lists or by 30 for the reader list, then rounded up with
    ''' Math.Ceiling. A member count of 23 gives 2.3 and so 3 pages, and 30 readers give exactly 1.
    ''' The Double result is assigned to this Integer field without loss, because Ceiling has
    ''' already made it whole.
    ''' </summary>
    Public kanshapeta_loop As Integer

    ''' <summary>
    ''' Every genre item in this file runs the same steps in the same order. First shokisetei_Click,
    ''' yomikomi_Click and Label22_Click run, then Path and datadownload are set for the genre, then
    ''' Button555_Click runs. Only the file name and the genre code differ between them, so a new
    ''' genre is added by copying one handler and changing those two strings.
    ''' </summary>
    Private Sub 本読書ランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 本読書ランキング１５００位ToolStripMenuItem.Click
        ' Errors skip to the next statement, including unhandled ones raised inside the called
        ' handlers. A failing setup call therefore does not stop Path, datadownload or
        ' Button555_Click from being reached.
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' Path and datadownload are form-wide fields. Assigning them after the three setup calls
        ' means these genre values replace whatever those calls left behind.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿本＿読書ランキング５００ＩＤ.txt"
        ' The address ends with an empty page= parameter, so a page number must be appended to it
        ' for each request. The genre code, book here, is the only part of the query that varies.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=book&page="
        ' Button555_Click runs last, once Path and datadownload hold this genre's values.
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub 音楽ランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 音楽ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' Same sequence as the book item; only the file name and the music genre code change.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿音楽ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=music&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub JPOPランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JPOPランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿J-POPランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=jpop&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub 洋楽ランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 洋楽ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿洋楽ランキング５００ＩＤ.txt"
        ' The genre code here is yougaku, while the file name uses the Japanese genre name. File
        ' names and codes are not derived from each other, so each must be edited on its own.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=yougaku&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub V系ランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles V系ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿V系ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=visual&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ハンドメイドランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ハンドメイドランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ハンドメイドランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=handmade&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub 花ガーデニングランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 花ガーデニングランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿花＿ガーデニングランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=flower&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub デザインアートランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles デザインアートランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿デザイン＿アートランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=designart&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub 陶芸ランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 陶芸ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿陶芸ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=tougei&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub 神社仏閣仏像ランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 神社仏閣仏像ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿神社仏閣＿仏像ランキング５００ＩＤ.txt"
        ' Changing a genre code changes only the pages fetched. Path must be changed separately if
        ' the ID file should follow.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=shrine&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub テーマパーク遊園地ランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles テーマパーク遊園地ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿テーマパーク＿遊園地ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=amusementpark&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub 歴史好きランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 歴史好きランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿歴史好きランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=history&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub 占いランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 占いランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿占いランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=uranai&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub 温泉ランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 温泉ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿温泉ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hotspring&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub 習い事ランキング１５００位ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 習い事ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿習い事ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=naraigoto&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' From here on, the menu items are named by number only, so the genre each one uses is known
    ''' only from the strings below. This one uses the language genre.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿語学ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=language&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem9.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ダンスランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=dance&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem10.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿サンプル＿モニターランキング５００ＩＤ.txt"
        ' A genre code that begins with a digit, as 3ple does, is still plain query text and needs
        ' no special handling when the page number is appended.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=3ple&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem11.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿自動車＿乗り物ランキング５００ＩＤ.txt"
        ' This item and ToolStripMenuItem14_Click use different genre codes, bicycle here and
        ' cycle there, and different file names, so their ID lists stay separate.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=bicycle&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem12.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿バイクランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=bike&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem13_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem13.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿鉄道ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=train&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem14_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem14.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿自転車ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=cycle&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem15_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem15.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿コレクションランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=collection&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem16_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem16.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿キャラクターランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=character&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem17_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem17.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿フィギュアランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=figure&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem18_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem18.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿プラモデルランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=plamo&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem19_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem19.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿特撮ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=tokusatsu&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem20_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem20.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿パソコンランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=pc&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem21_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem21.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿インターネットランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=internet&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem22_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem22.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿まとめサイトランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=omatomesite&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem23_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem23.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿お小遣いランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=okozukai&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem24_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem24.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿節約＿貯金ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=setsuyaku&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem25_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem25.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿アフィリエイトランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=affiliate&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem26_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem26.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿スポーツランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=sports&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem27_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem27.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿サッカーランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=soccer&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem28_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem28.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿Verdyランキング５００ＩＤ.txt"
        ' As in every genre item, the genre code is lowercase, even where the file name is
        ' capitalised as Verdy.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=verdy&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem29_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem29.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿野球ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=baseball&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem30_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem30.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ゴルフランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=golf&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem31_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem31.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿スポーツ観戦ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kansen&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem32_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem32.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ジョギング＿マラソンランキング５００ＩＤ.txt"
        ' The genre code run is shorter than the file name suggests. Each handler pairs its file
        ' and its code by hand.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=run&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem33_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem33.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿イベントランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=event&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem34_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem34.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿家電ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kaden&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem35_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem35.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿マリンスポーツランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=marinesports&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub ToolStripMenuItem36_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem36.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ウィンタースポーツランキング５００ＩＤ.txt"
        ' This is the last genre item. Every ranking item above sets a different file name in
        ' Path, so adding a genre needs a name not already used.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=wintersports&page="
        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Unlike the genre items, this one calls pageyomikomi_Click instead of yomikomi_Click and has
    ''' no On Error Resume Next. An error from any of the three setup calls therefore propagates to
    ''' its caller.
    ''' </summary>
    Private Sub 感謝のペタ返しToolStripMenuItem_Click(sender As Object, e As EventArgs)
        shokisetei_Click(Nothing, Nothing)
        pageyomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ついたペタＩＤ.txt"
        ' The list address takes its page number through pageNo=, appended later in the same way
        ' as the ranking page= parameter.
        datadownload = "http://peta.ameba.jp/p/showPeta.do?pageNo="
    End Sub

    ''' <summary>
    ''' Same setup as the previous handler, but with error skipping switched on and a different
    ''' output file and list address.
    ''' </summary>
    Private Sub もう一度ペタToolStripMenuItem_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        pageyomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\つけたペタＩＤ.txt"
        datadownload = "http://peta.ameba.jp/p/showSelfPeta.do?pageNo="
    End Sub

    ''' <summary>
    ''' The reader-list items below use pageyomikomi_Click for setup, then hand over to their own
    ''' step rather than Button555_Click. Here the list address takes its page number through
    ''' pageID=.
    ''' </summary>
    Private Sub 自分の読者リストToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 自分の読者リストToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        pageyomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿自分の読者リストＩＤ.txt"
        datadownload = "http://blog.ameba.jp/ucs/reader/readerlist.do?pageID="

        ' dokushapeta_Button555_Click runs only after Path and datadownload are set, so it sees
        ' this list's values.
        dokushapeta_Button555_Click(Nothing, Nothing)
    End Sub

    Private Sub 読者になったブログ一覧ペタToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 読者になったブログ一覧ペタToolStripMenuItem.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        pageyomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\読者になったブログ一覧ＩＤ.txt"
        datadownload = "http://blog.ameba.jp/ucs/blgfavorite/favoritelist.do?pageID="

        ' The same ordering rule applies here: nata_dokushapeta_Button555_Click is called once
        ' Path and datadownload hold the values for this list.
        nata_dokushapeta_Button555_Click(Nothing, Nothing)
    End Sub


    ''' <summary>
    ''' Reads the member count from the first page of the member list and turns it into a page count
    ''' in kanshapeta_loop. It then calls amemberList_Button555_Click with datadownload set to the
    ''' paged form of the same list.
    ''' </summary>
    Private Sub ToolStripMenuItem43_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem43.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        pageyomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\アメンバー承認した人ＩＤ.txt"
        ' petaURL holds the unpaged list address, used only for this first load. The paged address
        ' goes into datadownload further down.
        petaURL = "http://ucsamember.ameba.jp/amemberList.do"


        ' The flag is reset only after Navigate. This order works because the completion report
        ' needs the message loop, and that loop only gets to run inside the DoEvents call below.
        WebBrowser4.Navigate(petaURL)
        webcompflag = False
        ' Waits until other code sets webcompflag to True. Each pass pumps messages, sleeps about
        ' 100 ms and calls Throughtime3_Click. The loop has no time limit of its own, so a page
        ' that never completes keeps the handler here.
        Do Until webcompflag = True
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(100)
            Throughtime3_Click(Nothing, Nothing)
        Loop

        ' VB array bounds are upper bounds, so Length - 1 gives a buffer of exactly Length bytes.
        ' A 5000-byte document gives indices 0 to 4999.
        Dim Bytes(CInt(WebBrowser4.DocumentStream.Length - 1)) As Byte
        WebBrowser4.DocumentStream.Read(Bytes, 0, CInt(WebBrowser4.DocumentStream.Length))
        ' The bytes are decoded with the encoding the browser reports for the document, so the
        ' text follows the charset the browser detected.
        Dim HTMLSourceCode As String = Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(Bytes)

        Dim m As Match
        ' The count sits in parentheses right after the heading. .* is greedy but does not cross a
        ' line break, so the match runs to the last )</span> on that same line.
        Dim r As System.Text.RegularExpressions.Regex = _
            New System.Text.RegularExpressions.Regex("承認した人</h2><span>\(.*\)</span>", System.Text.RegularExpressions.RegexOptions.IgnoreCase)

        'Matchオブジェクトの取得 
        m = r.Match(HTMLSourceCode)
        ' The two replaces below strip the heading prefix and the closing tag, leaving just the
        ' number. For the heading followed by (23)</span>, the result is 23.
        Dim v As String = m.Value
        Dim qw As String = Regex.Replace(v, "承認した人</h2><span>\(", "")
        ' Regex.Replace removes every occurrence, but the matched text holds only one heading and
        ' one closing tag, so each replace acts once.
        Dim we As String = Regex.Replace(qw, "\)</span>", "")
        ' With no match, Value is empty and CDbl fails. The error is skipped, kansyahei keeps its
        ' default 0, Ceiling gives 0, and kanshapeta_loop becomes 0.
        Dim kansyahei As Double = CDbl(we) / 10
        Dim roundUp As Double = System.Math.Ceiling(kansyahei)

        ' The page count is stored in the form field before amemberList_Button555_Click runs, so
        ' that step starts with it in place.
        kanshapeta_loop = roundUp

        ' The paged address differs from petaURL only by the pageNo= parameter, which is left
        ' empty for a page number to be appended.
        datadownload = "http://ucsamember.ameba.jp/amemberList.do?pageNo="

        amemberList_Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same flow as ToolStripMenuItem43_Click, but for the owner list. The heading matched and
    ''' stripped is 申請した人 instead of 承認した人, and the divisor is again 10.
    ''' </summary>
    Private Sub ToolStripMenuItem44_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem44.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)
        pageyomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\アメンバーに申請した人ＩＤ.txt"
        petaURL = "http://ucsamember.ameba.jp/ownerList.do"


        ' The owner-list page is awaited with the same webcompflag loop, which has no limit of its
        ' own.
        WebBrowser4.Navigate(petaURL)
        webcompflag = False
        Do Until webcompflag = True
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(100)
            Throughtime3_Click(Nothing, Nothing)
        Loop

        ' The buffer holds the whole owner-list page, so the regex below searches the complete
        ' source.
        Dim Bytes(CInt(WebBrowser4.DocumentStream.Length - 1)) As Byte
        WebBrowser4.DocumentStream.Read(Bytes, 0, CInt(WebBrowser4.DocumentStream.Length))
        Dim HTMLSourceCode As String = Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(Bytes)

        Dim m As Match
        Dim r As System.Text.RegularExpressions.Regex = _
            New System.Text.RegularExpressions.Regex("申請した人</h2><span>\(.*\)</span>", System.Text.RegularExpressions.RegexOptions.IgnoreCase)

        'Matchオブジェクトの取得 
        m = r.Match(HTMLSourceCode)
        ' If the owner-list heading is absent, Value is empty and the same fallback as in the
        ' member list applies: kanshapeta_loop becomes 0.
        Dim v As String = m.Value
        Dim qw As String = Regex.Replace(v, "申請した人</h2><span>\(", "")
        Dim we As String = Regex.Replace(qw, "\)</span>", "")
        ' A count of 41 gives 4.1 and so a page count of 5.
        Dim kansyahei As Double = CDbl(we) / 10
        Dim roundUp As Double = System.Math.Ceiling(kansyahei)

        kanshapeta_loop = roundUp

        datadownload = "http://ucsamember.ameba.jp/ownerList.do?pageNo="

        amemberList_Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Works on whatever blog page is open in WebBrowser4. Its address gives ambloid2, and the
    ''' reader count on it gives kanshapeta_loop, divided by 30 instead of 10.
    ''' tanin_dokushapeta_Button555_Click then runs.
    ''' </summary>
    Private Sub ToolStripMenuItem46_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem46.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)

        ' The address is captured before pageyomikomi_Click and Label22_Click run. ambloid2 and
        ' the later Navigate therefore use the page the user had open, even if those calls load
        ' another one.
        petaURL = WebBrowser4.Url.ToString
        Dim amebi22 As String = Regex.Replace(petaURL, "http://ameblo.jp/", "")
        ambloid2 = Regex.Replace(amebi22, "/.*", "")

        pageyomikomi_Click(Nothing, Nothing)

        Label22_Click(Nothing, Nothing)
        ' The output file is set only after the address is captured and the setup calls have run.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿他人の読者リストＩＤ.txt"



        ' The same address is loaded again and waited for, so that DocumentStream holds this
        ' page's source before it is read.
        WebBrowser4.Navigate(petaURL)
        webcompflag = False
        Do Until webcompflag = True
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(100)
            Throughtime3_Click(Nothing, Nothing)
        Loop

        ' A document of length 0 makes the bound -1, which gives an empty array, and the count
        ' regex then finds nothing.
        Dim Bytes(CInt(WebBrowser4.DocumentStream.Length - 1)) As Byte
        WebBrowser4.DocumentStream.Read(Bytes, 0, CInt(WebBrowser4.DocumentStream.Length))
        Dim HTMLSourceCode As String = Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(Bytes)

        Dim m As Match
        Dim r As System.Text.RegularExpressions.Regex = _
            New System.Text.RegularExpressions.Regex("<p class=""contents"">読者数.*人</p>", System.Text.RegularExpressions.RegexOptions.IgnoreCase)

        'Matchオブジェクトの取得 
        m = r.Match(HTMLSourceCode)
        Dim v As String = m.Value
        Dim qw As String = Regex.Replace(v, "<p class=""contents"">読者数", "")
        Dim we As String = Regex.Replace(qw, "人</p>", "")
        ' Here the divisor is 30 rather than 10. 95 readers give 3.17 and so 4 pages, and exactly
        ' 90 give 3.
        Dim kansyahei As Double = CDbl(we) / 30
        Dim roundUp As Double = System.Math.Ceiling(kansyahei)

        kanshapeta_loop = roundUp

        ' Called last, once ambloid2, Path and kanshapeta_loop are set.
        tanin_dokushapeta_Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Captures the open page in the same way as ToolStripMenuItem46_Click and uses its own output
    ''' file. No count is parsed before amemberListGive_Button555_Click is called.
    ''' </summary>
    Private Sub ToolStripMenuItem47_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem47.Click
        On Error Resume Next
        shokisetei_Click(Nothing, Nothing)

        ' Reading Url fails if no page has been loaded yet. With error skipping on, petaURL then
        ' keeps its previous value.
        petaURL = WebBrowser4.Url.ToString
        Dim amebi22 As String = Regex.Replace(petaURL, "http://ameblo.jp/", "")
        ambloid2 = Regex.Replace(amebi22, "/.*", "")

        pageyomikomi_Click(Nothing, Nothing)

        Label22_Click(Nothing, Nothing)
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿他人の承認したアメンバーＩＤ.txt"


        ' The page is loaded again and waited for, so the browser holds the open page's finished
        ' document when amemberListGive_Button555_Click starts.
        WebBrowser4.Navigate(petaURL)
        webcompflag = False
        Do Until webcompflag = True
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(100)
            Throughtime3_Click(Nothing, Nothing)
        Loop

        Dim Bytes(CInt(WebBrowser4.DocumentStream.Length - 1)) As Byte
        WebBrowser4.DocumentStream.Read(Bytes, 0, CInt(WebBrowser4.DocumentStream.Length))
        Dim HTMLSourceCode As String = Encoding.GetEncoding(WebBrowser4.Document.Encoding).GetString(Bytes)

        ' Runs last, after ambloid2 and Path are set for this list.
        amemberListGive_Button555_Click(Nothing, Nothing)

    End Sub
End Class
