<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUnlockPass
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelMsg = New System.Windows.Forms.Label()
        Me.TextBoxOld = New System.Windows.Forms.TextBox()
        Me.TextBoxNew1 = New System.Windows.Forms.TextBox()
        Me.TextBoxNew2 = New System.Windows.Forms.TextBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelMsg
        '
        Me.LabelMsg.Location = New System.Drawing.Point(12, 9)
        Me.LabelMsg.Size = New System.Drawing.Size(260, 36)
        Me.LabelMsg.Text = "依次输入原密码（未设置则留空）、新密码和确认新密码："
        '
        'TextBoxOld
        '
        Me.TextBoxOld.Location = New System.Drawing.Point(12, 50)
        Me.TextBoxOld.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxOld.Size = New System.Drawing.Size(260, 21)
        '
        'TextBoxNew1
        '
        Me.TextBoxNew1.Location = New System.Drawing.Point(12, 80)
        Me.TextBoxNew1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxNew1.Size = New System.Drawing.Size(260, 21)
        '
        'TextBoxNew2
        '
        Me.TextBoxNew2.Location = New System.Drawing.Point(12, 110)
        Me.TextBoxNew2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxNew2.Size = New System.Drawing.Size(260, 21)
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(197, 140)
        Me.ButtonOK.Text = "确定"
        '
        'FormUnlockPass
        '
        Me.AcceptButton = Me.ButtonOK
        Me.ClientSize = New System.Drawing.Size(284, 175)
        Me.Controls.Add(Me.LabelMsg)
        Me.Controls.Add(Me.TextBoxOld)
        Me.Controls.Add(Me.TextBoxNew1)
        Me.Controls.Add(Me.TextBoxNew2)
        Me.Controls.Add(Me.ButtonOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "桌面解锁密码"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents LabelMsg As System.Windows.Forms.Label
    Friend WithEvents TextBoxOld As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNew1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNew2 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
End Class
