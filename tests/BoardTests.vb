''' <summary>
''' Drives FormBoard through its menus, each test in a child process of its own. InChild runs the
''' test there and returns False in the host. The tests cover the label, location, skins, opacity,
''' search box, text background, tray hiding and dragging. They also check that settings saved on
''' exit or by the timer come back at the next start. Tests that must see the program's output read
''' it in the host branch, because the child ends the process.
''' </summary>
Public Class BoardTests
    ''' <summary>
    ''' Samples every second pixel in both directions and counts red values above 128. More than 100
    ''' hits means the text was drawn.
    ''' </summary>
    <Fact>
    Public Sub StartDrawsTheDefaultTextAtTheSavedPlace()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        Assert.StartsWith("    请在此处输入你的桌面", b.lblTitle.Text)
        Assert.Equal(New Point(200, 100), b.Location)
        Dim bmp As Bitmap = b.BackgroundImage, drawn As Integer = 0
        For x As Integer = 0 To bmp.Width - 1 Step 2
            For y As Integer = 0 To bmp.Height - 1 Step 2
                If bmp.GetPixel(x, y).R > 128 Then drawn += 1
            Next
        Next
        Assert.True(drawn > 100, "text pixels: " & drawn)
    End Sub

    ''' <summary>
    ''' Removes the data files that InChild copied in, so the board must start without any of them.
    ''' </summary>
    <Fact>
    Public Sub FirstStartWithoutDataFilesDrawsTheDefaultText()
        If Not InChild(Me) Then Return
        For Each name As String In {"Options.Dat", "OOptions.Dat", "Alert.Dat"}
            IO.File.Delete(Folder & name)
        Next
        Dim b As FormBoard = Board()
        Assert.StartsWith("    请在此处输入你的桌面", b.lblTitle.Text)
        Assert.True(b.lblTitle.Font.Bold)
        Assert.NotNull(b.BackgroundImage)
    End Sub

    ''' <summary>
    ''' Each skin item must set SkinID to its position plus one (None 1, Pencil 2, Mouse 3) and
    ''' replace the background image with a new object.
    ''' </summary>
    <Fact>
    Public Sub SkinMenusSetTheSkinAndRedrawTheBoard()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        Dim items() As ToolStripMenuItem = {b.ToolStripMenuItemSkinNone, b.ToolStripMenuItemSkinPencil, b.ToolStripMenuItemSkinMouse}
        For i As Integer = 0 To 2
            Dim before As Image = b.BackgroundImage
            items(i).PerformClick()
            Assert.Equal(i + 1, SkinID)
            Assert.NotSame(before, b.BackgroundImage)
        Next
    End Sub

    ''' <summary>
    ''' Each dropdown item's leading number over 100 must equal Opacity to two places; e.g. a text
    ''' of 80% gives 0.8.
    ''' </summary>
    <Fact>
    Public Sub OpacityMenusSetTheOpacity()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        For Each item As ToolStripMenuItem In b.ToolStripMenuItemOpacity.DropDownItems
            item.PerformClick()
            Assert.Equal(Val(item.Text) / 100, b.Opacity, 2)
        Next
    End Sub

    ''' <summary>
    ''' The search item toggles, starting with the search shown. In the address handed to the
    ''' browser, the words are trimmed and UTF-8 percent-encoded, with the inner space as %20.
    ''' All-blank text leaves out the wd parameter altogether.
    ''' </summary>
    <Fact>
    Public Sub SearchBoxIsHiddenOrShownAndOpensTheSearchAddress()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        b.ToolStripMenuItemSearch.PerformClick()
        Assert.False(b.TextBoxSearchText.Visible Or b.ButtonSearch.Visible)
        Assert.Equal("显示桌面搜索", b.ToolStripMenuItemSearch.Text)
        b.ToolStripMenuItemSearch.PerformClick()
        Assert.True(b.TextBoxSearchText.Visible And b.ButtonSearch.Visible)
        b.TextBoxSearchText.Text = " 天气 预报 "
        Assert.Equal("http://www.baidu.com/s?wd=%E5%A4%A9%E6%B0%94%20%E9%A2%84%E6%8A%A5&tn=YOUR_BAIDU_TN", BrowserAddress(AddressOf b.ButtonSearch.PerformClick))
        b.TextBoxSearchText.Text = "  "
        Assert.Equal("http://www.baidu.com/s?tn=YOUR_BAIDU_TN", BrowserAddress(AddressOf b.ButtonSearch.PerformClick))
    End Sub

    ''' <summary>
    ''' One click shows the background. A point 3 px in and 12 px up from panTextArea's bottom left
    ''' must have the panel colour; the point just inside the corner must not. A second click hides
    ''' it and the panel width becomes 0.
    ''' </summary>
    <Fact>
    Public Sub TextBackgroundIsShownOrHidden()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        b.ToolStripMenuItemBackground.PerformClick()
        Assert.Equal("隐藏文字背景", b.ToolStripMenuItemBackground.Text)
        Dim r As Rectangle = b.panTextArea.Bounds
        Dim bmp As Bitmap = b.BackgroundImage
        Assert.Equal(b.panTextArea.BackColor.ToArgb(), bmp.GetPixel(r.Left + 3, r.Bottom - 12).ToArgb())
        Assert.NotEqual(b.panTextArea.BackColor.ToArgb(), bmp.GetPixel(r.Left + 1, r.Bottom - 1).ToArgb())
        b.ToolStripMenuItemBackground.PerformClick()
        Assert.Equal("显示文字背景", b.ToolStripMenuItemBackground.Text)
        Assert.Equal(0, b.panTextArea.Width)
    End Sub

    ''' <summary>
    ''' NotifyIcon offers no public way to raise a double-click, so its non-public
    ''' OnMouseDoubleClick is invoked through reflection.
    ''' </summary>
    <Fact>
    Public Sub MinimiseHidesTheBoardAndTrayDoubleClickBringsItBack()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        b.最小化ToolStripMenuItem.PerformClick()
        Assert.False(b.Visible)
        GetType(NotifyIcon).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b.NotifyIcon1, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
        Assert.True(b.Visible)
    End Sub

    ''' <summary>
    ''' xdotool presses at 100,80 inside the board, moves by 40,30 and releases. Pumping the message
    ''' loop lets the drag run, so 200,100 becomes 240,130.
    ''' </summary>
    <Fact>
    Public Sub DraggingMovesTheBoard()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        Pump(Function() False, 500)
        Dim x As Integer = b.Left + 100, y As Integer = b.Top + 80
        Dim mouse As Diagnostics.Process = Diagnostics.Process.Start("xdotool", String.Format("mousemove {0} {1} mousedown 1 sleep 0.5 mousemove {2} {3} sleep 0.5 mouseup 1", x, y, x + 40, y + 30))
        Pump(Function() mouse.HasExited)
        Pump(Function() False, 300)
        Assert.Equal(New Point(240, 130), b.Location)
    End Sub

    ''' <summary>
    ''' The child sets skin 3, shows the background, moves to 300,200 and clicks exit. A 200 ms
    ''' timer prints the title of each other open form and answers it No. Exit must end the process,
    ''' so reaching the Throw fails the test.
    ''' </summary>
    <Fact>
    Public Sub ExitSavesTheSettingsOffersToStartWithTheSystemAndEnds()
        ' In the host: the prompt's title must be in the output, and OOptions.Dat must start with
        ' skin, background, left and top.
        If Not InChild(Me) Then
            Assert.Contains("温馨提示", Output)
            Assert.Equal({"3", "True", "300", "200"}, IO.File.ReadAllLines(Folder & "OOptions.Dat").Take(4))
            Return
        End If
        ' Removes any Run entry for the program first, without failing if there is none, so each
        ' run starts from the same registry state.
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run").DeleteValue("DesktopDecretary", False)
        Dim b As FormBoard = Board()
        b.ToolStripMenuItemSkinMouse.PerformClick()
        b.ToolStripMenuItemBackground.PerformClick()
        b.Location = New Point(300, 200)
        Dim answer As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler answer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                        If f IsNot b Then Console.WriteLine(f.Text) : f.DialogResult = DialogResult.No
                                    Next
                                End Sub
        b.退出ToolStripMenuItem.PerformClick()
        Throw New Exception("退出 did not end the program")
    End Sub

    ''' <summary>
    ''' Sets skin, background, search, an alarm, the key, two reminders and a due shutdown, then
    ''' lets TimerCM reach the shutdown. All forms are disposed and the fields reset, so showing
    ''' FormBoard again must read them back from the saved files.
    ''' </summary>
    <Fact>
    Public Sub SavedSettingsAreReadBackAtTheNextStart()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        b.ToolStripMenuItemSkinMouse.PerformClick()
        b.ToolStripMenuItemBackground.PerformClick()
        b.ToolStripMenuItemSearch.PerformClick()
        NaoLingTF(1) = True
        NaoLing(1) = #7:30:15 AM#
        UnlockKey = "口令"
        TiXingTime = {#1/2/2027 9:00:00 AM#, #3/4/2027 10:30:00 PM#}
        TiXingThings = {"开会", "生日"}
        PowerOffStatus = True
        ' One second in the past, so the shutdown is due at the next tick.
        PowerOffTime = Now.AddSeconds(-1)
        b.TimerCM.Interval = 100
        Pump(Function() Shown(Of FormGuanJiTiShi)() IsNot Nothing)
        ' Compared later as text, which ignores fractions of a second that a text round trip would
        ' lose.
        Dim saved As Date = PowerOffTime
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        ' Values unlike the saved ones, so each assertion proves a read from the files.
        SkinID = 0 : BackG = False : SearchOn = True : NaoLingTF(1) = False : NaoLing(1) = Nothing : UnlockKey = ""
        TiXingTime = {} : TiXingThings = {} : PowerOffStatus = False : PowerOffTime = Nothing
        Forms.FormBoard.Show()
        Assert.Equal(3, SkinID)
        Assert.True(BackG)
        Assert.False(SearchOn)
        Assert.True(NaoLingTF(1))
        Assert.False(NaoLingTF(0))
        Assert.Equal(#7:30:15 AM#.TimeOfDay, NaoLing(1).TimeOfDay)
        Assert.Equal("口令", UnlockKey)
        Assert.Equal({#1/2/2027 9:00:00 AM#, #3/4/2027 10:30:00 PM#}, TiXingTime)
        Assert.Equal({"开会", "生日"}, TiXingThings)
        Assert.True(PowerOffStatus)
        Assert.Equal(saved.ToString(), PowerOffTime.ToString())
    End Sub
End Class
