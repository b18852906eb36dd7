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
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemLock = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSkin = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSkinNone = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSkinPencil = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSkinMouse = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpacity = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpacity100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpacity90 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpacity80 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpacity70 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpacity60 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpacity50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpacity40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpacity30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpacity20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemOpacity10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemBackground = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemWallPaper = New System.Windows.Forms.ToolStripMenuItem()
        Me.日程提醒ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.闹铃ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.桌面解锁密码ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemPowerOff = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.最小化ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.退出ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.panTextArea = New System.Windows.Forms.Panel()
        Me.ComboBoxWallPaper = New System.Windows.Forms.ComboBox()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ButtonSearch = New System.Windows.Forms.Button()
        Me.TextBoxSearchText = New System.Windows.Forms.TextBox()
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
        Me.ContextMenuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemEdit, Me.ToolStripSeparator1, Me.实用查询ToolStripMenuItem, Me.ToolStripSeparator2, Me.ToolStripMenuItemLock, Me.ToolStripSeparator3, Me.ToolStripMenuItemSettings, Me.ToolStripSeparator4, Me.最小化ToolStripMenuItem, Me.ToolStripSeparator5, Me.退出ToolStripMenuItem})
        Me.ContextMenuStripMain.Name = "ContextMenuStripMain"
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(149, 6)
        '
        'ToolStripMenuItemLock
        '
        Me.ToolStripMenuItemLock.Name = "ToolStripMenuItemLock"
        Me.ToolStripMenuItemLock.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItemLock.Text = "锁定计算机"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(149, 6)
        '
        'ToolStripMenuItemSettings
        '
        Me.ToolStripMenuItemSettings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemSkin, Me.ToolStripMenuItemOpacity, Me.ToolStripMenuItemSearch, Me.ToolStripMenuItemBackground, Me.ToolStripSeparator6, Me.ToolStripMenuItemWallPaper, Me.日程提醒ToolStripMenuItem, Me.闹铃ToolStripMenuItem, Me.ToolStripSeparator7, Me.桌面解锁密码ToolStripMenuItem, Me.ToolStripMenuItemPowerOff})
        Me.ToolStripMenuItemSettings.Name = "ToolStripMenuItemSettings"
        Me.ToolStripMenuItemSettings.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItemSettings.Text = "设置"
        '
        'ToolStripMenuItemSkin
        '
        Me.ToolStripMenuItemSkin.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemSkinNone, Me.ToolStripMenuItemSkinPencil, Me.ToolStripMenuItemSkinMouse})
        Me.ToolStripMenuItemSkin.Name = "ToolStripMenuItemSkin"
        Me.ToolStripMenuItemSkin.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItemSkin.Text = "皮肤"
        '
        'ToolStripMenuItemSkinNone
        '
        Me.ToolStripMenuItemSkinNone.Name = "ToolStripMenuItemSkinNone"
        Me.ToolStripMenuItemSkinNone.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItemSkinNone.Text = "无"
        '
        'ToolStripMenuItemSkinPencil
        '
        Me.ToolStripMenuItemSkinPencil.Name = "ToolStripMenuItemSkinPencil"
        Me.ToolStripMenuItemSkinPencil.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItemSkinPencil.Text = "铅笔"
        '
        'ToolStripMenuItemSkinMouse
        '
        Me.ToolStripMenuItemSkinMouse.Name = "ToolStripMenuItemSkinMouse"
        Me.ToolStripMenuItemSkinMouse.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripMenuItemSkinMouse.Text = "米老鼠"
        '
        'ToolStripMenuItemOpacity
        '
        Me.ToolStripMenuItemOpacity.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemOpacity100, Me.ToolStripMenuItemOpacity90, Me.ToolStripMenuItemOpacity80, Me.ToolStripMenuItemOpacity70, Me.ToolStripMenuItemOpacity60, Me.ToolStripMenuItemOpacity50, Me.ToolStripMenuItemOpacity40, Me.ToolStripMenuItemOpacity30, Me.ToolStripMenuItemOpacity20, Me.ToolStripMenuItemOpacity10})
        Me.ToolStripMenuItemOpacity.Name = "ToolStripMenuItemOpacity"
        Me.ToolStripMenuItemOpacity.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItemOpacity.Text = "透明度"
        '
        'ToolStripMenuItemOpacity100
        '
        Me.ToolStripMenuItemOpacity100.Name = "ToolStripMenuItemOpacity100"
        Me.ToolStripMenuItemOpacity100.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItemOpacity100.Text = "100%"
        '
        'ToolStripMenuItemOpacity90
        '
        Me.ToolStripMenuItemOpacity90.Name = "ToolStripMenuItemOpacity90"
        Me.ToolStripMenuItemOpacity90.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItemOpacity90.Text = "90%"
        '
        'ToolStripMenuItemOpacity80
        '
        Me.ToolStripMenuItemOpacity80.Name = "ToolStripMenuItemOpacity80"
        Me.ToolStripMenuItemOpacity80.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItemOpacity80.Text = "80%"
        '
        'ToolStripMenuItemOpacity70
        '
        Me.ToolStripMenuItemOpacity70.Name = "ToolStripMenuItemOpacity70"
        Me.ToolStripMenuItemOpacity70.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItemOpacity70.Text = "70%"
        '
        'ToolStripMenuItemOpacity60
        '
        Me.ToolStripMenuItemOpacity60.Name = "ToolStripMenuItemOpacity60"
        Me.ToolStripMenuItemOpacity60.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItemOpacity60.Text = "60%"
        '
        'ToolStripMenuItemOpacity50
        '
        Me.ToolStripMenuItemOpacity50.Name = "ToolStripMenuItemOpacity50"
        Me.ToolStripMenuItemOpacity50.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItemOpacity50.Text = "50%"
        '
        'ToolStripMenuItemOpacity40
        '
        Me.ToolStripMenuItemOpacity40.Name = "ToolStripMenuItemOpacity40"
        Me.ToolStripMenuItemOpacity40.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItemOpacity40.Text = "40%"
        '
        'ToolStripMenuItemOpacity30
        '
        Me.ToolStripMenuItemOpacity30.Name = "ToolStripMenuItemOpacity30"
        Me.ToolStripMenuItemOpacity30.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItemOpacity30.Text = "30%"
        '
        'ToolStripMenuItemOpacity20
        '
        Me.ToolStripMenuItemOpacity20.Name = "ToolStripMenuItemOpacity20"
        Me.ToolStripMenuItemOpacity20.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItemOpacity20.Text = "20%"
        '
        'ToolStripMenuItemOpacity10
        '
        Me.ToolStripMenuItemOpacity10.Name = "ToolStripMenuItemOpacity10"
        Me.ToolStripMenuItemOpacity10.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripMenuItemOpacity10.Text = "10%"
        '
        'ToolStripMenuItemSearch
        '
        Me.ToolStripMenuItemSearch.Name = "ToolStripMenuItemSearch"
        Me.ToolStripMenuItemSearch.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItemSearch.Text = "隐藏桌面搜索"
        '
        'ToolStripMenuItemBackground
        '
        Me.ToolStripMenuItemBackground.Name = "ToolStripMenuItemBackground"
        Me.ToolStripMenuItemBackground.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItemBackground.Text = "显示文字背景"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(151, 6)
        '
        'ToolStripMenuItemWallPaper
        '
        Me.ToolStripMenuItemWallPaper.Name = "ToolStripMenuItemWallPaper"
        Me.ToolStripMenuItemWallPaper.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItemWallPaper.Text = "桌面壁纸自动换"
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
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(151, 6)
        '
        '桌面解锁密码ToolStripMenuItem
        '
        Me.桌面解锁密码ToolStripMenuItem.Name = "桌面解锁密码ToolStripMenuItem"
        Me.桌面解锁密码ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.桌面解锁密码ToolStripMenuItem.Text = "桌面解锁密码"
        '
        'ToolStripMenuItemPowerOff
        '
        Me.ToolStripMenuItemPowerOff.Name = "ToolStripMenuItemPowerOff"
        Me.ToolStripMenuItemPowerOff.Size = New System.Drawing.Size(154, 22)
        Me.ToolStripMenuItemPowerOff.Text = "定时关机"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(149, 6)
        '
        '最小化ToolStripMenuItem
        '
        Me.最小化ToolStripMenuItem.Name = "最小化ToolStripMenuItem"
        Me.最小化ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.最小化ToolStripMenuItem.Text = "最小化"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(149, 6)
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
        'TextBoxSearchText
        '
        Me.TextBoxSearchText.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSearchText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBoxSearchText.Location = New System.Drawing.Point(70, 14)
        Me.TextBoxSearchText.Name = "TextBoxSearchText"
        Me.TextBoxSearchText.Size = New System.Drawing.Size(248, 23)
        Me.TextBoxSearchText.TabIndex = 0
        '
        'FormBoard
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackgroundImage = My.Resources.Resources.Pencil
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(421, 294)
        Me.ContextMenuStrip = Me.ContextMenuStripMain
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBoxSearchText)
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
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 最小化ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents panTextArea As System.Windows.Forms.Panel
    Friend WithEvents ComboBoxWallPaper As System.Windows.Forms.ComboBox
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ButtonSearch As System.Windows.Forms.Button
    Friend WithEvents TextBoxSearchText As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripMenuItemLock As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSkin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSkinNone As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSkinPencil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSkinMouse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpacity As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpacity100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpacity90 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpacity80 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpacity70 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpacity60 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpacity50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpacity40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpacity30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpacity20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemOpacity10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemWallPaper As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemBackground As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPowerOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 日程提醒ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 闹铃ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 桌面解锁密码ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
