<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog3評価版
    Inherits Dialog1

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Text = "評価版のため、削除できるのはブログのペタを１ページまでです。" & vbCrLf & "制限を解除した正式版のご購入をお勧めいたします。"
        '
        'Dialog3評価版
        '
        Me.Name = "Dialog3評価版"
        Me.Text = "評価版"
        Me.ResumeLayout(False)

    End Sub

End Class
