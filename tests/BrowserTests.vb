Public Class BrowserTests

    <Fact>
    Public Sub StartCheckShowsNotLoggedInWhenNoSiteAnswers()
        Using d As New Driver()
            ' With no site answering, the start-up login check ends in the not-logged-in status.
            ' That status is also what the Driver's constructor waits for before returning.
            Assert.Equal("ログインしておりません", d.Form.ToolStripStatusLabel5.Text)
            Assert.True(d.SeenText("Amebaにログインしておりません"))
        End Using
    End Sub

    <Fact>
    Public Sub BackForwardAndRefreshMoveThroughTheLoadedPages()
        Using d As New Driver()
            For Each page As String In {"http://localhost:1/first", "http://localhost:1/second"}
                d.Form.WebBrowser4.Navigate(page)
                ' The flag is cleared after Navigate is issued and then polled, so each page
                ' finishes loading before the next starts. This leaves a two-page history for back
                ' and forward.
                d.Form.webcompflag = False
                d.WaitFor(Function() d.Form.webcompflag)
            Next
            ' Back and forward are checked by URL alone, without waiting for a completed load.
            d.Click(d.Form.ToolStripButton1)
            Assert.Equal("http://localhost:1/first", d.Form.WebBrowser4.Url.ToString())
            d.Click(d.Form.ToolStripButton2)
            Assert.Equal("http://localhost:1/second", d.Form.WebBrowser4.Url.ToString())
            ' Refresh is expected to raise the completion flag again, so the flag is cleared
            ' first; the address must stay on the second page.
            d.Form.webcompflag = False
            d.Click(d.Form.ToolStripButton4)
            d.WaitFor(Function() d.Form.webcompflag)
            Assert.Equal("http://localhost:1/second", d.Form.WebBrowser4.Url.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub StopAsksAndSetsTheStopFlagOnlyWhenConfirmed()
        Using d As New Driver()
            d.Answer = DialogResult.No
            d.Click(d.Form.ToolStripButton18)
            ' If maps Nothing to an empty string, so a No answer passes whether the flag stays
            ' Nothing or is set empty.
            Assert.Equal("", If(d.Form.ToolStripButton18teisi, ""))
            d.Answer = DialogResult.Yes
            d.Click(d.Form.ToolStripButton18)
            Assert.Equal("停止", d.Form.ToolStripButton18teisi)
            Assert.True(d.SeenText("本当に停止しますか？"))
        End Using
    End Sub

    <Fact>
    Public Sub CacheClearingRunsRunDll32()
        ' The stub RunDll32 on the PATH writes this log, and deleting it first keeps an earlier
        ' run's log from ending the wait at once.
        File.Delete("RunDll32.log")
        Using d As New Driver()
            d.Form.TabControl1.SelectedTab = d.Form.TabPage4
            d.Form.Button4.PerformClick()
            d.WaitFor(Function() File.Exists("RunDll32.log"))
            Assert.Equal("InetCpl.cpl,ClearMyTracksByProcess 8", File.ReadAllText("RunDll32.log").Trim())
        End Using
    End Sub

End Class
