<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormWallPaper
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListBoxPictures = New System.Windows.Forms.ListBox()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.NumericUpDownMinutes = New System.Windows.Forms.NumericUpDown()
        Me.RadioButtonCenter = New System.Windows.Forms.RadioButton()
        Me.RadioButtonStretch = New System.Windows.Forms.RadioButton()
        Me.CheckBoxOn = New System.Windows.Forms.CheckBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.NumericUpDownMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBoxPictures
        '
        Me.ListBoxPictures.HorizontalScrollbar = True
        Me.ListBoxPictures.Location = New System.Drawing.Point(12, 12)
        Me.ListBoxPictures.Size = New System.Drawing.Size(360, 120)
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(12, 140)
        Me.ButtonAdd.Text = "添加图片..."
        '
        'NumericUpDownMinutes
        '
        Me.NumericUpDownMinutes.Location = New System.Drawing.Point(100, 141)
        Me.NumericUpDownMinutes.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.NumericUpDownMinutes.Size = New System.Drawing.Size(60, 21)
        '
        'RadioButtonCenter
        '
        Me.RadioButtonCenter.Checked = True
        Me.RadioButtonCenter.Location = New System.Drawing.Point(175, 140)
        Me.RadioButtonCenter.Size = New System.Drawing.Size(60, 24)
        Me.RadioButtonCenter.Text = "居中"
        '
        'RadioButtonStretch
        '
        Me.RadioButtonStretch.Location = New System.Drawing.Point(240, 140)
        Me.RadioButtonStretch.Size = New System.Drawing.Size(60, 24)
        Me.RadioButtonStretch.Text = "拉伸"
        '
        'CheckBoxOn
        '
        Me.CheckBoxOn.Location = New System.Drawing.Point(12, 175)
        Me.CheckBoxOn.Size = New System.Drawing.Size(200, 24)
        Me.CheckBoxOn.Text = "按上面的分钟数自动更换壁纸"
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(297, 175)
        Me.ButtonOK.Text = "确定"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "图片|*.bmp;*.jpg;*.jpeg;*.png;*.gif"
        Me.OpenFileDialog1.Multiselect = True
        '
        'FormWallPaper
        '
        Me.AcceptButton = Me.ButtonOK
        Me.ClientSize = New System.Drawing.Size(384, 210)
        Me.Controls.Add(Me.ListBoxPictures)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Controls.Add(Me.NumericUpDownMinutes)
        Me.Controls.Add(Me.RadioButtonCenter)
        Me.Controls.Add(Me.RadioButtonStretch)
        Me.Controls.Add(Me.CheckBoxOn)
        Me.Controls.Add(Me.ButtonOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "桌面壁纸自动换"
        CType(Me.NumericUpDownMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents ListBoxPictures As System.Windows.Forms.ListBox
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownMinutes As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButtonCenter As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonStretch As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxOn As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
