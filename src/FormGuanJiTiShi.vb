''' <summary>
''' Counts down from 30 seconds, one per TimerCountDown tick. At zero it asks ExitWindowsEx for a
''' forced shutdown (1 Or 4 = 5). Cancel stops the count and turns the timed shutdown off.
''' </summary>
Public Class FormGuanJiTiShi
    Private SecondsLeft As Integer = 30

    Private Sub TimerCountDown_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCountDown.Tick
        SecondsLeft = SecondsLeft - 1
        LabelInfo.Text = "计算机将在 " & SecondsLeft & " 秒后关闭。"
        If SecondsLeft = 0 Then
            TimerCountDown.Stop()
            ExitWindowsEx(EWX_SHUTDOWN Or EWX_FORCE, 0)
        End If
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        TimerCountDown.Stop()
        PowerOffStatus = False
        Close()
    End Sub
End Class
