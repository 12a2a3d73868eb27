Public Class SiteTests

    <Fact>
    Public Sub StartShowsTheVersionNoticeAndTheNotLoggedInCheck()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            ' The version link label must show this exact text.
            Assert.Equal("(Ver1.0.1)", d.Form.LinkLabel2.Text)
            Assert.Equal("ログインしておりません", d.Form.ToolStripStatusLabel5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LogInWithTheFirstAndAnotherAccountRowAndAWrongPassword()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            ' A wrong password for bob on the second row leaves the status as not logged in.
            d.LogIn(d.Form.RadioButton22, d.Form.TextBox3, d.Form.TextBox4, "bob", "wrong")
            Assert.Equal("ログインしておりません", d.Form.ToolStripStatusLabel5.Text)
            d.LogIn(d.Form.RadioButton11, d.Form.TextBox1, d.Form.TextBox2, "alice", "alice-pass")
            ' After a successful login, the status label holds the logged-in id.
            Assert.Equal("alice", d.Form.ToolStripStatusLabel5.Text)
            ' A successful login also shows a dialog that the driver records and answers.
            Assert.True(d.SeenText("Amebaにログインしています"))
            ' Logging in on the third row switches the status to bob without logging alice out
            ' first.
            d.LogIn(d.Form.RadioButton33, d.Form.TextBox5, d.Form.TextBox6, "bob", "bob-pass")
            Assert.Equal("bob", d.Form.ToolStripStatusLabel5.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GroupTopAndNowOfficialLoadAndTheirLinksCanBeFollowed()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            ' The flag is cleared before the click, so the wait covers only this load.
            d.Form.webcompflag = False
            d.Click(d.Form.グルっぽButton20)
            d.WaitFor(Function() d.Form.webcompflag)
            Assert.Equal("http://group.ameba.jp/", d.Form.WebBrowser4.Url.ToString())
            d.FollowLink("/group/g1001/")
            Assert.Equal("http://group.ameba.jp/group/g1001/", d.Form.WebBrowser4.Url.ToString())
            d.Form.webcompflag = False
            ' This menu item opens the now official page rather than running a list job.
            d.Click(d.Form.全てのジャンル６０００１７００００ブログに足あとペタToolStripMenuItem)
            d.WaitFor(Function() d.Form.webcompflag)
            Assert.Equal("http://now.ameba.jp/now/official/", d.Form.WebBrowser4.Url.ToString())
            d.FollowLink("/bob/")
            Assert.Equal("http://now.ameba.jp/bob/", d.Form.WebBrowser4.Url.ToString())
        End Using
    End Sub

End Class
