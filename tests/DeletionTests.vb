''' <summary>Peta deletion (削除スタート) with its settings, stop and export, against the site stand-in.</summary>
Public Class DeletionTests

    ''' <summary>The blog petas (kind unknown) of the first history page, in page order.</summary>
    Private Shared ReadOnly FirstPageBlogPetas As String() = {"visitor01", "visitor03", "visitor05", "visitor06", "visitor08", "visitor10", "visitor11", "visitor13", "visitor15", "visitor16", "visitor18", "visitor20"}

    ''' <summary>
    ''' Opens the deletion tab and picks a one-page range and the given wait between deletions. The
    ''' items must match the combo boxes' entries exactly, including half-width katakana.
    ''' </summary>
    Private Shared Sub PrepareRun(ByVal d As Driver, ByVal wait As String)
        d.Form.TabControl1.SelectedTab = d.Form.TabPage4
        d.Form.ComboBox3.SelectedItem = "1ﾍﾟｰｼﾞﾏﾃﾞ"
        d.Form.ComboBox2.SelectedItem = wait
    End Sub

    Private Shared Function Left(ByVal site As Site.Server) As String()
        Return site.Petas.Where(Function(p) p.Owner = "alice").Select(Function(p) p.From).ToArray()
    End Function

    <Fact>
    Public Sub ARunDeletesTheBlogPetasOfThePageAndCountsThem()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            d.LogInAsAlice()
            Dim before As String() = Left(site)
            PrepareRun(d, "0秒")
            d.Form.Button2.PerformClick()
            ' The run shows a trial-version notice, which the driver's default Yes answer lets
            ' through.
            Assert.True(d.SeenText("評価版のため"))
            ' The list must hold exactly the twelve blog petas of the first page, in page order,
            ' and both labels must count 12.
            Assert.Equal(FirstPageBlogPetas, d.Form.ListBox1.Items.Cast(Of String)())
            Assert.Equal("12", d.Form.Label3.Text)
            Assert.Equal("12", d.Form.Label5.Text)
            Assert.True(d.SeenText("ペタ削除が完了いたしました。"))
            ' Only those twelve are gone from alice's petas, and bob's five remain, so the run
            ' touches only the logged-in account.
            Assert.Equal(before.Except(FirstPageBlogPetas), Left(site))
            Assert.Equal(5, site.Petas.Where(Function(p) p.Owner = "bob").Count())
        End Using
    End Sub

    <Fact>
    Public Sub NothingIsDeletedWhenNotLoggedIn()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            ' With no login, the run is expected to list nothing and leave all 50 petas in place.
            PrepareRun(d, "0秒")
            d.Form.Button2.PerformClick()
            Assert.Empty(d.Form.ListBox1.Items)
            Assert.Equal(50, site.Petas.Count)
        End Using
    End Sub

    <Fact>
    Public Sub StopDuringTheWaitsEndsTheRunEarly()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            d.LogInAsAlice()
            PrepareRun(d, "2秒")
            ' A WinForms Timer ticks on this thread while Button2's handler pumps messages during
            ' its 2-second waits. It presses stop once two ids are listed, then stops itself so it
            ' fires only once.
            Dim stopper As New Timer With {.Interval = 200}
            AddHandler stopper.Tick, Sub()
                                         If d.Form.ListBox1.Items.Count < 2 Then Return
                                         stopper.Stop()
                                         d.Form.ToolStripButton18.PerformClick()
                                     End Sub
            stopper.Start()
            d.Form.Button2.PerformClick()
            stopper.Dispose()
            Dim deleted As String() = d.Form.ListBox1.Items.Cast(Of String)().ToArray()
            ' Stop may land after one more deletion has begun, so two or three ids are allowed.
            ' They must be the page's first ids, in order.
            Assert.InRange(deleted.Length, 2, 3)
            Assert.Equal(FirstPageBlogPetas.Take(deleted.Length), deleted)
            ' Alice starts with 45 petas (50 in all less bob's 5), and each listed id removes
            ' exactly one.
            Assert.Equal(45 - deleted.Length, Left(site).Length)
        End Using
    End Sub

    <Fact>
    Public Sub CloseWhenDoneClosesTheWindowAtTheEnd()
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            d.LogInAsAlice()
            PrepareRun(d, "0秒")
            ' Choosing はい closes the window when the run ends, but the completion message is still
            ' recorded before the form is disposed.
            d.Form.ComboBox1.SelectedItem = "はい"
            d.Form.Button2.PerformClick()
            Assert.True(d.Form.IsDisposed)
            Assert.True(d.SeenText("ペタ削除が完了いたしました。"))
        End Using
    End Sub

    <Fact>
    Public Sub ExportWritesTheListedIdsOneALine()
        ' A unique temp name keeps runs apart, and the file is removed once the Using block has
        ' ended.
        Dim target As String = Path.Combine(Path.GetTempPath(), "export-" & Guid.NewGuid().ToString("N") & ".txt")
        Using site As Site.Server = Driver.StartSite(), d As New Driver()
            d.LogInAsAlice()
            PrepareRun(d, "0秒")
            d.Form.Button2.PerformClick()
            ' With SaveAs set, the driver's timer types this path into the save dialog's name box
            ' and presses Save instead of giving an answer.
            d.SaveAs = target
            d.Form.Button1.PerformClick()
            Assert.Equal(FirstPageBlogPetas, File.ReadAllLines(target))
        End Using
        File.Delete(target)
    End Sub

End Class
