Option Strict Off
Option Explicit On

Imports System.IO
Imports System.IO.File
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Menu handler for one genre ranking. Every genre handler below follows the same steps,
    ''' differing only in the file name and the genreCode value: reset the screen, run the load and
    ''' label steps, set Path and datadownload, then start collecting.
    ''' </summary>
    Private Sub 前向きブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 前向きブログランキング１５００位ToolStripMenuItem.Click

        ' With Resume Next, an error in any step below is skipped and the following line still
        ' runs. Button555_Click is therefore reached even if one of the earlier steps threw.
        On Error Resume Next

        ' These three calls run before Path and datadownload are reassigned. While they execute,
        ' the fields still hold the previous menu choice's values, or their initial values on the
        ' first choice. Nothing is passed for sender and e because the handlers are called
        ' directly, not raised by a control.
        shokisetei_Click(Nothing, Nothing)
        ' Because yomikomi_Click and Label22_Click are plain method calls, an error one of them
        ' raises without its own handler travels back to this procedure. The Resume Next above
        ' then abandons the rest of that called method and carries on with the line after the
        ' call.
        yomikomi_Click(Nothing, Nothing)
        ' Every handler in this class makes these three calls in this same order. Reordering them
        ' in one handler alone would make that genre start from a different state than all the
        ' others.
        Label22_Click(Nothing, Nothing)

        ' The file name must match character for character, including the full-width letters. The
        ' same genre saved under a slightly different name is a different file.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿前向きブログランキング５００ＩＤ.txt"
        ' genreCode is the service's own code for the genre and is sent exactly as written; only
        ' the page number is appended to this string.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=maemuki&page="
        ' Called last, after both fields are assigned, so the collection started here uses this
        ' genre's file and address rather than the previous choice's.
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handles ties this method to the Click event of the menu item named in the clause. If that
    ''' item is renamed in the designer, the clause must change with it, or this handler stops being
    ''' wired to any click.
    ''' </summary>
    Private Sub とほほブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles とほほブログランキング１５００位ToolStripMenuItem.Click

        ' On Error Resume Next is scoped to this procedure and ends when it returns. Each menu
        ' click therefore starts with its own error handling, and a failure in one genre's run
        ' does not leave Resume Next active for the next handler.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' This file name ends in ５００ＩＤ while the menu text reads １５００位. The two are independent
        ' strings, so editing the menu caption changes neither the file read nor the file written.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿とほほブログランキング５００ＩＤ.txt"
        ' The address ends at page= with no value, so it is a complete request only after a page
        ' value is joined to it. For example, appending 2 gives ...genreCode=tohoho&page=2, and
        ' appending 10 gives ...&page=10.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=tohoho&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Same sequence as the first handler. Only the two string literals below carry anything
    ''' specific to the ウキウキ genre.
    ''' </summary>
    Private Sub ウキウキブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ウキウキブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' The literal begins with a backslash, so it joins cleanly when MyDocumentfilePath has no
        ' trailing separator. If it had one, the combined path would contain two separators in a
        ' row before deleteAmeID.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ウキウキブログランキング５００ＩＤ.txt"
        ' The text up to genreCode= and the trailing &page= are identical in every handler here.
        ' Only the code between = and & varies by genre, and for this item it is ukiuki.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=ukiuki&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the ワクワク menu entry. It writes the same two shared fields as every other handler
    ''' in this class.
    ''' </summary>
    Private Sub ワクワクブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ワクワクブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' Path and datadownload are form-level fields, not locals. Whichever menu handler ran last
        ' decides what they hold for any code that reads them later, including code run outside
        ' these handlers.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ワクワクブログランキング５００ＩＤ.txt"
        ' wakuwaku is repeated in the same form as the menu text. Even so, the codes are not
        ' generated from the names, so each one has to be typed as it stands.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=wakuwaku&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the ゴーゴー genre. It follows the shared sequence unchanged.
    ''' </summary>
    Private Sub ゴーゴーブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ゴーゴーブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' The file name uses the katakana long-vowel mark as the menu text does. Replacing it with
        ' a hyphen or a half-width character would point to a different file on disk.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ゴーゴーブログランキング５００ＩＤ.txt"
        ' gogo is sent exactly as written. A request built from a different spelling would ask for
        ' a different genreCode value.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=gogo&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' To add a genre, copy a whole handler like this one and change only the file name, the genre
    ''' code and the Handles target. The three preparatory calls and the final Button555_Click stay
    ''' as they are.
    ''' </summary>
    Private Sub おてんばブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles おてんばブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' The hiragana in おてんば must match the file on disk. Writing the same word in katakana
        ' would name a separate file.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿おてんばブログランキング５００ＩＤ.txt"
        ' otemba is romanised with m before b, and the request carries that spelling unchanged.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=otemba&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the ハツラツ genre.
    ''' </summary>
    Private Sub ハツラツブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ハツラツブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' Each genre has its own file in deleteAmeID, and no two handlers in this class build the
        ' same path. Giving two genres the same name here would make them share one file.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ハツラツブログランキング５００ＩＤ.txt"
        ' hatsuratsu spells the sound with ts, and the code goes out in exactly that form.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hatsuratsu&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the カラフル genre.
    ''' </summary>
    Private Sub カラフルブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles カラフルブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿カラフルブログランキング５００ＩＤ.txt"
        ' colorful is an English word rather than a reading of the katakana. This shows that a
        ' code cannot be derived from the menu text and must be copied.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=colorful&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 爆発 genre.
    ''' </summary>
    Private Sub 爆発ブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爆発ブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' Here the menu name and the file name use the same kanji. They differ only in １５００位
        ' versus ５００ＩＤ and in the ペタＩＤ＿ prefix that every file in this folder carries.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿爆発ブログランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=bakuhatsu&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the どんぞこ genre.
    ''' </summary>
    Private Sub どんぞこブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles どんぞこブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿どんぞこブログランキング５００ＩＤ.txt"
        ' donzoko follows the hiragana reading directly. The pattern is not reliable across this
        ' class, so check each code against the list rather than predicting it.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=donzoko&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 崖っぷち genre.
    ''' </summary>
    Private Sub 崖っぷちブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 崖っぷちブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' っ in this name is a small kana. A full-size つ would produce a different string and so a
        ' different file.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿崖っぷちブログランキング５００ＩＤ.txt"
        ' The small っ appears as the doubled p in gakeppuchi, and that spelling is what is sent.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=gakeppuchi&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 山アリ谷あり genre.
    ''' </summary>
    Private Sub 山アリ谷ありブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 山アリ谷ありブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' The name mixes katakana アリ and hiragana あり exactly as the menu item does. Both forms
        ' belong to the file name and must stay as written.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿山アリ谷ありブログランキング５００ＩＤ.txt"
        ' The code is yamtani, a short form rather than a full reading of the menu text. It is
        ' sent exactly this way.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=yamtani&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 人生これから genre.
    ''' </summary>
    Private Sub 人生これからブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 人生これからブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿人生これからブログランキング５００ＩＤ.txt"
        ' korekara covers only the last word of the menu text. Short forms like this are another
        ' reason codes must be copied, not rebuilt from the names.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=korekara&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 折り返し genre.
    ''' </summary>
    Private Sub 折り返しブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 折り返しブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' The okurigana り is part of the file name. 折返し without it would be a different file.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿折り返しブログランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=orikaeshi&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the モラトリアム genre.
    ''' </summary>
    Private Sub モラトリアムブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles モラトリアムブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿モラトリアムブログランキング５００ＩＤ.txt"
        ' moratorium is the English word that the katakana transcribes.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=moratorium&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 夢見がち genre.
    ''' </summary>
    Private Sub 夢見がちブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 夢見がちブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿夢見がちブログランキング５００ＩＤ.txt"
        ' yumemigachi joins the whole reading into one word with no separators, and it is sent
        ' that way.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=yumemigachi&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 女子力アップ genre.
    ''' </summary>
    Private Sub 女子力アップブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 女子力アップブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿女子力アップブログランキング５００ＩＤ.txt"
        ' joshiryoku covers only 女子力. The アップ part of the menu text has no counterpart in the
        ' code.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=joshiryoku&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the チャレンジ genre.
    ''' </summary>
    Private Sub チャレンジブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles チャレンジブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿チャレンジブログランキング５００ＩＤ.txt"
        ' challenge is lower-case English. The other codes in this class are lower case too, and
        ' this one follows that form.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=challenge&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 奮闘記 genre, whose menu text has no ブログ.
    ''' </summary>
    Private Sub 奮闘記ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 奮闘記ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' The file name also omits ブログ, matching its menu item. A file saved as 奮闘記ブログランキング５００ＩＤ
        ' would not be the one this handler uses.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿奮闘記ランキング５００ＩＤ.txt"
        ' funtohki writes the long vowel of 奮闘 as oh, and that spelling is passed through
        ' unchanged.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=funtohki&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the ド根性 genre.
    ''' </summary>
    Private Sub ド根性ブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ド根性ブログランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ド根性ブログランキング５００ＩＤ.txt"
        ' dokonjou writes the long vowel as ou, unlike funtohki just above. Each code keeps its
        ' own romanisation.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=dokonjou&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 日々是精進 genre, which also has no ブログ in its menu text.
    ''' </summary>
    Private Sub 日々是精進ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日々是精進ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' The file name spells the genre 日び是精進 while the menu item reads 日々是精進. The two strings
        ' differ, so aligning them would make this choice read and write a different file from the
        ' one this code uses now.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿日び是精進ランキング５００ＩＤ.txt"
        ' The code shoujin carries no part of 日々是. The 日び spelling in the file name therefore
        ' affects only which file is used, not the request.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=shoujin&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' This numbered menu item handles the michinori genre and uses the 夢への道のり ID file.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click

        ' The caption shown for ToolStripMenuItem4 is set elsewhere, and nothing in this handler
        ' ties that caption to its file or code. Relabelling the item leaves what it collects
        ' unchanged.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' Numbered handlers build their paths the same way as the named ones. Their files
        ' therefore sit in the same deleteAmeID folder with the same ペタＩＤ＿ prefix.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿夢への道のりランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=michinori&page="
        Button555_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' This numbered menu item handles the dokuzetsu genre and uses the 毒舌 ID file.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click

        ' Same shared sequence as the named handlers. Errors in the preparatory calls do not stop
        ' the steps that follow.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿毒舌ブログランキング５００ＩＤ.txt"
        ' dokuzetsu is the reading of 毒舌 and is sent as written.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=dokuzetsu&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' This numbered menu item handles the guchi genre and uses the グチ ID file.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click

        ' Handler bound to ToolStripMenuItem6. It runs the same four-part sequence as the rest.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' グチ is katakana in this file name. A hiragana ぐち version would be a separate file.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿グチブログランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=guchi&page="
        ' As in every handler, this call comes after both assignments. Moving it earlier would
        ' start collection with the previous genre's file and address.
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' This numbered menu item handles the yoboyobo genre and uses the よぼよぼ ID file.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click

        ' Handler bound to ToolStripMenuItem7.
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿よぼよぼブログランキング５００ＩＤ.txt"
        ' yoboyobo repeats the kana reading in full.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=yoboyobo&page="
        Button555_Click(Nothing, Nothing)

    End Sub


    ''' <summary>
    ''' Handler for the イケメン genre. Like the other entries from here on, its menu text has no ブログ.
    ''' </summary>
    Private Sub イケメンランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles イケメンランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' The file name follows the menu text and likewise has no ブログ.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿イケメンランキング５００ＩＤ.txt"
        ' ikemen is the plain reading of the katakana.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=ikemen&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the ミーハー genre.
    ''' </summary>
    Private Sub ミーハーランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ミーハーランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ミーハーランキング５００ＩＤ.txt"
        ' miihaa writes each long vowel as a doubled letter.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=miihaa&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the ネクラ genre.
    ''' </summary>
    Private Sub ネクラランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ネクラランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ネクラランキング５００ＩＤ.txt"
        ' nekura is the direct reading.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=nekura&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the めんどくさがりや genre.
    ''' </summary>
    Private Sub めんどくさがりやランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles めんどくさがりやランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿めんどくさがりやランキング５００ＩＤ.txt"
        ' mendokusa stops partway through the reading of the menu text, and only this short form
        ' is sent.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=mendokusa&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the ネガティ部 genre.
    ''' </summary>
    Private Sub ネガティ部ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ネガティ部ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' 部 in this name is the kanji, matching the menu item. Replacing it with katakana ブ would
        ' name another file.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ネガティ部ランキング５００ＩＤ.txt"
        ' The code is the English word negative, not a reading of the menu text.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=negative&page="
        Button555_Click(Nothing, Nothing)

    End Sub


    ''' <summary>
    ''' Handler for the 小学生 genre.
    ''' </summary>
    Private Sub 小学生ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 小学生ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿小学生ランキング５００ＩＤ.txt"
        ' elementary is an English word, which is why the school-stage codes here cannot be
        ' predicted from the kanji.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=elementary&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 中学生 genre.
    ''' </summary>
    Private Sub 中学生ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 中学生ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿中学生ランキング５００ＩＤ.txt"
        ' middleschool is written as one word with no separator.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=middleschool&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 高校生 genre.
    ''' </summary>
    Private Sub 高校生ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 高校生ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿高校生ランキング５００ＩＤ.txt"
        ' highschool, like middleschool, has no separator.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=highschool&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 大学生 genre.
    ''' </summary>
    Private Sub 大学生ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 大学生ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿大学生ランキング５００ＩＤ.txt"
        ' The code is student rather than a word for university.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=student&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 平成生まれ genre.
    ''' </summary>
    Private Sub 平成生まれランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 平成生まれランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿平成生まれランキング５００ＩＤ.txt"
        ' heisei covers only 平成. 生まれ has no counterpart in the code.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=heisei&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the アラサー genre.
    ''' </summary>
    Private Sub アラサーランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アラサーランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿アラサーランキング５００ＩＤ.txt"
        ' aroundthirty spells out the phrase the katakana abbreviates, as one word.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=aroundthirty&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the アラフォー genre.
    ''' </summary>
    Private Sub アラフォーランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アラフォーランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿アラフォーランキング５００ＩＤ.txt"
        ' aroundforty follows the same one-word pattern as aroundthirty.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=aroundforty&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the アラフィフ genre.
    ''' </summary>
    Private Sub アラフィフランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アラフィフランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿アラフィフランキング５００ＩＤ.txt"
        ' aroundfifty completes the around- series. The three codes differ only in their last
        ' word.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=aroundfifty&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the オヤジ genre.
    ''' </summary>
    Private Sub オヤジランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles オヤジランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿オヤジランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=oyaji&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 団塊世代 genre.
    ''' </summary>
    Private Sub 団塊世代ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 団塊世代ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿団塊世代ランキング５００ＩＤ.txt"
        ' dankai covers only 団塊. 世代 is not part of the code.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=dankai&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the シニアライフ genre.
    ''' </summary>
    Private Sub シニアライフランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles シニアライフランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿シニアライフランキング５００ＩＤ.txt"
        ' The code is spelled siniorlife as it stands, and the request uses this exact text.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=siniorlife&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 受験生 genre.
    ''' </summary>
    Private Sub 受験生ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 受験生ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿受験生ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=jukensei&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the OL genre. Its menu item name uses half-width O and L.
    ''' </summary>
    Private Sub OLランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OLランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' OL is half-width here, while ＩＤ and the ＿ separator are full-width. Typing OL in full
        ' width would give a different file name.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿OLランキング５００ＩＤ.txt"
        ' ol is the shortest code in this class. Appending page 1 gives ...genreCode=ol&page=1.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=ol&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 地味OL genre.
    ''' </summary>
    Private Sub 地味OLランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 地味OLランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿地味OLランキング５００ＩＤ.txt"
        ' jimiol joins the reading of 地味 to ol with no separator, the pattern the OL-type codes
        ' below also follow.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=jimiol&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the のんびりOL genre.
    ''' </summary>
    Private Sub のんびりOLランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles のんびりOLランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿のんびりOLランキング５００ＩＤ.txt"
        ' nombiriol writes the sound before b as m, and that spelling is passed through unchanged.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=nombiriol&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the ぐうたらOL genre.
    ''' </summary>
    Private Sub ぐうたらOLランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ぐうたらOLランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ぐうたらOLランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=guutaraol&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the ちびっこOL genre.
    ''' </summary>
    Private Sub ちびっこOLランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ちびっこOLランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ちびっこOLランキング５００ＩＤ.txt"
        ' ちびっこ is coded as mini, an English word rather than a reading.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=miniol&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the キャリアウーマン genre.
    ''' </summary>
    Private Sub キャリアウーマンランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles キャリアウーマンランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' The file name has a full-width underscore between キャリア and ウーマン that the menu item name
        ' lacks. Keep it as it stands so this choice keeps using the same file.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿キャリア＿ウーマンランキング５００ＩＤ.txt"
        ' careerwoman is one word and has no separator where the file name has its ＿.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=careerwoman&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the サラリーマン genre. Unlike the others, its On Error line has no blank line above
    ''' it, which has no effect on behaviour.
    ''' </summary>
    Private Sub サラリーマンランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles サラリーマンランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿サラリーマンランキング５００ＩＤ.txt"
        ' salaryman keeps the full word. The next three codes shorten it to a ryman suffix.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=salaryman&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the ダメリーマン genre.
    ''' </summary>
    Private Sub ダメリーマンランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ダメリーマンランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ダメリーマンランキング５００ＩＤ.txt"
        ' dameryman uses the ryman suffix.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=dameryman&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 平凡サラリーマン genre.
    ''' </summary>
    Private Sub 平凡サラリーマンランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 平凡サラリーマンランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿平凡サラリーマンランキング５００ＩＤ.txt"
        ' heibonryman joins the reading of 平凡 to ryman.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=heibonryman&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 真面目サラリーマン genre.
    ''' </summary>
    Private Sub 真面目サラリーマンランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 真面目サラリーマンランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿真面目サラリーマンランキング５００ＩＤ.txt"
        ' majimeryman joins the reading of 真面目 to ryman, in the same way as heibonryman.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=majimeryman&page="
        Button555_Click(Nothing, Nothing)

    End Sub


    ''' <summary>
    ''' Handler for the 新社会人 genre.
    ''' </summary>
    Private Sub 新社会人ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新社会人ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿新社会人ランキング５００ＩＤ.txt"
        ' The code is freshman, an English word rather than a reading.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=freshman&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 社長 genre.
    ''' </summary>
    Private Sub 社長ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 社長ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿社長ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=president&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the エグゼクティブ genre.
    ''' </summary>
    Private Sub エグゼクティブランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles エグゼクティブランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿エグゼクティブランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=executive&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 営業マン genre.
    ''' </summary>
    Private Sub 営業マンランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 営業マンランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿営業マンランキング５００ＩＤ.txt"
        ' eigyoman joins the reading of 営業 to man.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=eigyoman&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the ビジネス genre.
    ''' </summary>
    Private Sub ビジネスランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ビジネスランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿ビジネスランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=business&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 会社経営 genre.
    ''' </summary>
    Private Sub 会社経営ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 会社経営ランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿会社経営ランキング５００ＩＤ.txt"
        ' keiei covers only 経営. 会社 has no counterpart in the code.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=keiei&page="
        Button555_Click(Nothing, Nothing)

    End Sub
    ''' <summary>
    ''' Handler for the 起業ベンチャー genre.
    ''' </summary>
    Private Sub 起業ベンチャーランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 起業ベンチャーランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        ' As with the career-woman file, the name carries a full-width underscore between 起業 and
        ' ベンチャー that the menu item name does not have.
        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿起業＿ベンチャーランキング５００ＩＤ.txt"
        ' The code is venture alone. 起業 and the ＿ in the file name play no part in the request.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=venture&page="
        Button555_Click(Nothing, Nothing)

    End Sub



    ''' <summary>
    ''' Handler for the last menu entry in this file. The shared sequence is copied into every
    ''' handler, so any change to it has to be repeated in each copy, this one included.
    ''' </summary>
    Private Sub クリエイターランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles クリエイターランキング１５００位ToolStripMenuItem.Click

        On Error Resume Next

        shokisetei_Click(Nothing, Nothing)
        yomikomi_Click(Nothing, Nothing)
        Label22_Click(Nothing, Nothing)

        Path = MyDocumentfilePath & "\deleteAmeID\ペタＩＤ＿クリエイターランキング５００ＩＤ.txt"
        ' creator is the English word that the katakana transcribes, sent as written.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=creator&page="
        Button555_Click(Nothing, Nothing)

    End Sub
End Class
