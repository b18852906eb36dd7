<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLockScreen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelMsg = New System.Windows.Forms.Label()
        Me.TextBoxPass = New System.Windows.Forms.TextBox()
        Me.ButtonUnlock = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelMsg
        '
        Me.LabelMsg.AutoSize = True
        Me.LabelMsg.ForeColor = System.Drawing.Color.White
        Me.LabelMsg.Location = New System.Drawing.Point(40, 40)
        Me.LabelMsg.Text = "计算机已锁定，请输入解锁密码："
        '
        'TextBoxPass
        '
        Me.TextBoxPass.Location = New System.Drawing.Point(40, 70)
        Me.TextBoxPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPass.Size = New System.Drawing.Size(200, 21)
        '
        'ButtonUnlock
        '
        Me.ButtonUnlock.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonUnlock.Location = New System.Drawing.Point(250, 69)
        Me.ButtonUnlock.Text = "解锁"
        '
        'FormLockScreen
        '
        Me.AcceptButton = Me.ButtonUnlock
        Me.BackColor = System.Drawing.Color.Black
        Me.Controls.Add(Me.LabelMsg)
        Me.Controls.Add(Me.TextBoxPass)
        Me.Controls.Add(Me.ButtonUnlock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ShowInTaskbar = False
        Me.Text = "锁定计算机"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents LabelMsg As System.Windows.Forms.Label
    Friend WithEvents TextBoxPass As System.Windows.Forms.TextBox
    Friend WithEvents ButtonUnlock As System.Windows.Forms.Button
End Class
