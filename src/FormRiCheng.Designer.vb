<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRiCheng
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListBoxRiCheng = New System.Windows.Forms.ListBox()
        Me.DateTimePickerTime = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxThings = New System.Windows.Forms.TextBox()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.ButtonDelete = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListBoxRiCheng
        '
        Me.ListBoxRiCheng.Location = New System.Drawing.Point(12, 12)
        Me.ListBoxRiCheng.Size = New System.Drawing.Size(360, 160)
        '
        'DateTimePickerTime
        '
        Me.DateTimePickerTime.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.DateTimePickerTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerTime.Location = New System.Drawing.Point(12, 180)
        Me.DateTimePickerTime.Size = New System.Drawing.Size(160, 21)
        '
        'TextBoxThings
        '
        Me.TextBoxThings.Location = New System.Drawing.Point(180, 180)
        Me.TextBoxThings.Size = New System.Drawing.Size(192, 21)
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(216, 210)
        Me.ButtonAdd.Text = "添加"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Location = New System.Drawing.Point(297, 210)
        Me.ButtonDelete.Text = "删除"
        '
        'FormRiCheng
        '
        Me.AcceptButton = Me.ButtonAdd
        Me.ClientSize = New System.Drawing.Size(384, 245)
        Me.Controls.Add(Me.ListBoxRiCheng)
        Me.Controls.Add(Me.DateTimePickerTime)
        Me.Controls.Add(Me.TextBoxThings)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Controls.Add(Me.ButtonDelete)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "日程提醒"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents ListBoxRiCheng As System.Windows.Forms.ListBox
    Friend WithEvents DateTimePickerTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBoxThings As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
End Class
