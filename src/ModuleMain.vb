''' <summary>
''' Holds the program's shared state as module fields, read and written directly by the forms and
''' grouped by the data file each belongs to. Also holds the Windows API constants and three small
''' wrappers.
''' </summary>
Module ModuleMain
    '桌面文字外观（Options.Dat）
    Public ColorMode As Boolean
    Public Color0 As Color, Color1 As Color, Color2 As Color, Color3 As Color, Color4 As Color
    Public LunKuoXian As Boolean
    Public mFont As Font
    '界面与提醒设置（OOptions.Dat）
    Public SkinID As Integer
    Public BackG As Boolean
    Public SearchOn As Boolean
    ''' <summary>
    ''' Upper bound 4 gives five entries, one for each check box and picker pair in FormNaoLing.
    ''' </summary>
    Public NaoLingTF(4) As Boolean
    Public NaoLing(4) As Date
    Public PowerOffStatus As Boolean
    Public PowerOffTime As Date
    ''' <summary>
    ''' Starts empty, so FormUnlockPass accepts an empty old password until a key has been set.
    ''' </summary>
    Public UnlockKey As String = ""
    '日程提醒（Alert.Dat）
    Public TiXingTime(-1) As Date
    Public TiXingThings(-1) As String
    '壁纸自动更换
    Public WallPaperChangeOn As Boolean
    Public WPCTime As Integer
    Public WPDisplayM As Integer
    Public WPIndex As Integer
    Public PreWPCTime As Date

    ''' <summary>
    ''' Sent with HTCAPTION, this makes a press on the form drag it as if by its title bar.
    ''' </summary>
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HTCAPTION As Integer = 2
    Public Const SPI_SETDESKWALLPAPER As Integer = 20
    Public Const SPIF_UPDATEINIFILE As Integer = &H1
    Public Const SPIF_SENDWININICHANGE As Integer = &H2
    ''' <summary>
    ''' EWX_SHUTDOWN Or EWX_FORCE is 5, the value FormGuanJiTiShi passes.
    ''' </summary>
    Public Const EWX_SHUTDOWN As Integer = &H1
    Public Const EWX_FORCE As Integer = &H4

    '把窗体放到桌面上，使其不随“显示桌面”而隐藏
    Public Sub PinToDesktop(ByVal frm As Form)
        Dim hDesktop As IntPtr = FindWindow("Progman", Nothing)
        SetParent(frm.Handle, hDesktop)
    End Sub

    Public Sub SetWallpaper(ByVal FileName As String)
        ' Persists the new wallpaper and broadcasts the change.
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, FileName, SPIF_UPDATEINIFILE Or SPIF_SENDWININICHANGE)
    End Sub

    '释放本程序占用的物理内存
    Public Sub SetProcessWorkingSetSize()
        ' Calls the three-argument overload of the same name, not itself; -1 for both sizes asks
        ' for the working set to be trimmed.
        SetProcessWorkingSetSize(Process.GetCurrentProcess().Handle, -1, -1)
    End Sub
End Module
