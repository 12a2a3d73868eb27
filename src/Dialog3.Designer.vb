<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog3
    Inherits Dialog1

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Text = "Amebaにログインしておりません。" & vbCrLf & "設定タブからログインしてください。"
        '
        'Dialog3
        '
        Me.Name = "Dialog3"
        Me.Text = "ログイン確認"
        Me.ResumeLayout(False)

    End Sub

End Class
