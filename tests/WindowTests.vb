''' <summary>The main window's own controls: settings tab, about box, exit.</summary>
Public Class WindowTests

    <Fact>
    Public Sub SettingsTabAndAboutBox()
        Using d As New Driver()
            d.Click(d.Form.ToolStripButton13)
            ' ToolStripButton13 must switch to the settings tab.
            Assert.Same(d.Form.TabPage2, d.Form.TabControl1.SelectedTab)
            d.Click(d.Form.ToolStripButton16)
            Dim about As AboutBox2 = Application.OpenForms.OfType(Of AboutBox2)().Single()
            ' The about box shows the version of Form1's own assembly.
            Assert.Equal("バージョン " & GetType(Form1).Assembly.GetName().Version.ToString(), about.LabelVersion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksAndClosesOnlyWhenConfirmed()
        ' The xdg-open stub appends to this log, so deleting it means OpenedAddresses counts only
        ' this test's addresses.
        File.Delete("xdg-open.log")
        Using d As New Driver()
            d.Answer = DialogResult.No
            ' A No answer must leave the form open.
            d.Click(d.Form.ToolStripButton3)
            Assert.False(d.Form.IsDisposed)
            d.Answer = DialogResult.Yes
            d.Click(d.Form.ToolStripButton3)
            Assert.True(d.SeenText("本当に終了しますか？"))
            Assert.True(d.Form.IsDisposed)
            Assert.Equal(1, d.Seen.Where(Function(s) s.Contains("正式版のご購入をお勧めいたします")).Count())
            Assert.Equal({"http://tool-maker.example/petacleaner_kesitarou_home/"}, d.OpenedAddresses(1))
        End Using
    End Sub

    <Fact>
    Public Sub WebLinksOpenTheirAddressInTheBrowser()
        File.Delete("xdg-open.log")
        Using d As New Driver()
            d.Click(d.Form.ToolStripButton10)
            d.OpenedAddresses(1)
            ' OnLinkClicked is protected, so it is invoked through reflection. The log then holds
            ' both addresses in click order.
            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d.Form.LinkLabel2, {New LinkLabelLinkClickedEventArgs(Nothing)})
            Assert.Equal({"http://mail.tool-maker.example/postmail/postmail.php", "http://tool-home.example/"}, d.OpenedAddresses(2))
        End Using
    End Sub

End Class
