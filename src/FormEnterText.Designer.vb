<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEnterText
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBoxText = New System.Windows.Forms.TextBox()
        Me.CheckBoxColorMode = New System.Windows.Forms.CheckBox()
        Me.ButtonColor0 = New System.Windows.Forms.Button()
        Me.ButtonColor1 = New System.Windows.Forms.Button()
        Me.ButtonColor2 = New System.Windows.Forms.Button()
        Me.ButtonColor3 = New System.Windows.Forms.Button()
        Me.CheckBoxLunKuoXian = New System.Windows.Forms.CheckBox()
        Me.ButtonColor4 = New System.Windows.Forms.Button()
        Me.ButtonFont = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.SuspendLayout()
        '
        'TextBoxText
        '
        Me.TextBoxText.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxText.Multiline = True
        Me.TextBoxText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxText.Size = New System.Drawing.Size(460, 200)
        '
        'CheckBoxColorMode
        '
        Me.CheckBoxColorMode.Location = New System.Drawing.Point(12, 225)
        Me.CheckBoxColorMode.Size = New System.Drawing.Size(60, 24)
        Me.CheckBoxColorMode.Text = "单色"
        '
        'ButtonColor0
        '
        Me.ButtonColor0.Location = New System.Drawing.Point(75, 225)
        Me.ButtonColor0.Size = New System.Drawing.Size(40, 24)
        '
        'ButtonColor1
        '
        Me.ButtonColor1.Location = New System.Drawing.Point(150, 225)
        Me.ButtonColor1.Size = New System.Drawing.Size(40, 24)
        Me.ButtonColor1.Text = "渐变"
        '
        'ButtonColor2
        '
        Me.ButtonColor2.Location = New System.Drawing.Point(195, 225)
        Me.ButtonColor2.Size = New System.Drawing.Size(40, 24)
        Me.ButtonColor2.Text = "渐变"
        '
        'ButtonColor3
        '
        Me.ButtonColor3.Location = New System.Drawing.Point(240, 225)
        Me.ButtonColor3.Size = New System.Drawing.Size(40, 24)
        Me.ButtonColor3.Text = "渐变"
        '
        'CheckBoxLunKuoXian
        '
        Me.CheckBoxLunKuoXian.Location = New System.Drawing.Point(310, 225)
        Me.CheckBoxLunKuoXian.Size = New System.Drawing.Size(70, 24)
        Me.CheckBoxLunKuoXian.Text = "轮廓线"
        '
        'ButtonColor4
        '
        Me.ButtonColor4.Location = New System.Drawing.Point(385, 225)
        Me.ButtonColor4.Size = New System.Drawing.Size(40, 24)
        '
        'ButtonFont
        '
        Me.ButtonFont.Location = New System.Drawing.Point(12, 262)
        Me.ButtonFont.Text = "字体..."
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(316, 262)
        Me.ButtonOK.Text = "确定"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(397, 262)
        Me.ButtonCancel.Text = "取消"
        '
        'FormEnterText
        '
        Me.AcceptButton = Me.ButtonOK
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(484, 297)
        Me.Controls.Add(Me.TextBoxText)
        Me.Controls.Add(Me.CheckBoxColorMode)
        Me.Controls.Add(Me.ButtonColor0)
        Me.Controls.Add(Me.ButtonColor1)
        Me.Controls.Add(Me.ButtonColor2)
        Me.Controls.Add(Me.ButtonColor3)
        Me.Controls.Add(Me.CheckBoxLunKuoXian)
        Me.Controls.Add(Me.ButtonColor4)
        Me.Controls.Add(Me.ButtonFont)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "桌面文字编辑"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents TextBoxText As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxColorMode As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonColor0 As System.Windows.Forms.Button
    Friend WithEvents ButtonColor1 As System.Windows.Forms.Button
    Friend WithEvents ButtonColor2 As System.Windows.Forms.Button
    Friend WithEvents ButtonColor3 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxLunKuoXian As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonColor4 As System.Windows.Forms.Button
    Friend WithEvents ButtonFont As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
End Class
