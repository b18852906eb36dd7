<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormBoard
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBoard))
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.TimerCM = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStripMain = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.实用查询ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.皮肤1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.皮肤2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.日程提醒ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.闹铃ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripSeparator()
        Me.桌面解锁密码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.最小化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.panTextArea = New System.Windows.Forms.Panel()
        Me.ComboBoxWallPaper = New System.Windows.Forms.ComboBox()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ButtonSearch = New System.Windows.Forms.Button()
        Me.TextBoxSearChText = New System.Windows.Forms.TextBox()
        Me.ContextMenuStripMain.SuspendLayout()
        Me.panTextArea.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle.Font = New System.Drawing.Font("隶书", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle.Location = New System.Drawing.Point(19, 21)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(239, 37)
        Me.lblTitle.TabIndex = 4
        Me.lblTitle.Text = "桌面记事信息"
        Me.lblTitle.Visible = False
        '
        'TimerCM
        '
        Me.TimerCM.Enabled = True
        Me.TimerCM.Interval = 10000
        '
        'ContextMenuStripMain
        '
        Me.ContextMenuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemEdit, Me.ToolStripSeparator1, Me.实用查询ToolStripMenuItem, Me.ToolStripMenuItem21, Me.ToolStripMenuItem20, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem1, Me.最小化ToolStripMenuItem, Me.ToolStripMenuItem2, Me.退出ToolStripMenuItem})
        Me.ContextMenuStripMain.Name = "ContextMenuStrip1"
        Me.ContextMenuStripMain.Size = New System.Drawing.Size(153, 188)
        '
        'ToolStripMenuItemEdit
        '
        Me.ToolStripMenuItemEdit.Name = "ToolStripMenuItemEdit"
        Me.ToolStripMenuItemEdit.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItemEdit.Text = "桌面文字编辑"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        '实用查询ToolStripMenuItem
        '
        Me.实用查询ToolStripMenuItem.Name = "实用查询ToolStripMenuItem"
        Me.实用查询ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.实用查询ToolStripMenuItem.Text = "上网导航"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(149, 6)
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem20.Text = "锁定计算机"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(149, 6)
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem6, Me.ToolStripMenuItemSearch, Me.ToolStripMenuItem7, Me.ToolStripMenuItem3, Me.ToolStripMenuItem5, Me.日程提醒ToolStripMenuItem, Me.闹铃ToolStripMenuItem, Me.ToolStripMenuItem19, Me.桌面解锁密码ToolStripMenuItem, Me.ToolStripMenuItem22})
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem24.Text = "设置"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem18, Me.皮肤1ToolStripMenuItem, Me.皮肤2ToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItem4.Text = "皮肤"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItem18.Text = "无"
        '
        '皮肤1ToolStripMenuItem
        '
        Me.皮肤1ToolStripMenuItem.Name = "皮肤1ToolStripMenuItem"
        Me.皮肤1ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.皮肤1ToolStripMenuItem.Text = "铅笔"
        '
        '皮肤2ToolStripMenuItem
        '
        Me.皮肤2ToolStripMenuItem.Name = "皮肤2ToolStripMenuItem"
        Me.皮肤2ToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.皮肤2ToolStripMenuItem.Text = "米老鼠"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItem6.Text = "透明度"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItem8.Text = "100%"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItem9.Text = "90%"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItem10.Text = "80%"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItem11.Text = "70%"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItem12.Text = "60%"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItem13.Text = "50%"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItem14.Text = "40%"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItem15.Text = "30%"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItem16.Text = "20%"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItem17.Text = "10%"
        '
        'ToolStripMenuItemSearch
        '
        Me.ToolStripMenuItemSearch.Name = "ToolStripMenuItemSearch"
        Me.ToolStripMenuItemSearch.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItemSearch.Text = "隐藏桌面搜索"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItem7.Text = "显示文字背景"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(151, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItem5.Text = "桌面壁纸自动换"
        '
        '日程提醒ToolStripMenuItem
        '
        Me.日程提醒ToolStripMenuItem.Name = "日程提醒ToolStripMenuItem"
        Me.日程提醒ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.日程提醒ToolStripMenuItem.Text = "日程提醒"
        '
        '闹铃ToolStripMenuItem
        '
        Me.闹铃ToolStripMenuItem.Name = "闹铃ToolStripMenuItem"
        Me.闹铃ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.闹铃ToolStripMenuItem.Text = "闹铃"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(151, 6)
        '
        '桌面解锁密码ToolStripMenuItem
        '
        Me.桌面解锁密码ToolStripMenuItem.Name = "桌面解锁密码ToolStripMenuItem"
        Me.桌面解锁密码ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.桌面解锁密码ToolStripMenuItem.Text = "桌面解锁密码"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItem22.Text = "定时关机"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(149, 6)
        '
        '最小化ToolStripMenuItem
        '
        Me.最小化ToolStripMenuItem.Name = "最小化ToolStripMenuItem"
        Me.最小化ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.最小化ToolStripMenuItem.Text = "最小化"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(149, 6)
        '
        '退出ToolStripMenuItem
        '
        Me.退出ToolStripMenuItem.Name = "退出ToolStripMenuItem"
        Me.退出ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.退出ToolStripMenuItem.Text = "退出"
        '
        'panTextArea
        '
        Me.panTextArea.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.panTextArea.Controls.Add(Me.lblTitle)
        Me.panTextArea.Location = New System.Drawing.Point(37, 41)
        Me.panTextArea.Name = "panTextArea"
        Me.panTextArea.Size = New System.Drawing.Size(381, 250)
        Me.panTextArea.TabIndex = 0
        Me.panTextArea.Visible = False
        '
        'ComboBoxWallPaper
        '
        Me.ComboBoxWallPaper.FormattingEnabled = True
        Me.ComboBoxWallPaper.Location = New System.Drawing.Point(459, 29)
        Me.ComboBoxWallPaper.Name = "ComboBoxWallPaper"
        Me.ComboBoxWallPaper.Size = New System.Drawing.Size(121, 31)
        Me.ComboBoxWallPaper.TabIndex = 1
        Me.ComboBoxWallPaper.Visible = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStripMain
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "360桌面秘书"
        Me.NotifyIcon1.Visible = True
        '
        'ButtonSearch
        '
        Me.ButtonSearch.BackColor = System.Drawing.Color.SteelBlue
        Me.ButtonSearch.Font = New System.Drawing.Font("宋体", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonSearch.ForeColor = System.Drawing.Color.Fuchsia
        Me.ButtonSearch.Location = New System.Drawing.Point(324, 14)
        Me.ButtonSearch.Name = "ButtonSearch"
        Me.ButtonSearch.Size = New System.Drawing.Size(75, 24)
        Me.ButtonSearch.TabIndex = 1
        Me.ButtonSearch.Text = "百度搜索"
        Me.ButtonSearch.UseVisualStyleBackColor = False
        '
        'TextBoxSearChText
        '
        Me.TextBoxSearChText.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSearChText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxSearChText.Location = New System.Drawing.Point(70, 14)
        Me.TextBoxSearChText.Name = "TextBoxSearChText"
        Me.TextBoxSearChText.Size = New System.Drawing.Size(248, 23)
        Me.TextBoxSearChText.TabIndex = 0
        '
        'FormBoard
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImage = My.Resources.Resources.Pencil
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(421, 294)
        Me.ContextMenuStrip = Me.ContextMenuStripMain
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBoxSearChText)
        Me.Controls.Add(Me.panTextArea)
        Me.Controls.Add(Me.ButtonSearch)
        Me.Controls.Add(Me.ComboBoxWallPaper)
        Me.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormBoard"
        Me.ShowInTaskbar = False
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.ContextMenuStripMain.ResumeLayout(False)
        Me.panTextArea.ResumeLayout(False)
        Me.panTextArea.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents TimerCM As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStripMain As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 实用查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 最小化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents panTextArea As System.Windows.Forms.Panel
    Friend WithEvents ComboBoxWallPaper As System.Windows.Forms.ComboBox
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ButtonSearch As System.Windows.Forms.Button
    Friend WithEvents TextBoxSearChText As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 皮肤1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 皮肤2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 日程提醒ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 闹铃ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 桌面解锁密码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
