''' <summary>
''' A borderless, always-present desktop note window. It draws its note text as gradient-filled
''' outlines onto a bitmap that becomes the form's background, with an optional rounded panel behind
''' the text and a skin image on top. On load it reads settings, alarms, reminders and the note text
''' from .Dat files beside the executable. SaveEnv writes the settings and reminders back in the
''' same line order that InitOOption and InitTiXing read them, so those methods must change
''' together. A timer polls alarms, dated reminders, the power-off time and wallpaper rotation, and
''' the context menu toggles flags and then calls ReDrawForm to rebuild the image.
''' </summary>
Public Class FormBoard
    Delegate Sub ShowProgressDelegate(ByVal progress As Integer) '这个声明一种类型，不是一个变量
    ''' <summary>
    ''' Clicking anywhere on the form's visible drawing opens the text editor form, the same as the
    ''' Edit menu item.
    ''' </summary>
    Private Sub FormBoard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        FormEnterText.Show()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole window image from the current flags (BackG, SearchOn, SkinID, ColorMode,
    ''' LunKuoXian) and colours, so every setting change must call it afterwards; it also resizes
    ''' the form to fit the text.
    ''' </summary>
    Public Sub ReDrawForm()
        ' ExSize is the padding added around the measured text: half of it (35 px) goes on each
        ' side of the panel.
        Dim ExSize As Integer = 70
        Dim FormBmp As Bitmap
        Dim g As Graphics
        Using GraphPath As Drawing2D.GraphicsPath = New Drawing2D.GraphicsPath
            With GraphPath
                Using strFormat As StringFormat = New StringFormat()
                    ' This path is only used to measure the text. The label is moved further down,
                    ' so the second path built later is the one that is actually drawn at the new
                    ' label position.
                    .AddString(lblTitle.Text, lblTitle.Font.FontFamily, lblTitle.Font.Style, lblTitle.Font.Size, lblTitle.Bounds, strFormat)
                End Using
                ' With the background off, the panel shrinks to zero size. The form is still sized
                ' from the text bounds below, so the text keeps its room.
                If Not BackG Then
                    panTextArea.Width = 0
                    panTextArea.Height = 0
                Else
                    panTextArea.Width = CInt(.GetBounds().Width) + ExSize
                    panTextArea.Height = CInt(.GetBounds().Height) + ExSize
                End If

                ' The width is the panel's left edge plus text width plus padding plus 2, capped
                ' at the primary screen's working width. For example, left 10 and text 300 gives
                ' 382, unless the screen is narrower.
                If panTextArea.Left + CInt(.GetBounds().Width) + ExSize + 2 > Screen.PrimaryScreen.WorkingArea.Width Then
                    Me.Width = Screen.PrimaryScreen.WorkingArea.Width
                Else
                    Me.Width = panTextArea.Left + CInt(.GetBounds().Width) + ExSize + 2
                End If

                If panTextArea.Top + CInt(.GetBounds().Height) + ExSize + 2 > Screen.PrimaryScreen.WorkingArea.Height Then
                    Me.Height = Screen.PrimaryScreen.WorkingArea.Height
                Else
                    Me.Height = panTextArea.Top + CInt(.GetBounds().Height) + ExSize + 2
                End If


                ' Places the text inside the panel at 35 − 7 = 28 px right and 35 − 5 = 30 px down
                ' from the panel's corner.
                lblTitle.Left = panTextArea.Left + CInt(ExSize / 2) - 7
                lblTitle.Top = panTextArea.Top + CInt(ExSize / 2) - 5

            End With
        End Using
        If SearchOn Then
            TextBoxSearchText.Visible = True
            ButtonSearch.Visible = True
        Else
            TextBoxSearchText.Visible = False
            ButtonSearch.Visible = False
        End If
        ' The search box starts under the text's left edge and leaves 185 px of client width for
        ' the button, which sits 10 px to the right of the box.
        TextBoxSearchText.Left = lblTitle.Left
        TextBoxSearchText.Width = Me.ClientSize.Width - 185
        ButtonSearch.Left = TextBoxSearchText.Left + TextBoxSearchText.Width + 10
        ' The canvas matches the client area. Anything left unpainted shows the black BackColor,
        ' which is set as TransparencyKey at the end, so only the drawn shapes appear on the
        ' desktop.
        FormBmp = New Bitmap(Me.ClientSize.Width, Me.ClientSize.Height)
        g = Graphics.FromImage(FormBmp)
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        If BackG Then
            ' The rounded panel uses a corner size of 20 and is filled with the panel control's
            ' BackColor and a 1 px dark blue border.
            Using BackPath As Drawing2D.GraphicsPath = GraphicsStuff.RoundedRectanglePath(panTextArea.Bounds, 20, 20)
                Using BackBrush As Brush = New SolidBrush(panTextArea.BackColor)
                    g.FillPath(BackBrush, BackPath)
                End Using
                Using BackPen As Pen = New Pen(Color.DarkBlue, 1)
                    g.DrawPath(BackPen, BackPath)
                End Using
            End Using
        End If

        ' SkinID 0 and 2 both draw the pencil image; values outside 0–3 draw no skin. Each image
        ' is drawn at its own pixel bounds, which places it at the canvas origin over the
        ' background.
        Select Case SkinID
            Case 1
                Dim gBmp As New Bitmap(My.Resources.None)
                ' The colour of the canvas's top-left pixel, as drawn so far, is made transparent
                ' in the skin, so the skin's matching backdrop does not cover the canvas.
                gBmp.MakeTransparent(FormBmp.GetPixel(0, 0))
                g.DrawImage(gBmp, gBmp.GetBounds(GraphicsUnit.Pixel))
                gBmp.Dispose()
            Case 0, 2
                Dim gBmp As New Bitmap(My.Resources.Pencil)
                gBmp.MakeTransparent(FormBmp.GetPixel(0, 0))
                g.DrawImage(gBmp, gBmp.GetBounds(GraphicsUnit.Pixel))
                gBmp.Dispose()
            Case 3
                Dim gBmp As New Bitmap(My.Resources.Mouse)
                gBmp.MakeTransparent(FormBmp.GetPixel(0, 0))
                g.DrawImage(gBmp, gBmp.GetBounds(GraphicsUnit.Pixel))
                gBmp.Dispose()
        End Select
        Using TextPath As Drawing2D.GraphicsPath = New Drawing2D.GraphicsPath
            Using strFormat As StringFormat = New StringFormat()
                ' Rebuilt with the label's updated Bounds, so the drawn text lands where the label
                ' was just moved, not where it was measured.
                TextPath.AddString(lblTitle.Text, lblTitle.Font.FontFamily, lblTitle.Font.Style, lblTitle.Font.Size, lblTitle.Bounds, strFormat)
            End Using

            ' Empty colours mean no valid settings line was read. The defaults are stored back
            ' into the shared fields, so they also stay in memory for later redraws.
            If Color0.IsEmpty Then Color0 = Color.White
            If Color1.IsEmpty Then Color1 = Color.Red
            If Color2.IsEmpty Then Color2 = Color.Yellow
            If Color3.IsEmpty Then Color3 = Color.Lime
            Dim Col1 As Color, Col2 As Color, Col3 As Color
            ' In ColorMode the three stops are all Color0, which gives a flat fill. Otherwise the
            ' text goes from Color1 on the left, through Color2 in the middle, to Color3 on the
            ' right.
            If ColorMode Then
                Col1 = Color0
                Col2 = Color0
                Col3 = Color0
            Else
                Col1 = Color1
                Col2 = Color2
                Col3 = Color3
            End If
            ' The brush spans the text path's bounds horizontally. The ColorBlend below replaces
            ' the two end colours with three stops at 0, 0.5 and 1.
            Using TextBrush As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(TextPath.GetBounds(), Col1, Col3, Drawing2D.LinearGradientMode.Horizontal)
                Dim BlendEff As Drawing2D.ColorBlend = New Drawing2D.ColorBlend()
                BlendEff.Colors = New Color() {Col1, Col2, Col3}
                BlendEff.Positions = New Single() {0.0F, 0.5F, 1.0F}
                TextBrush.InterpolationColors = BlendEff
                g.FillPath(TextBrush, TextPath)
            End Using
            If LunKuoXian Then
                Dim OutlineColor As Color
                If Color4.IsEmpty Then
                    OutlineColor = Color.Lime
                Else
                    OutlineColor = Color4
                End If
                ' A thin 0.2-wide pen traces every glyph edge. Color4 is used when set, and lime
                ' otherwise.
                Using OutlinePen As Pen = New Pen(OutlineColor, 0.2)
                    g.DrawPath(OutlinePen, TextPath)
                End Using
            End If
        End Using
        g.Dispose()

        ' Black as both BackColor and TransparencyKey makes the undrawn areas see-through.
        BackColor = Color.Black
        TransparencyKey = BackColor
        ' The previous background bitmap is disposed before it is replaced, so repeated redraws do
        ' not pile up images.
        If Not Me.BackgroundImage Is Nothing Then Me.BackgroundImage.Dispose()
        Me.BackgroundImage = FormBmp
    End Sub

    Private Sub InitOption()
        Dim tmp As String
        Dim FilePath As String
        FilePath = Application.StartupPath
        FilePath = FilePath & "\Options.Dat"
        Dim SR2 As IO.StreamReader
        Try
            ' A missing file or bad line jumps to the outer Catch. Fields already assigned before
            ' the failure keep their new values, and the rest stay as they were.
            SR2 = New IO.StreamReader(FilePath, System.Text.Encoding.Default)
            tmp = SR2.ReadLine()
            ColorMode = tmp  '字体描边颜色单色
            tmp = SR2.ReadLine()
            Dim tmpArray(3) As String
            tmpArray = Split(tmp, "-")
            ' The four hyphen-separated strings are converted implicitly to Integer for alpha,
            ' red, green and blue. Fewer than four parts throws, and the outer Catch handles it.
            Color0 = Color.FromArgb(tmpArray(0), tmpArray(1), tmpArray(2), tmpArray(3))
            tmp = SR2.ReadLine()
            tmpArray = Split(tmp, "-")
            Color1 = Color.FromArgb(tmpArray(0), tmpArray(1), tmpArray(2), tmpArray(3))
            tmp = SR2.ReadLine()
            tmpArray = Split(tmp, "-")
            Color2 = Color.FromArgb(tmpArray(0), tmpArray(1), tmpArray(2), tmpArray(3))
            tmp = SR2.ReadLine()
            tmpArray = Split(tmp, "-")
            Color3 = Color.FromArgb(tmpArray(0), tmpArray(1), tmpArray(2), tmpArray(3))
            tmp = SR2.ReadLine()
            LunKuoXian = tmp  '显示轮廓线
            tmp = SR2.ReadLine()
            tmpArray = Split(tmp, "-")
            Color4 = Color.FromArgb(tmpArray(0), tmpArray(1), tmpArray(2), tmpArray(3))
            ' The font lines have their own Try, so a file without them still keeps the colours
            ' read above. mFont then stays Nothing, and FormBoard_Load puts in its default font.
            Try
                tmp = SR2.ReadLine()
                Dim FontArray(1) As String, FontName As String
                Dim FontSize As Single
                FontArray = Split(tmp, "=")
                ' Takes the text after the first "=" and drops its last character. For a line like
                ' "[FontFamily: Name=X]" the result is "X".
                FontName = FontArray(1).Substring(0, Len(FontArray(1)) - 1)
                tmp = SR2.ReadLine()
                FontSize = CSng(tmp)
                tmp = SR2.ReadLine()
                If CBool(tmp) Then
                    mFont = New Font(New FontFamily(FontName), FontSize, FontStyle.Bold)
                Else
                    mFont = New Font(New FontFamily(FontName), FontSize)
                End If
            Catch
            End Try


        Catch
            ' On failure the reader is closed here and set to Nothing, so the closing block after
            ' the Try is skipped. On success that block does the close.
            If Not SR2 Is Nothing Then SR2.Close()
            SR2 = Nothing
        End Try
        If Not SR2 Is Nothing Then
            SR2.Close()
            SR2 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Reads OOptions.Dat in exactly the order SaveEnv writes it: skin, background flag, form
    ''' position and size, five alarm on/off flags, five alarm times, power-off flag and time,
    ''' unlock key, and search flag. Values convert implicitly from the line text.
    ''' </summary>
    Private Sub InitOOption()
        Dim tmp As String
        Dim FilePath As String
        FilePath = Application.StartupPath
        FilePath = FilePath & "\OOptions.Dat"
        Dim SR2 As IO.StreamReader
        Try
            SR2 = New IO.StreamReader(FilePath, System.Text.Encoding.Default)
            tmp = SR2.ReadLine()
            SkinID = tmp
            tmp = SR2.ReadLine()
            BackG = tmp
            tmp = SR2.ReadLine()
            ' Position and size are applied as read; FormBoard_Load clamps them to the working
            ' area afterwards.
            Me.Left = tmp
            tmp = SR2.ReadLine()
            Me.Top = tmp
            tmp = SR2.ReadLine()
            Me.Width = tmp
            tmp = SR2.ReadLine()
            Me.Height = tmp
            tmp = SR2.ReadLine()
            NaoLingTF(0) = tmp
            tmp = SR2.ReadLine()
            NaoLingTF(1) = tmp
            tmp = SR2.ReadLine()
            NaoLingTF(2) = tmp
            tmp = SR2.ReadLine()
            NaoLingTF(3) = tmp
            tmp = SR2.ReadLine()
            NaoLingTF(4) = tmp
            tmp = SR2.ReadLine()
            NaoLing(0) = tmp
            tmp = SR2.ReadLine()
            NaoLing(1) = tmp
            tmp = SR2.ReadLine()
            NaoLing(2) = tmp
            tmp = SR2.ReadLine()
            NaoLing(3) = tmp
            tmp = SR2.ReadLine()
            NaoLing(4) = tmp
            tmp = SR2.ReadLine()
            PowerOffStatus = tmp
            tmp = SR2.ReadLine()
            PowerOffTime = tmp
            tmp = SR2.ReadLine()
            UnlockKey = tmp
            tmp = SR2.ReadLine()
            SearchOn = tmp
        Catch
            If Not SR2 Is Nothing Then SR2.Close()
            SR2 = Nothing
        End Try
        If Not SR2 Is Nothing Then
            SR2.Close()
            SR2 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Reads Alert.Dat. The first line is the highest index, not the count. That is followed by
    ''' that many plus one reminder times, then the same number of reminder texts.
    ''' </summary>
    Private Sub InitTiXing()
        Dim strtmp As String
        Dim FilePath As String
        FilePath = Application.StartupPath
        FilePath = FilePath & "\Alert.Dat"
        Dim SR As IO.StreamReader
        Dim TempNum As Integer
        Dim i As Integer
        Try
            SR = New IO.StreamReader(FilePath, System.Text.Encoding.Default)
            strtmp = SR.ReadLine()
            TempNum = strtmp
            ' ReDim to the upper bound. For example, a first line of 2 gives arrays with indices
            ' 0–2 and reads three times, then three texts.
            ReDim TiXingTime(TempNum)
            ReDim TiXingThings(TempNum)
            For i = 0 To TempNum
                strtmp = SR.ReadLine()
                TiXingTime(i) = strtmp
            Next
            For i = 0 To TempNum
                strtmp = SR.ReadLine
                TiXingThings(i) = strtmp
            Next
        Catch
            If Not SR Is Nothing Then SR.Close()
            SR = Nothing
        End Try
        If Not SR Is Nothing Then
            SR.Close()
            SR = Nothing
        End If
    End Sub

    Private Sub FormBoard_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
    End Sub

    ''' <summary>
    ''' The three Init methods run first because the settings they load (font, BackG, SearchOn,
    ''' position) drive everything below.
    ''' </summary>
    Public Sub FormBoard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitOption()
        InitOOption()
        InitTiXing()
        Dim strtmp As String
        Dim FilePath As String
        FilePath = Application.StartupPath
        lblTitle.Text = ""
        ' Falls back to a default bold 26.25-point font when Options.Dat gave no usable font.
        If IsNothing(mFont) Then
            mFont = New Font(New FontFamily("隶书"), 26.25, FontStyle.Bold)
        End If
        lblTitle.Font = mFont
        If BackG Then
            ToolStripMenuItemBackground.Text = "隐藏文字背景"
        Else
            ToolStripMenuItemBackground.Text = "显示文字背景"
        End If
        If SearchOn Then
            ToolStripMenuItemSearch.Text = "隐藏桌面搜索"
            TextBoxSearchText.Visible = True
            ButtonSearch.Visible = True
        Else
            ToolStripMenuItemSearch.Text = "显示桌面搜索"
            TextBoxSearchText.Visible = False
            ButtonSearch.Visible = False
        End If

        ' The whole of Plan.Dat becomes the note text. If it is missing or unreadable, a built-in
        ' hint text is shown instead.
        Try
            FilePath = FilePath & "\Plan.Dat"
            Dim SR As IO.StreamReader
            SR = New IO.StreamReader(FilePath, System.Text.Encoding.Default)
            strtmp = SR.ReadToEnd()
            lblTitle.Text = lblTitle.Text & strtmp
            SR.Close()
            SR = Nothing
        Catch
        End Try
        If lblTitle.Text.Length = 0 Then lblTitle.Text = "    请在此处输入你的桌面" & vbNewLine & "记事信息，实现方法：右键" & vbNewLine & "菜单或者状态栏菜单。"
        ' Starting the wallpaper interval now means the first change waits one full WPCTime period
        ' after start-up.
        PreWPCTime = Now()
        WPDisplayM = 1
        ' Clamps the saved position so the window fits inside the primary working area. The size
        ' used here is the one loaded from OOptions.Dat, before ReDrawForm resizes the form.
        If Me.Left < 0 Then
            Me.Left = 0
        End If
        If Me.Left + Me.Width >= Screen.PrimaryScreen.WorkingArea.Width Then
            Me.Left = Screen.PrimaryScreen.WorkingArea.Width - Me.Width
        End If
        If Me.Top < 0 Then
            Me.Top = 0
        End If
        If Me.Top + Me.Height >= Screen.PrimaryScreen.WorkingArea.Height Then
            Me.Top = Screen.PrimaryScreen.WorkingArea.Height - Me.Height
        End If
        ReDrawForm()
        ' The OS name check is case-insensitive; on systems whose name contains "Vista" the window
        ' is not pinned to the desktop.
        If InStr(My.Computer.Info.OSFullName, "Vista", CompareMethod.Text) = 0 Then
            PinToDesktop(Me)
        End If
        Try
            ' The Run key entry is rewritten to point at this executable when the condition holds.
            ' Failures such as lacking write access to the machine hive are ignored.
            If Not (My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "DesktopDecretary", "Null") Is (Application.StartupPath & "\desktopsecretary.exe")) And Not (My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "DesktopDecretary", "Null") Is "Null") Then
                My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "DesktopDecretary", Application.StartupPath & "\desktopsecretary.exe")
            End If
        Catch
        End Try
    End Sub

    Public Sub ShowSplash(ByVal owner As System.Windows.Forms.IWin32Window)
        ' Shows the form without blocking, owned by the given window; ShowAbout below blocks until
        ' the form is closed.
        Show(owner)
    End Sub

    Public Sub ShowAbout(ByVal owner As System.Windows.Forms.IWin32Window)
        ShowDialog(owner)
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub


    ''' <summary>
    ''' The standard Win32 drag method: releasing the mouse capture and sending a non-client
    ''' button-down on the caption lets the borderless form be dragged from any point.
    ''' </summary>
    Private Sub FormBoard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ReleaseCapture()
        SendMessage(Me.Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub

    ''' <summary>
    ''' Polls every trigger. A trigger fires on each tick that falls inside its 30-second window
    ''' after the set time, so one event can show and sound more than once.
    ''' </summary>
    Private Sub TimerCM_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCM.Tick
        Try
            Dim i As Integer
            For i = 0 To 4
                ' Alarms compare only the time of day, so they repeat daily. For example, an alarm
                ' at 07:00:00 fires for ticks strictly after that and before 07:00:30.
                If (NaoLingTF(i)) And (Now.TimeOfDay > NaoLing(i).TimeOfDay) And (Now.TimeOfDay < DateAdd(DateInterval.Second, 30, NaoLing(i)).TimeOfDay) Then
                    FormNaoNaoNao.Show()
                    FormNaoNaoNao.Label1.Text = NaoLing(i).TimeOfDay.ToString & "到了，闹铃进行中。"
                    My.Computer.Audio.Play(Application.StartupPath & "\wav\chimes.wav", AudioPlayMode.Background)
                End If
            Next
            If Not (TiXingTime Is Nothing) Then
                For i = 0 To (UBound(TiXingTime))
                    ' Reminders compare full date and time, so each one fires only on its own
                    ' date.
                    If ((Now > TiXingTime(i))) And ((Now < DateAdd(DateInterval.Second, 30, TiXingTime(i)))) Then
                        FormTiXingZhong.Show()
                        FormTiXingZhong.TextBoxTiXing.Text = TiXingThings(i).ToString
                        My.Computer.Audio.Play(Application.StartupPath & "\wav\richeng.wav", AudioPlayMode.Background)
                    End If
                Next
            End If
            ' At the power-off time the settings are saved first, then the shutdown prompt form is
            ' shown.
            If (PowerOffStatus) And (Now.TimeOfDay >= PowerOffTime.TimeOfDay) And (Now.TimeOfDay < DateAdd(DateInterval.Second, 30, PowerOffTime).TimeOfDay) Then
                SaveEnv()
                FormGuanJiTiShi.Show()
            End If
            If (WallPaperChangeOn) Then
                ' After WPCTime minutes since the last change, the next list entry is loaded from
                ' the combo box's file path and saved as a BMP in the user's application-data
                ' folder before it is applied.
                If (DateAdd(DateInterval.Minute, WPCTime, PreWPCTime) < Now) Then
                    Dim bmp As Bitmap
                    Dim WPFile As String = Application.LocalUserAppDataPath & "\wp.bmp"
                    ComboBoxWallPaper.SelectedIndex = WPIndex
                    bmp = Bitmap.FromFile(ComboBoxWallPaper.Text)
                    bmp.Save(WPFile, Imaging.ImageFormat.Bmp)
                    bmp.Dispose()
                    ' With TileWallpaper 0, WallpaperStyle 0 centres the image and 2 stretches it.
                    ' Load sets WPDisplayM to 1, which means centred.
                    If WPDisplayM = 1 Then
                        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "TileWallpaper", "0")
                        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "WallpaperStyle", "0")
                    Else
                        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "TileWallpaper", "0")
                        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "WallpaperStyle", "2")
                    End If
                    SetWallpaper(WPFile)
                    PreWPCTime = Now()
                    ' Moves to the next image, wrapping around. With 3 items, index 2 becomes 3,
                    ' which equals the count, so it resets to 0.
                    WPIndex = WPIndex + 1
                    If WPIndex = ComboBoxWallPaper.Items.Count Then
                        WPIndex = 0
                    End If

                End If
            End If
            ' The whole tick body shares one Catch, so an error in any step, such as an unreadable
            ' wallpaper file, skips the remaining steps for that tick.
            SetProcessWorkingSetSize()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the window inside the primary working area. For example, width 300, working width 1280
    ''' and left 1000 gives 1300 ≥ 1280, so left becomes 980. The correction raises Move again, but
    ''' the second pass finds it in bounds.
    ''' </summary>
    Private Sub FormBoard_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        If Me.Left < 0 Then
            Me.Left = 0
        End If
        If Me.Left + Me.Width >= Screen.PrimaryScreen.WorkingArea.Width Then
            Me.Left = Screen.PrimaryScreen.WorkingArea.Width - Me.Width
        End If
        If Me.Top < 0 Then
            Me.Top = 0
        End If
        If Me.Top + Me.Height >= Screen.PrimaryScreen.WorkingArea.Height Then
            Me.Top = Screen.PrimaryScreen.WorkingArea.Height - Me.Height
        End If
    End Sub

    Private Sub FormBoard_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
    End Sub

    Private Sub FormBoard_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        SetProcessWorkingSetSize()
    End Sub

    ''' <summary>
    ''' Overwrites OOptions.Dat and then Alert.Dat, flushing after each line. The line order must
    ''' stay in step with InitOOption and InitTiXing.
    ''' </summary>
    Private Sub SaveEnv()
        Try
            Dim FilePath As String
            FilePath = Application.StartupPath
            FilePath = FilePath & "\OOptions.Dat"
            Dim SW2 As IO.StreamWriter
            SW2 = New IO.StreamWriter(FilePath, False, System.Text.Encoding.Default)
            SW2.WriteLine(SkinID)
            SW2.Flush()
            SW2.WriteLine(BackG)
            SW2.Flush()
            SW2.WriteLine(Me.Left)
            SW2.Flush()
            SW2.WriteLine(Me.Top)
            SW2.Flush()
            SW2.WriteLine(Me.Width)
            SW2.Flush()
            SW2.WriteLine(Me.Height)
            SW2.Flush()
            SW2.WriteLine(NaoLingTF(0))
            SW2.Flush()
            SW2.WriteLine(NaoLingTF(1))
            SW2.Flush()
            SW2.WriteLine(NaoLingTF(2))
            SW2.Flush()
            SW2.WriteLine(NaoLingTF(3))
            SW2.Flush()
            SW2.WriteLine(NaoLingTF(4))
            SW2.Flush()
            SW2.WriteLine(NaoLing(0))
            SW2.Flush()
            SW2.WriteLine(NaoLing(1))
            SW2.Flush()
            SW2.WriteLine(NaoLing(2))
            SW2.Flush()
            SW2.WriteLine(NaoLing(3))
            SW2.Flush()
            SW2.WriteLine(NaoLing(4))
            SW2.Flush()
            SW2.WriteLine(PowerOffStatus)
            SW2.Flush()
            SW2.WriteLine(PowerOffTime)
            SW2.Flush()
            SW2.WriteLine(UnlockKey)
            SW2.Flush()
            SW2.WriteLine(SearchOn)
            SW2.Flush()
            SW2.Close()
            SW2 = Nothing
            ' OOptions.Dat is already closed at this point, so if writing reminders fails, the
            ' settings file written above is kept.
            FilePath = Application.StartupPath
            FilePath = FilePath & "\Alert.Dat"
            SW2 = New IO.StreamWriter(FilePath, False, System.Text.Encoding.Default)
            Dim i As Integer
            ' Writes the upper bound, not the count, to match how InitTiXing sizes its arrays.
            SW2.WriteLine(UBound(TiXingTime))
            SW2.Flush()
            For i = 0 To UBound(TiXingTime)
                SW2.WriteLine(TiXingTime(i))
                SW2.Flush()
            Next
            For i = 0 To UBound(TiXingTime)
                SW2.WriteLine(TiXingThings(i))
                SW2.Flush()
            Next
            SW2.Close()
            SW2 = Nothing
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Saves state, clears the tray icon so it does not linger, and offers start-up registration
    ''' only when no Run entry is found. End then stops the process at once.
    ''' </summary>
    Private Sub 退出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出ToolStripMenuItem.Click
        Dim RES As Integer
        SaveEnv()
        NotifyIcon1.Icon = Nothing
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "DesktopDecretary", "Null") Is "Null" Then
            RES = MsgBox("    作为一个桌面小秘书服务，该程序占用系统资源极少，将其设置为每" & vbNewLine & "次随系统启动而运行，能极大地方便您随时关注自己的提醒事务。若允许" & vbNewLine & "请单击""是""，否则单击""否""。 ", MsgBoxStyle.YesNo, "360桌面秘书温馨提示")
            If RES = MsgBoxResult.Yes Then
                Try
                    My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", "DesktopDecretary", Application.StartupPath & "\desktopsecretary.exe")
                Catch
                End Try
            End If

        End If
        End
    End Sub

    Private Sub ToolStripMenuItemEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemEdit.Click
        FormEnterText.Show()
    End Sub

    Private Sub 最小化ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 最小化ToolStripMenuItem.Click
        Me.Hide()
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Me.Show()
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub 实用查询ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 实用查询ToolStripMenuItem.Click
        FormQuery.Show()
    End Sub

    ''' <summary>
    ''' With an empty box it opens the search site without a query; otherwise the trimmed text is
    ''' URL-escaped into the query string.
    ''' </summary>
    Private Sub ButtonSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSearch.Click
        Dim sUrl As String
        If TextBoxSearchText.Text.Trim = "" Then
            sUrl = "http://www.baidu.com/s?tn=YOUR_BAIDU_TN"
        Else
            sUrl = "http://www.baidu.com/s?wd=" & Uri.EscapeDataString(TextBoxSearchText.Text.Trim) & "&tn=YOUR_BAIDU_TN"
        End If
        Process.Start(sUrl)
    End Sub

    Private Sub ToolStripMenuItemLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemLock.Click
        FormLockScreen.Show()
    End Sub

    ''' <summary>
    ''' Toggles the search box, updates the menu caption to offer the opposite action, and redraws.
    ''' ReDrawForm applies the visibility and the layout.
    ''' </summary>
    Private Sub ToolStripMenuItemSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSearch.Click
        SearchOn = Not SearchOn
        If SearchOn Then
            ToolStripMenuItemSearch.Text = "隐藏桌面搜索"
        Else
            ToolStripMenuItemSearch.Text = "显示桌面搜索"
        End If
        ReDrawForm()
    End Sub

    ''' <summary>
    ''' Toggles the text background panel; ReDrawForm resizes the panel to zero or to the text size.
    ''' </summary>
    Private Sub ToolStripMenuItemBackground_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemBackground.Click
        BackG = Not BackG
        If BackG Then
            ToolStripMenuItemBackground.Text = "隐藏文字背景"
        Else
            ToolStripMenuItemBackground.Text = "显示文字背景"
        End If
        ReDrawForm()
    End Sub


    Private Sub 日程提醒ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日程提醒ToolStripMenuItem.Click
        FormRiCheng.Show()
    End Sub

    Private Sub 闹铃ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 闹铃ToolStripMenuItem.Click
        FormNaoLing.Show()
    End Sub

    Private Sub ToolStripMenuItemPowerOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemPowerOff.Click
        FormPowerOff.Show()
    End Sub



    ''' <summary>
    ''' SkinID 2 selects the pencil skin in ReDrawForm, which shares its drawing with SkinID 0.
    ''' </summary>
    Private Sub ToolStripMenuItemSkinPencil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSkinPencil.Click
        SkinID = 2
        ReDrawForm()
    End Sub

    Private Sub ToolStripMenuItemWallPaper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemWallPaper.Click
        FormWallPaper.Show()
    End Sub



    ''' <summary>
    ''' SkinID 1 selects the skin drawn from the "None" resource.
    ''' </summary>
    Private Sub ToolStripMenuItemSkinNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSkinNone.Click
        SkinID = 1
        ReDrawForm()
    End Sub

    Private Sub ToolStripMenuItemSkinMouse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSkinMouse.Click
        SkinID = 3
        ReDrawForm()
    End Sub


    ''' <summary>
    ''' Opacity applies to the whole window. It is not among the values SaveEnv writes, so it resets
    ''' on the next start.
    ''' </summary>
    Private Sub ToolStripMenuItemOpacity10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemOpacity10.Click
        Me.Opacity = 0.1
    End Sub

    Private Sub ToolStripMenuItemOpacity20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemOpacity20.Click
        Me.Opacity = 0.2
    End Sub

    Private Sub ToolStripMenuItemOpacity30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemOpacity30.Click
        Me.Opacity = 0.3
    End Sub

    Private Sub ToolStripMenuItemOpacity40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemOpacity40.Click
        Me.Opacity = 0.4
    End Sub

    Private Sub ToolStripMenuItemOpacity50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemOpacity50.Click
        Me.Opacity = 0.5
    End Sub

    Private Sub ToolStripMenuItemOpacity60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemOpacity60.Click
        Me.Opacity = 0.6
    End Sub

    Private Sub ToolStripMenuItemOpacity70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemOpacity70.Click
        Me.Opacity = 0.7
    End Sub

    Private Sub ToolStripMenuItemOpacity80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemOpacity80.Click
        Me.Opacity = 0.8
    End Sub

    Private Sub ToolStripMenuItemOpacity90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemOpacity90.Click
        Me.Opacity = 0.9
    End Sub

    Private Sub ToolStripMenuItemOpacity100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemOpacity100.Click
        Me.Opacity = 1.0
    End Sub

    Private Sub 桌面解锁密码ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 桌面解锁密码ToolStripMenuItem.Click
        FormUnlockPass.Show()
    End Sub
End Class
