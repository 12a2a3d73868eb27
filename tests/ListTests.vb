''' <summary>Each ID-list job through its menu item, reading the list file it writes.</summary>
Public Class ListTests

    <Fact>
    Public Sub GenreRankingListsItsBlogs()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            ' Because RunList deletes the file first, the lines come only from this run. Blank
            ' lines are dropped, leaving startpagepeta and 25 ids.
            Dim list As String() = d.RunList(d.Form.ダメ女ランキング１５００位ToolStripMenuItem, "ペタＩＤ＿ダメ女ランキング５００ＩＤ.txt")
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("dame", 25)), list)
        End Using
    End Sub

    <Fact>
    Public Sub MonthlyAndDailyOverallRankings()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            ' The monthly and daily rankings come from different menu items and files, each giving
            ' 45 ids.
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("monthly", 45)), d.RunList(d.Form.全てのジャンル１１００００ブログに足あとペタToolStripMenuItem, "ペタＩＤ＿月間総合ランキング１０００ＩＤ.txt"))
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("daily", 45)), d.RunList(d.Form.全てのジャンル１０００１２００００ブログに足あとペタToolStripMenuItem, "ペタＩＤ＿デイリー総合ランキング１０００ＩＤ.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub ReceivedGivenAndTodaysPetaLists()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            ' This run before login is not checked, and only the run after login is asserted.
            d.Click(d.Form.ToolStripMenuItem37)
            d.LogInAsAlice()
            ' The received and given lists are joined and searched as text, because their lines
            ' hold ids between > and <, not bare ids.
            Dim received As String = String.Join(vbLf, d.RunList(d.Form.ToolStripMenuItem38, "ついたペタ２０名分ＩＤ.txt"))
            Assert.Contains(">visitor20<", received)
            ' The received list holds twenty names, so visitor20 is present and visitor21 is not.
            Assert.DoesNotContain("visitor21", received)
            Dim given As String = String.Join(vbLf, d.RunList(d.Form.ToolStripMenuItem61, "つけたペタ４０名分ＩＤ.txt"))
            Assert.Contains(">given25<", given)
            Dim today As String = String.Join(vbLf, d.RunList(d.Form.ToolStripMenuItem37, "今日ついたペタに感謝のペタ返しＩＤ.txt"))
            ' The today job reports in a dialog how many petas arrived today, 8 here, and the
            ' driver records that dialog.
            Assert.True(d.SeenText("今日ついた　8　ペタに感謝のペタ返しをします。"))
            Assert.Contains(">visitor08<", today)
        End Using
    End Sub

    <Fact>
    Public Sub MyReadersAndTheBlogsIRead()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            d.LogInAsAlice()
            ' Readers come to 35 over the paged list, and followed blogs come to 25.
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("fan", 35)), d.RunList(d.Form.自分の読者リストToolStripMenuItem, "ペタＩＤ＿自分の読者リストＩＤ.txt"))
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("blogger", 25)), d.RunList(d.Form.読者になったブログ一覧ペタToolStripMenuItem, "読者になったブログ一覧ＩＤ.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub AmembersApprovedAndApplied()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            d.LogInAsAlice()
            ' Approved amembers come to 15 and applied-to ones to 12.
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("friend", 15)), d.RunList(d.Form.ToolStripMenuItem43, "アメンバー承認した人ＩＤ.txt"))
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("senpai", 12)), d.RunList(d.Form.ToolStripMenuItem44, "アメンバーに申請した人ＩＤ.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub AnotherBlogsReadersAndAmembersFromThePageShown()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            ' The other-blog jobs read the page WebBrowser4 shows, so a link to bob's blog is
            ' followed first.
            d.FollowLink("/bob/")
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("bobfan", 35)), d.RunList(d.Form.ToolStripMenuItem46, "ペタＩＤ＿他人の読者リストＩＤ.txt"))
            ' Each job leaves bob's page, so the page is shown again before the next job.
            d.Show("http://ameblo.jp/bob/")
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("bobfriend", 25)), d.RunList(d.Form.ToolStripMenuItem47, "ペタＩＤ＿他人の承認したアメンバーＩＤ.txt"))
            d.Show("http://ameblo.jp/bob/")
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("bobsenpai", 22)), d.RunList(d.Form.ToolStripMenuItem48, "ペタＩＤ＿他人の承認してくれたアメンバーＩＤ.txt"))
            ' An entry page of bob's blog must give the same 22 ids as his top page.
            d.Show("http://ameblo.jp/bob/entry-1.html")
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("bobsenpai", 22)), d.RunList(d.Form.ToolStripMenuItem48, "ペタＩＤ＿他人の承認してくれたアメンバーＩＤ.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub GroupMembersFromTheGroupPageShown()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            d.Show("http://group.ameba.jp/")
            ' The group page is reached by following a link from the group top page, and its job
            ' lists 40 members.
            d.FollowLink("/group/g1001/")
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("member", 40)), d.RunList(d.Form.group_ToolStripMenuItem, "ペタＩＤ＿グルっぽＩＤ.txt"))
            d.Show("http://group.ameba.jp/group/g1002/")
            ' ToolStripButton19 runs the group job on the page shown and writes to the same file
            ' name.
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("otaku", 12)), d.RunList(d.Form.ToolStripButton19, "ペタＩＤ＿グルっぽＩＤ.txt"))
        End Using
    End Sub

    <Fact>
    Public Sub NowFollowersAndFollowing()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            d.LogInAsAlice()
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("follower", 25)), d.RunList(d.Form.nowペタToolStripMenuItem, "ペタＩＤ＿フォローされている人.txt"))
            ' RunList strips blank lines, so only checking the raw lines proves that the file
            ' itself has none.
            Assert.DoesNotContain("", File.ReadAllLines(Driver.DataFolder & "\ペタＩＤ＿フォローされている人.txt"))
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("star", 25)), d.RunList(d.Form.なうペタToolStripMenuItem, "ペタＩＤ＿フォローしている人.txt"))
            Assert.DoesNotContain("", File.ReadAllLines(Driver.DataFolder & "\ペタＩＤ＿フォローしている人.txt"))
            ' The toolbar button must produce the same following list as the menu item.
            Assert.Equal({"startpagepeta"}.Concat(Driver.Ids("star", 25)), d.RunList(d.Form.ToolStripButton7, "ペタＩＤ＿フォローしている人.txt"))
        End Using
    End Sub

End Class
