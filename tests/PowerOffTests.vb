''' <summary>
''' Tests the timed shutdown. ShutdownShown sets it to the current second and speeds up TimerCM, so
''' the board opens the countdown form quickly. The host then looks in the child's output for the
''' ExitWindowsEx request, or for its absence.
''' </summary>
Public Class PowerOffTests
    'Sets the timed shutdown in FormPowerOff to this second and lets the board's timer reach it.
    Private Function ShutdownShown(ByVal b As FormBoard) As FormGuanJiTiShi
        b.ToolStripMenuItemPowerOff.PerformClick()
        Dim f As FormPowerOff = Shown(Of FormPowerOff)()
        f.CheckBoxOn.Checked = True
        ' The current time in whole seconds, as a picker would give it.
        f.DateTimePickerTime.Value = ThisSecond()
        f.ButtonOK.PerformClick()
        b.TimerCM.Interval = 100
        Pump(Function() Shown(Of FormGuanJiTiShi)() IsNot Nothing)
        Return Shown(Of FormGuanJiTiShi)()
    End Function

    ''' <summary>
    ''' Once the countdown shows, the first and seventeenth lines of OOptions.Dat must read 3 (skin)
    ''' and True. A 10 ms countdown then reaches 0 and requests flags 5.
    ''' </summary>
    <Fact>
    Public Sub ShutdownTimeSavesTheSettingsAndTheCountdownEndsInTheRequest()
        If Not InChild(Me) Then
            Assert.Contains("ExitWindowsEx(5, 0)", Output)
            Return
        End If
        Dim b As FormBoard = Board()
        b.ToolStripMenuItemSkinMouse.PerformClick()
        Dim g As FormGuanJiTiShi = ShutdownShown(b)
        Assert.Equal("3", IO.File.ReadAllLines(Application.StartupPath & "/OOptions.Dat")(0))
        Assert.Equal("True", IO.File.ReadAllLines(Application.StartupPath & "/OOptions.Dat")(16))
        g.TimerCountDown.Interval = 10
        Pump(Function() g.LabelInfo.Text.Contains(" 0 "))
        Assert.Equal("计算机将在 0 秒后关闭。", g.LabelInfo.Text)
    End Sub

    ''' <summary>
    ''' Cancelling right after the countdown starts must clear PowerOffStatus and close the form.
    ''' The form must not reopen within a second, and the host checks that no shutdown was
    ''' requested.
    ''' </summary>
    <Fact>
    Public Sub CancellingTheCountdownStopsIt()
        If Not InChild(Me) Then
            Assert.DoesNotContain("ExitWindowsEx", Output)
            Return
        End If
        Dim g As FormGuanJiTiShi = ShutdownShown(Board())
        g.TimerCountDown.Interval = 10
        g.ButtonCancel.PerformClick()
        Assert.False(PowerOffStatus)
        Pump(Function() Shown(Of FormGuanJiTiShi)() IsNot Nothing, 1000)
        Assert.Null(Shown(Of FormGuanJiTiShi)())
    End Sub
End Class
