'Stand-in for the Windows API functions that the program declares from user32 and kernel32, which do not
'exist under Mono. Each keeps its Windows name and signature. SendMessage moves a window with the mouse for
'WM_NCLBUTTONDOWN/HTCAPTION, SystemParametersInfo records the wallpaper in the registry and ExitWindowsEx
'writes the shutdown request to standard output; the others only let the code run.
Partial Module ModuleMain
    Public Function ReleaseCapture() As Boolean
        Return True
    End Function

    Public Function SendMessage(ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
        Dim frm As Control = Control.FromHandle(New IntPtr(hWnd))
        If wMsg = WM_NCLBUTTONDOWN AndAlso wParam = HTCAPTION AndAlso frm IsNot Nothing Then
            Dim start As Point = Control.MousePosition, origin As Point = frm.Location
            Do While Control.MouseButtons = MouseButtons.Left
                Application.DoEvents()
                frm.Location = New Point(origin.X + Control.MousePosition.X - start.X, origin.Y + Control.MousePosition.Y - start.Y)
                Threading.Thread.Sleep(10)
            Loop
        End If
        Return 0
    End Function

    Public Function FindWindow(ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
        Return IntPtr.Zero
    End Function

    Public Function SetParent(ByVal hWndChild As IntPtr, ByVal hWndNewParent As IntPtr) As IntPtr
        Return IntPtr.Zero
    End Function

    Public Function SystemParametersInfo(ByVal uAction As Integer, ByVal uParam As Integer, ByVal lpvParam As String, ByVal fuWinIni As Integer) As Integer
        If uAction = SPI_SETDESKWALLPAPER Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "Wallpaper", lpvParam)
        End If
        Return 1
    End Function

    Public Function SetProcessWorkingSetSize(ByVal hProcess As IntPtr, ByVal dwMinimumWorkingSetSize As Integer, ByVal dwMaximumWorkingSetSize As Integer) As Integer
        Return 1
    End Function

    Public Function ExitWindowsEx(ByVal uFlags As Integer, ByVal dwReason As Integer) As Integer
        Console.WriteLine("ExitWindowsEx(" & uFlags & ", " & dwReason & "): request to shut the computer down")
        Return 1
    End Function
End Module
