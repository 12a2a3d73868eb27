''' <summary>The main window's own controls: settings tab, about box, exit.</summary>
Public Class WindowTests

    <Fact>
    Public Sub SettingsTabAndAboutBox()
        Using d As New Driver()
            d.Click(d.Form.ToolStripButton13)
            Assert.Same(d.Form.TabPage2, d.Form.TabControl1.SelectedTab)
            d.Click(d.Form.ToolStripButton16)
            Dim about As AboutBox2 = Application.OpenForms.OfType(Of AboutBox2)().Single()
            Assert.Equal("バージョン " & GetType(Form1).Assembly.GetName().Version.ToString(), about.LabelVersion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksAndClosesOnlyWhenConfirmed()
        Using d As New Driver()
            d.Answer = DialogResult.No
            d.Click(d.Form.ToolStripButton3)
            Assert.False(d.Form.IsDisposed)
            d.Answer = DialogResult.Yes
            d.Click(d.Form.ToolStripButton3)
            Assert.True(d.SeenText("本当に終了しますか？"))
            Assert.True(d.SeenText("正式版のご購入をお勧めいたします"))
            Assert.True(d.Form.IsDisposed)
        End Using
    End Sub

End Class
