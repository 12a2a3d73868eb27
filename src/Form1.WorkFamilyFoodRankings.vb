Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Menu handler for one genre ranking. Every genre handler keeps the same order: reset,
    ''' reload, the Label22 step, set the genre's file and URL, then run Button555_Click.
    ''' </summary>
    Private Sub エンジニアランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles エンジニアランキング１５００位ToolStripMenuItem.Click
        ' With On Error Resume Next, a failure in any call below is dropped and the next statement
        ' still runs. Button555_Click can therefore be reached even when the reset or reload
        ' stopped part way. Err stays set, and this method shows the user nothing about the
        ' failure.
        On Error Resume Next

        ' sender and e are passed through unchanged, so the called handlers see the menu item as
        ' sender, not their own control.
        Call shokisetei_Click(sender, e)
        ' The reload comes after the reset, so the reset cannot undo what is loaded here.
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        ' This is assigned after the three setup calls, so any value they leave in Path is
        ' replaced before Button555_Click runs. The file name is matched by its exact characters,
        ' including the full-width ＩＤ and digits. A name written with half-width characters is a
        ' different file. This line only builds the path; nothing in this method creates the
        ' deleteAmeID folder.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿エンジニアランキング５００ＩＤ.txt"
        ' The string ends at "page=", so it is a prefix rather than a complete URL. With no page
        ' number appended, the query carries an empty page value. Only genreCode changes from one
        ' genre to the next.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=engineer&page="

        ' This call must stay last, because it runs with whatever Path and datadownload hold at
        ' the moment it is called.
        Call Button555_Click(sender, e)


    End Sub

    ''' <summary>
    ''' This handler has the same order and error handling as the engineer handler; only the file
    ''' name and genreCode differ.
    ''' </summary>
    Private Sub コンサルタントランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コンサルタントランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        ' shokisetei_Click runs first, so each genre starts from whatever state the reset leaves,
        ' not from the previous genre's leftovers.
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        ' Label22_Click runs after the reload and before Path is set, so any Path value it reads
        ' still belongs to the previous run.
        Call Label22_Click(sender, e)

        ' With MyDocumentfilePath set to "C:\Docs", Path becomes
        ' "C:\Docs\deleteAmeID\ペタＩＤ＿コンサルタントランキング５００ＩＤ.txt". The backslash before deleteAmeID comes
        ' from this literal, not from MyDocumentfilePath.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿コンサルタントランキング５００ＩＤ.txt"
        ' Appending a page number such as 2 to this prefix would give
        ' "...genreCode=consultant&page=2". Whether a number is appended, and how, is left to
        ' Button555_Click.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=consultant&page="

        ' This call is a plain synchronous call. The menu handler returns only after
        ' Button555_Click returns, and nothing in this method starts other work.
        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The Handles clause links this method to the menu item's Click event, which needs that item
    ''' declared WithEvents on Form1. Renaming the item in the designer means renaming it in this
    ''' clause too.
    ''' </summary>
    Private Sub 広報ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 広報ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        ' Path and datadownload form a pair, one file for one genreCode. Editing only one of them
        ' would make a genre's data go to another genre's file name.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿広報ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kouhou&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The Japanese file name and the romanized genreCode are tied together only by sitting in this
    ''' method. Searching for either string leads here, and no table elsewhere in this file maps one
    ''' to the other.
    ''' </summary>
    Private Sub 人事ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 人事ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        ' The file names differ only in the genre part between ＿ and ランキング. Every handler in this
        ' file writes its Path under the same deleteAmeID folder, so the genre part is what keeps
        ' the files apart.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿人事ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=jinji&page="

        Call Button555_Click(sender, e)
    End Sub

    Private Sub 広告マーケティングランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 広告マーケティングランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        ' The full-width underscore is part of the file name. Keep it when renaming or matching
        ' this genre's file.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿広告＿マーケティングランキング５００ＩＤ.txt"
        ' Here genreCode is the single word marketing, while the file name carries both 広告 and
        ' マーケティング. Changing the genre's wording in one string does not change the other.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=marketing&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Path and datadownload are shared by every handler in this file. After this method they keep
    ''' this genre's values until another handler or other code assigns them again.
    ''' </summary>
    Private Sub 先生ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 先生ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿先生ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=teacher&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The method and menu names say １５００位 while the file name says ５００ＩＤ. Nothing in this method
    ''' sets how many entries are read, so those numbers are only parts of the names.
    ''' </summary>
    Private Sub 公務員ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 公務員ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        ' The full-width digits ５００ in the file name are different characters from half-width 500.
        ' A file written as ...500ID.txt would not match this Path.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿公務員ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=koumuin&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' If MyDocumentfilePath is Nothing or empty, the &amp; operator treats it as an empty string,
    ''' so Path becomes "\deleteAmeID\ペタＩＤ＿アルバイトランキング５００ＩＤ.txt", a path rooted at the current drive.
    ''' </summary>
    Private Sub アルバイトランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アルバイトランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        ' An error while this string is built would be skipped under Resume Next, leaving Path
        ' with its earlier value. Button555_Click would then run with that earlier file.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿アルバイトランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=baito&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Nothing here checks whether Button555_Click is already running from an earlier menu click.
    ''' Each click runs the full reset, reload, Label22 and Button555 sequence from the start.
    ''' </summary>
    Private Sub ニートランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ニートランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ニートランキング５００ＩＤ.txt"
        ' Only the text between "genreCode=" and "&page=" names the genre; the host, the path and
        ' the page parameter are the same in every handler in this file.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=neet&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' To add a genre, copy one handler, then change three things: the Handles clause, the file
    ''' name and the genreCode. Keep the four calls and the two assignments in the same order.
    ''' </summary>
    Private Sub 転職ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 転職ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        ' The folder name deleteAmeID is written out in every handler rather than held in one
        ' shared constant. Renaming the folder means changing this literal in each method.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿転職ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=tenshoku&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The genreCode shukatsu and the file's 就職活動 are independent literals. Renaming the menu genre
    ''' leaves both strings as they are unless they are edited here.
    ''' </summary>
    Private Sub 就職活動ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 就職活動ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿就職活動ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=shukatsu&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' MBA is half-width inside an otherwise full-width name, while ＩＤ stays full-width. The exact
    ''' mix of widths is part of the file name.
    ''' </summary>
    Private Sub MBAランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MBAランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        ' Windows file names are case-insensitive by default, so a file named with mba in lower
        ' case would resolve to this same Path. The full-width and half-width forms still do not
        ' match each other.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿MBAランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=mba&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' This handler's Path has the longest genre part in the file. A MyDocumentfilePath that is
    ''' already long brings the whole path closer to the Windows path-length limit.
    ''' </summary>
    Private Sub 漫画家イラストレーターランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 漫画家イラストレーターランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿漫画家イラストレーターランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=mangaka&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The file name ペタＩＤ＿主婦ランキング５００ＩＤ.txt is a substring of ペタＩＤ＿新米主婦ランキング５００ＩＤ.txt from the 新米主婦
    ''' handler. A plain text search for 主婦ランキング finds both.
    ''' </summary>
    Private Sub 主婦ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 主婦ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿主婦ランキング５００ＩＤ.txt"
        ' The query text genreCode=shufu does not occur inside genreCode=shinmai-shufu, because
        ' that one has a hyphen before shufu. A search for this exact text lands only here.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=shufu&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The file name adds ブログ after 子育て, and the 子育てパパ handler's file adds パパブログ. They are separate
    ''' files under the same folder.
    ''' </summary>
    Private Sub 子育てブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 子育てブログランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿子育てブログランキング５００ＩＤ.txt"
        ' The kosodate genreCode is also the start of kosodatepapa in the 子育てパパ handler. A prefix
        ' match on the code alone would find both genres.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kosodate&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' This handler and the 主婦 handler share the same steps but write different Paths, so a run of
    ''' one never touches the other's file.
    ''' </summary>
    Private Sub 新米主婦ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新米主婦ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿新米主婦ランキング５００ＩＤ.txt"
        ' Hyphens are unreserved characters in a URL query, so a genreCode containing them goes
        ' into the string without escaping.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=shinmai-shufu&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' 新米ママ and プレママ both end in ママ, but their file names and genreCodes differ, so each keeps its
    ''' own file.
    ''' </summary>
    Private Sub 新米ママランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新米ママランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿新米ママランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=shinmai-mama&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The genreCode workingmother is written as one word with no hyphen, unlike shinmai-mama and
    ''' pure-mama in the handlers around it. Each code is copied as written.
    ''' </summary>
    Private Sub ワーキングマザーランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ワーキングマザーランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ワーキングマザーランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=workingmother&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The menu item, the method name and the file name all use プレママ. The genreCode pure-mama is
    ''' its own literal and is sent as written.
    ''' </summary>
    Private Sub プレママランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles プレママランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿プレママランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=pure-mama&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The Handles clause is the only link between the ベビ待ち menu item and this code. A menu item
    ''' with no such clause would do nothing when clicked.
    ''' </summary>
    Private Sub ベビ待ちランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ベビ待ちランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ベビ待ちランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=bebimachi&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' 結婚準備, 結婚生活 and 国際結婚 share the word 結婚 but have separate handlers, files and genreCodes. A
    ''' change to one does not carry over to the others.
    ''' </summary>
    Private Sub 結婚準備ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 結婚準備ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿結婚準備ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kekkonjunbi&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Clicking 結婚生活 right after 結婚準備 first runs the reset and reload again, so the second genre
    ''' does not start from the first one's state left by Button555_Click.
    ''' </summary>
    Private Sub 結婚生活ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 結婚生活ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿結婚生活ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kekkonseikatsu&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The genreCode kokusaikekkon ends with kekkon, as do kekkonjunbi and kekkonseikatsu begin
    ''' with it. Search for the full code to find one genre.
    ''' </summary>
    Private Sub 国際結婚ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 国際結婚ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿国際結婚ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kokusaikekkon&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The file name puts a full-width underscore between 妊娠 and 出産, which the menu item's name
    ''' does not have. Use this string, not the menu text, to locate the file.
    ''' </summary>
    Private Sub 妊娠出産ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 妊娠出産ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿妊娠＿出産ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=matanity&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The file name keeps ブログ from the menu text. Searching for 婚活ブログランキング matches this handler's
    ''' menu item, method and file name.
    ''' </summary>
    Private Sub 婚活ブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 婚活ブログランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿婚活ブログランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=konkatsu&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The file name is 子育てパパブログ, with ブログ added, while the menu item and method say only 子育てパパ.
    ''' The file is found by this string.
    ''' </summary>
    Private Sub 子育てパパランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 子育てパパランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿子育てパパブログランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kosodatepapa&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' 食べ歩き starts the food genres; their handlers differ from the ones above only in file name and
    ''' genreCode.
    ''' </summary>
    Private Sub 食べ歩きランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 食べ歩きランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿食べ歩きランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=tabearuki&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' As in every handler, the reset and reload run before Path is set. Any Path they depend on is
    ''' the previous genre's, not モグモグブログ.
    ''' </summary>
    Private Sub モグモグブログランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles モグモグブログランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿モグモグブログランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=mogumogu&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' A full-width underscore separates 料理 and レシピ in the file name, though the menu item's name
    ''' joins them directly.
    ''' </summary>
    Private Sub 料理レシピランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 料理レシピランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        ' Renaming this file on disk without the full-width ＿ would make Path point to a file that
        ' no longer exists under that name.
        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿料理＿レシピランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=cooking&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' As with 料理＿レシピ, the file name splits お酒 and ワイン with a full-width underscore that the menu
    ''' name lacks.
    ''' </summary>
    Private Sub お酒ワインランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles お酒ワインランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿お酒＿ワインランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=licor&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' If Button555_Click raises an unhandled error, the Resume Next here swallows it. The menu
    ''' click then ends without any message from this method.
    ''' </summary>
    Private Sub スイーツランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles スイーツランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿スイーツランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=sweets&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' B is a half-width letter at the start of the genre part, and 級 follows directly. The file
    ''' name must keep that half-width B.
    ''' </summary>
    Private Sub B級グルメランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B級グルメランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿B級グルメランキング５００ＩＤ.txt"
        ' For the food genres, appending page 1 to this prefix would read
        ' "...genreCode=b-gourmet&page=1", and only the part after genreCode= changes between
        ' them.
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=b-gourmet&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' カレー and ラーメン use the English genreCodes curry and noodle, while the file names keep the
    ''' katakana.
    ''' </summary>
    Private Sub カレーランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles カレーランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿カレーランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=curry&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The file name says ラーメン while the genreCode is noodle. Only the presence of both in this
    ''' method connects them.
    ''' </summary>
    Private Sub ラーメンランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ラーメンランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ラーメンランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=noodle&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' OL is half-width while ランチ and the rest are full-width katakana. The file name must match
    ''' that mix exactly.
    ''' </summary>
    Private Sub OLランチランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OLランチランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿OLランチランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=ol-lunch&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Because Path is replaced just before Button555_Click, a Path left by the Label22 step never
    ''' reaches Button555_Click for this genre.
    ''' </summary>
    Private Sub カフェランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles カフェランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿カフェランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=cafe&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' おうちゴハン mixes hiragana and katakana. The file name must keep the same characters, since a
    ''' form written all in one script is a different name.
    ''' </summary>
    Private Sub おうちゴハンランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles おうちゴハンランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿おうちゴハンランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=ouchigohan&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The お before 弁当 is part of the file name, so ペタＩＤ＿弁当ランキング５００ＩＤ.txt would be a different
    ''' file.
    ''' </summary>
    Private Sub お弁当ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles お弁当ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿お弁当ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=obento&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The genre part here is the shortest in the file, but the folder, prefix and suffix around it
    ''' are the same as in every other handler.
    ''' </summary>
    Private Sub パンランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles パンランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿パンランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=bread&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' ネイル, ビューティー, ダイエット and ファッション follow the same pattern. Only the Handles clause, file name
    ''' and genreCode set one apart from another.
    ''' </summary>
    Private Sub ネイルランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ネイルランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ネイルランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=nail&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The long vowel marks in ビューティー are part of the file name. A spelling without them points to
    ''' a different file.
    ''' </summary>
    Private Sub ビューティーランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ビューティーランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ビューティーランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=beauty&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The sender passed on is the ダイエット menu item. Any called handler that checks sender sees this
    ''' item.
    ''' </summary>
    Private Sub ダイエットランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ダイエットランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ダイエットランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=diet&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' ファッション and プチプラ are separate menu items. Each one passes its own item as sender to the four
    ''' calls.
    ''' </summary>
    Private Sub ファッションランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ファッションランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ファッションランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=fashion&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' プチプラ in the file name pairs with petit-price in the query. The two strings share no
    ''' characters, so they are linked only by this method.
    ''' </summary>
    Private Sub プチプラランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles プチプラランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿プチプラランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=petit-price&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' クラウンジュエル is written as one word in both the menu name and the file name, and crownjewel is
    ''' one word in the query.
    ''' </summary>
    Private Sub クラウンジュエルランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles クラウンジュエルランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿クラウンジュエルランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=crownjewel&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' 神戸 is kanji in the file name while the genreCode spells kobecollection. Keep both literals
    ''' when editing this genre.
    ''' </summary>
    Private Sub 神戸コレクションランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 神戸コレクションランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿神戸コレクションランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kobecollection&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Pureblog is half-width with a capital P in the file name, and the genreCode is lowercase
    ''' pureblog. On Windows the file part matches case-insensitively, but it must stay half-width.
    ''' </summary>
    Private Sub Pureblogランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pureblogランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿Pureblogランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=pureblog&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' After this handler, Path and datadownload hold the アロマ values. Any later code that reads
    ''' them without another menu click gets these.
    ''' </summary>
    Private Sub アロマランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アロマランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿アロマランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=aroma&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' 着物和装 appears unchanged in the menu name and the file name, with no underscore between 着物 and
    ''' 和装, unlike several other two-part genres.
    ''' </summary>
    Private Sub 着物和装ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 着物和装ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿着物和装ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=kimono&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The entertainment genres start here and follow the same steps. Their names in the menu, the
    ''' file and the query vary independently.
    ''' </summary>
    Private Sub 芸能情報ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 芸能情報ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿芸能情報ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=geinou&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' With On Error Resume Next active, an error in the string assignments below would leave Err
    ''' set for any later check in this method. No such check follows here.
    ''' </summary>
    Private Sub ゴシップランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ゴシップランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ゴシップランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=gossip&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' ニュース全般 keeps 全般 in the file name, while the genreCode is just news.
    ''' </summary>
    Private Sub ニュース全般ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ニュース全般ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ニュース全般ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=news&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' アイドル情報 and ネットアイドル both contain アイドル, but their files differ: one is アイドル情報ランキング, the other
    ''' ネットアイドルランキング.
    ''' </summary>
    Private Sub アイドル情報ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アイドル情報ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿アイドル情報ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=idle&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' 演劇 uses the genreCode engki. The string goes into the query as written, so editing it
    ''' changes which genre page is requested.
    ''' </summary>
    Private Sub 演劇ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 演劇ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿演劇ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=engki&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' お笑い keeps the leading お in the file name, just as お弁当 and お酒 do.
    ''' </summary>
    Private Sub お笑いランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles お笑いランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿お笑いランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=owarai&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The file name inserts a full-width underscore between 韓流スター and ドラマ, which the menu item's
    ''' name writes as one run.
    ''' </summary>
    Private Sub 韓流スタードラマランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 韓流スタードラマランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿韓流スター＿ドラマランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=hanryustar&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' 声優 pairs with the genreCode radioactor. As with the others, both strings are fixed here and
    ''' nothing maps one to the other.
    ''' </summary>
    Private Sub 声優ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 声優ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿声優ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=radioactor&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' 元芸能人 and 芸能情報 both contain 芸能. Searching for the file name needs the whole genre part to
    ''' pick out one of them.
    ''' </summary>
    Private Sub 元芸能人ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 元芸能人ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿元芸能人ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=moto-geinoujin&page="

        Call Button555_Click(sender, e)
    End Sub

    ''' <summary>
    ''' テレビ出演経験者 is one of the longer genre parts, and the whole Path still follows the same folder,
    ''' ペタＩＤ＿ prefix and ランキング５００ＩＤ.txt suffix.
    ''' </summary>
    Private Sub テレビ出演経験者ランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles テレビ出演経験者ランキング１５００位ToolStripMenuItem.Click
        On Error Resume Next
        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿テレビ出演経験者ランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=tvsyutsuen&page="

        Call Button555_Click(sender, e)
    End Sub

    Private Sub ネットアイドルランキング１５００位ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ネットアイドルランキング１５００位ToolStripMenuItem.Click
        ' The blank line after this statement changes nothing. Resume Next covers every statement
        ' that follows in this method, including the final call.
        On Error Resume Next

        Call shokisetei_Click(sender, e)
        Call yomikomi_Click(sender, e)
        Call Label22_Click(sender, e)

        Path = MyDocumentfilePath & "\deleteAmeID\" & "ペタＩＤ＿ネットアイドルランキング５００ＩＤ.txt"
        datadownload = "http://ranking.ameba.jp/genre/detail?genreCode=net-idle&page="

        ' This is the last statement before End Sub, so Path and datadownload keep the ネットアイドル
        ' values after the method returns.
        Call Button555_Click(sender, e)

    End Sub


End Class
