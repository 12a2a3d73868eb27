''' <summary>The rules every list job rests on: exclusion, paging, and a fresh work file per run.</summary>
Public Class ListRuleTests

    <Fact>
    Public Sub AnIdInTheExclusionListIsMissingFromTheList()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            ' The exclusion window opens from this menu item, and its Button1 saves the typed
            ' list.
            d.Click(d.Form.ペタ除外者リストToolStripMenuItem)
            Dim window As jyogaishori1 = Application.OpenForms.OfType(Of jyogaishori1)().Single()
            ' Every generated id has two digits, so "dame1" matches no id. The expected list keeps
            ' dame10 to dame19, which shows that entries match whole ids, not prefixes.
            window.TextBox1.Text = "dame03" & vbCrLf & "dame17" & vbCrLf & "dame1"
            window.Button1.PerformClick()
            Dim list As String() = d.RunList(d.Form.ダメ女ランキング１５００位ToolStripMenuItem, "ペタＩＤ＿ダメ女ランキング５００ＩＤ.txt")
            ' Each list file opens with the fixed line startpagepeta, then the ids in site order,
            ' less dame03 and dame17.
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("dame", 25).Except({"dame03", "dame17"})), list)
            d.Click(d.Form.ペタ除外者リストToolStripMenuItem)
            window = Application.OpenForms.OfType(Of jyogaishori1)().Single()
            ' Emptying and saving the exclusion list brings all 25 ids back on the next run.
            window.TextBox1.Text = ""
            window.Button1.PerformClick()
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("dame", 25)), d.RunList(d.Form.ダメ女ランキング１５００位ToolStripMenuItem, "ペタＩＤ＿ダメ女ランキング５００ＩＤ.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub PagingStopsAtThePageWithoutTheNextLink()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            d.LogInAsAlice()
            d.RunList(d.Form.自分の読者リストToolStripMenuItem, "ペタＩＤ＿自分の読者リストＩＤ.txt")
            ' The reader list spans two pages, and the run must stop on page 2, the first without
            ' a next link, leaving WebBrowser4 showing it.
            Assert.Equal("http://blog.ameba.jp/ucs/reader/readerlist.do?pageID=2", d.Form.WebBrowser4.Url.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub ASecondRunDoesNotCarryTheFirstRunsIds()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            ' RunList deletes the file before each run, but the work file must also start fresh.
            ' The second file may hold only its 25 rankers, with none of the first run's ids.
            d.RunList(d.Form.ダメ女ランキング１５００位ToolStripMenuItem, "ペタＩＤ＿ダメ女ランキング５００ＩＤ.txt")
            Dim second As String() = d.RunList(d.Form.小悪魔ランキング１５００位ToolStripMenuItem, "ペタＩＤ＿小悪魔ランキング５００ＩＤ.txt")
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("ranker", 25)), second)
        End Using
    End Sub

End Class
