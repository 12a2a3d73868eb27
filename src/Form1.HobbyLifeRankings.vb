' Menu handlers that each point one shared ranking download at a single Ameba genre. Every handler
' follows the same path: it runs shokisetei_Click, yomikomi_Click and Label22_Click in that order,
' then sets two form-level fields and calls Button555_Click. The first field, Path, names a
' genre-specific text file under MyDocumentfilePath\deleteAmeID. The second, datadownload, holds
' that genre's ranking URL up to an empty page parameter. Path and datadownload are the only
' per-genre state, so they must be assigned after the setup calls and before Button555_Click runs.
' Under On Error Resume Next, a failing step is skipped rather than ending the handler.
Option Explicit On
Option Strict Off
Imports System.IO



Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handler for genreCode kaigaidrama, and the pattern every handler below copies. The three
    ''' setup handlers get Nothing for sender and e, so they can only work from form state. If one
    ''' of them raised an unhandled error, the error would surface here, and On Error Resume Next
    ''' would carry on at the next call.
    ''' </summary>
    Private Sub 海外ドラマランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 海外ドラマランキング１５００位ToolStripMenuItem.Click

        ' On Error Resume Next keeps the sequence running when a step fails. Button555_Click is
        ' still reached even if setup or loading failed, and it then works with whatever values
        ' the fields hold at that moment.
        On Error Resume Next

        ' The three setup calls come before the field assignments. Any value they leave in Path or
        ' datadownload is therefore replaced by this genre's values before Button555_Click runs.
        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        ' Path is a Form1 member, so inside this class it hides System.IO.Path from the imported
        ' namespace; members of that class need full qualification here. Each genre writes to its
        ' own file, so one genre's results never land in another genre's file.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿海外ドラマランキング５００ＩＤ.txt"

        ' The URL stops at "page=" with no value, so the page part is left to whatever code
        ' consumes datadownload. Only the genreCode value, here kaigaidrama, differs from one
        ' handler to the next.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kaigaidrama&page="


        ' Button555_Click is called last, once both fields hold this genre's values. Moving the
        ' call above either assignment would run it with the previously chosen genre's file or
        ' URL.
        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same sequence for genreCode enikki, with its own output file.
    ''' </summary>
    Private Sub 絵日記ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 絵日記ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿絵日記ランキング５００ＩＤ.txt"

        ' The genreCode must match the site's code exactly; a typo still builds a well-formed URL,
        ' so nothing in this handler would report it.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=enikki&page="

        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Handler for genreCode 4koma. The menu item's name has no leading ４, but the file name starts
    ''' with ４コマ, so the handler name does not predict the file name here.
    ''' </summary>
    Private Sub コマブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コマブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        ' The full-width ４ belongs to the file name. Renaming it creates a new file and leaves any
        ' existing one in place.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿４コマブログランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=4koma&page="

        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same sequence for genreCode illust; only the file name and the URL change.
    ''' </summary>
    Private Sub イラストランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles イラストランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿イラストランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=illust&page="

        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Handler for genreCode novel. Its file name and code are distinct from the romance-novel
    ''' handler that follows, so the two genres stay apart.
    ''' </summary>
    Private Sub 小説ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 小説ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿小説ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=novel&page="


        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Handler for genreCode renai-shosetsu. The hyphen is part of the code, unlike the plain renai
    ''' code used two handlers further down.
    ''' </summary>
    Private Sub 恋愛小説ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 恋愛小説ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿恋愛小説ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=renai-shosetsu&page="


        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same sequence for genreCode essay.
    ''' </summary>
    Private Sub エッセイランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles エッセイランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿エッセイランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=essay&page="

        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same sequence for genreCode poem. Like every handler here, it depends on Button555_Click
    ''' reading the fields at call time, because nothing is passed as an argument.
    ''' </summary>
    Private Sub ポエムランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ポエムランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ポエムランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=poem&page="

        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Handler for genreCode renai. Codes kokusairenai and enkyorirenai contain this one as a
    ''' substring but are separate genres with separate files.
    ''' </summary>
    Private Sub 恋愛ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 恋愛ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿恋愛ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=renai&page="

        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same sequence for genreCode kokusairenai.
    ''' </summary>
    Private Sub 国際恋愛ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 国際恋愛ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿国際恋愛ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kokusairenai&page="


        ' The call follows both assignments, as in every handler. The blank lines around it do not
        ' change the order.
        Button555_Click(Nothing, Nothing)


    End Sub

    ''' <summary>
    ''' Same sequence for genreCode enkyorirenai.
    ''' </summary>
    Private Sub 遠距離恋愛ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 遠距離恋愛ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿遠距離恋愛ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=enkyorirenai&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode kataomoi.
    ''' </summary>
    Private Sub 片想いランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 片想いランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿片想いランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kataomoi&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode cat. This is the first of several pet-related genres, each keeping its
    ''' own file.
    ''' </summary>
    Private Sub 猫ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 猫ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿猫ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=cat&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode dog.
    ''' </summary>
    Private Sub 犬ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 犬ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿犬ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=dog&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode pet. It is distinct from cat, dog, rabbit and tropicalfish, so running
    ''' it does not refresh those genres' files.
    ''' </summary>
    Private Sub ペットランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ペットランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ペットランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=pet&page="

        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same sequence for genreCode rabbit.
    ''' </summary>
    Private Sub ウサギランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ウサギランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ウサギランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=rabbit&page="

        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same sequence for genreCode tropicalfish.
    ''' </summary>
    Private Sub 熱帯魚ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 熱帯魚ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿熱帯魚ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=tropicalfish&page="


        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Handler for genreCode hitori-gurashi, the first of the "-gurashi" genres. The hyphenated
    ''' suffix must be kept exactly as written.
    ''' </summary>
    Private Sub 一人暮らしランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 一人暮らしランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿一人暮らしランキング５００ＩＤ.txt"

        ' This code and the next one differ only in the first syllable, hitori versus hutari, so a
        ' copy-paste slip between them would silently swap genres.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hitori-gurashi&page="

        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same sequence for genreCode hutari-gurashi.
    ''' </summary>
    Private Sub 二人暮らしランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 二人暮らしランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿二人暮らしランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hutari-gurashi&page="


        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same sequence for genreCode tokai-gurashi.
    ''' </summary>
    Private Sub 都会暮らしランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 都会暮らしランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿都会暮らしランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=tokai-gurashi&page="

        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same sequence for genreCode inaka-gurashi.
    ''' </summary>
    Private Sub 田舎暮らしランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 田舎暮らしランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿田舎暮らしランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=inaka-gurashi&page="

        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same sequence for genreCode shima-gurashi.
    ''' </summary>
    Private Sub 島暮らしランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 島暮らしランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿島暮らしランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=shima-gurashi&page="


        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode nangoku-gurashi.
    ''' </summary>
    Private Sub 南国暮らしランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 南国暮らしランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿南国暮らしランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=nangoku-gurashi&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode kaigai-seikatsu. It is not the same as the kaigai code used further
    ''' down, which has no suffix.
    ''' </summary>
    Private Sub 海外生活ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 海外生活ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿海外生活ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kaigai-seikatsu&page="


        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode hourou.
    ''' </summary>
    Private Sub 放浪ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 放浪ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿放浪ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hourou&page="


        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode ryugaku.
    ''' </summary>
    Private Sub 留学ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 留学ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿留学ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=ryugaku&page="


        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode travel.
    ''' </summary>
    Private Sub 旅行ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 旅行ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿旅行ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=travel&page="


        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode early-retire.
    ''' </summary>
    Private Sub アーリーリタイヤランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アーリーリタイヤランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)



        ' The extra blank lines before this assignment do not matter; only the order of the
        ' statements does.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿アーリーリタイヤランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=early-retire&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode agriculture.
    ''' </summary>
    Private Sub 農業ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 農業ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)



        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿農業ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=agriculture&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode lohas.
    ''' </summary>
    Private Sub ロハスランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ロハスランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ロハスランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=lohas&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode ecolife.
    ''' </summary>
    Private Sub エコライフランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles エコライフランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿エコライフランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=ecolife&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode interior. The menu name joins two words, but the file name separates
    ''' them with a full-width underscore, giving 住まい＿インテリア.
    ''' </summary>
    Private Sub 住まいインテリアランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 住まいインテリアランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        ' Later two-word handlers repeat this file-naming rule with ＿, for example 健康＿医療 and
        ' 資格＿キャリア. Deriving the file name from the menu text alone would point at a different
        ' file.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿住まい＿インテリアランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=interior&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode kenchiku.
    ''' </summary>
    Private Sub 建物訪問ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 建物訪問ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿建物訪問ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kenchiku&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode volunteer.
    ''' </summary>
    Private Sub ボランティアランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ボランティアランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ボランティアランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=volunteer&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode hawaii.
    ''' </summary>
    Private Sub ハワイランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ハワイランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ハワイランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hawaii&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode health. Its file name uses the ＿ separator described above.
    ''' </summary>
    Private Sub 健康医療ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 健康医療ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿健康＿医療ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=health&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode career. Its file name also uses the ＿ separator.
    ''' </summary>
    Private Sub 資格キャリアランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 資格キャリアランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿資格＿キャリアランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=career&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode kyoiku. Its file name is 学び＿教育.
    ''' </summary>
    Private Sub 学び教育ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 学び教育ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿学び＿教育ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kyoiku&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode houritsu. Its file name is 法律＿裁判.
    ''' </summary>
    Private Sub 法律裁判ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 法律裁判ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿法律＿裁判ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=houritsu&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode money. Its file name is 金融＿マネー.
    ''' </summary>
    Private Sub 金融マネーランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 金融マネーランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿金融＿マネーランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=money&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode seiji. Its file name is 政治＿経済.
    ''' </summary>
    Private Sub 政治経済ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 政治経済ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿政治＿経済ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=seiji&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode chiiki. This file name has no ＿ even though the menu text also
    ''' joins two words.
    ''' </summary>
    Private Sub 地域情報ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 地域情報ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿地域情報ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=chiiki&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode kaigai. It is distinct from kaigai-seikatsu above, and each keeps its
    ''' own file.
    ''' </summary>
    Private Sub 海外情報ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 海外情報ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿海外情報ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kaigai&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode osampo.
    ''' </summary>
    Private Sub お散歩ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles お散歩ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿お散歩ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=osampo&page="
        ' Here the call directly follows the assignment with no blank line between them. The
        ' statement order is the same as in every other handler.
        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode odekake.
    ''' </summary>
    Private Sub お出かけランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles お出かけランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿お出かけランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=odekake&page="


        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Same sequence for genreCode shopping.
    ''' </summary>
    Private Sub お買い物ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles お買い物ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿お買い物ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=shopping&page="


        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode camera. Its file name is 写真＿カメラ.
    ''' </summary>
    Private Sub 写真カメラランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 写真カメラランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿写真＿カメラランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=camera&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode shame-blog.
    ''' </summary>
    Private Sub 写メブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 写メブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿写メブログランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=shame-blog&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode photoblog.
    ''' </summary>
    Private Sub フォトブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles フォトブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿フォトブログランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=photoblog&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode decomeblog.
    ''' </summary>
    Private Sub デコメブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles デコメブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿デコメブログランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=decomeblog&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode gamble. The keiba and pachinko handlers below are separate genres with
    ''' separate files.
    ''' </summary>
    Private Sub ギャンブルランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ギャンブルランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ギャンブルランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=gamble&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode keiba.
    ''' </summary>
    Private Sub 競馬ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 競馬ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿競馬ランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=keiba&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode pachinko. Its file name is パチンコ＿パチスロ.
    ''' </summary>
    Private Sub パチンコパチスロランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles パチンコパチスロランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿パチンコ＿パチスロランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=pachinko&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode outdoor.
    ''' </summary>
    Private Sub アウトドアランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アウトドアランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿アウトドアランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=outdoor&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode fishing.
    ''' </summary>
    Private Sub 釣りランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 釣りランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿釣りランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=fishing&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode game. It is separate from onlinegame, which follows.
    ''' </summary>
    Private Sub ゲームランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ゲームランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ゲームランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=game&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode onlinegame.
    ''' </summary>
    Private Sub オンラインゲームランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles オンラインゲームランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿オンラインゲームランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=onlinegame&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same sequence for genreCode cosp.
    ''' </summary>
    Private Sub コスプレランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コスプレランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿コスプレランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=cosp&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode cinema. Its file name is 映画＿テレビ.
    ''' </summary>
    Private Sub 映画テレビランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 映画テレビランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿映画＿テレビランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=cinema&page="

        Button555_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Handler for genreCode manga, the last in this file. Its file name is 漫画＿アニメ, and like every
    ''' handler it ends by calling Button555_Click with the fields just set.
    ''' </summary>
    Private Sub 漫画アニメランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 漫画アニメランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)


        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿漫画＿アニメランキング５００ＩＤ.txt"

        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=manga&page="

        Button555_Click(Nothing, Nothing)
    End Sub
End Class
