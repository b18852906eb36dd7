<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPowerOff
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CheckBoxOn = New System.Windows.Forms.CheckBox()
        Me.DateTimePickerTime = New System.Windows.Forms.DateTimePicker()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CheckBoxOn
        '
        Me.CheckBoxOn.Location = New System.Drawing.Point(12, 12)
        Me.CheckBoxOn.Size = New System.Drawing.Size(80, 24)
        Me.CheckBoxOn.Text = "定时关机"
        '
        'DateTimePickerTime
        '
        Me.DateTimePickerTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePickerTime.Location = New System.Drawing.Point(100, 12)
        Me.DateTimePickerTime.ShowUpDown = True
        Me.DateTimePickerTime.Size = New System.Drawing.Size(120, 21)
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(145, 45)
        Me.ButtonOK.Text = "确定"
        '
        'FormPowerOff
        '
        Me.AcceptButton = Me.ButtonOK
        Me.ClientSize = New System.Drawing.Size(234, 80)
        Me.Controls.Add(Me.CheckBoxOn)
        Me.Controls.Add(Me.DateTimePickerTime)
        Me.Controls.Add(Me.ButtonOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "定时关机"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents CheckBoxOn As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePickerTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
End Class
