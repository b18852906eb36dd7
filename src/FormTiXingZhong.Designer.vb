<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTiXingZhong
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBoxTiXing = New System.Windows.Forms.TextBox()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBoxTiXing
        '
        Me.TextBoxTiXing.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxTiXing.Multiline = True
        Me.TextBoxTiXing.ReadOnly = True
        Me.TextBoxTiXing.Size = New System.Drawing.Size(260, 100)
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(197, 120)
        Me.ButtonClose.Text = "知道了"
        '
        'FormTiXingZhong
        '
        Me.AcceptButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(284, 155)
        Me.Controls.Add(Me.TextBoxTiXing)
        Me.Controls.Add(Me.ButtonClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "日程提醒"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents TextBoxTiXing As System.Windows.Forms.TextBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
