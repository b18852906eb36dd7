<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormQuery
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListBoxSites = New System.Windows.Forms.ListBox()
        Me.ButtonGo = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListBoxSites
        '
        Me.ListBoxSites.Items.AddRange(New Object() {"http://www.baidu.com", "http://www.sina.com.cn", "http://www.qq.com", "http://www.163.com", "http://www.taobao.com"})
        Me.ListBoxSites.Location = New System.Drawing.Point(12, 12)
        Me.ListBoxSites.Size = New System.Drawing.Size(260, 120)
        '
        'ButtonGo
        '
        Me.ButtonGo.Location = New System.Drawing.Point(197, 140)
        Me.ButtonGo.Text = "打开"
        '
        'FormQuery
        '
        Me.AcceptButton = Me.ButtonGo
        Me.ClientSize = New System.Drawing.Size(284, 175)
        Me.Controls.Add(Me.ListBoxSites)
        Me.Controls.Add(Me.ButtonGo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "上网导航"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents ListBoxSites As System.Windows.Forms.ListBox
    Friend WithEvents ButtonGo As System.Windows.Forms.Button
End Class
