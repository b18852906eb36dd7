''' <summary>
''' Shows and edits the timed shutdown. Only the time of day of PowerOffTime is shown, on today's
''' date. OK stores the picker's full value; closing any other way leaves both fields unchanged.
''' </summary>
Public Class FormPowerOff
    Private Sub FormPowerOff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBoxOn.Checked = PowerOffStatus
        DateTimePickerTime.Value = Today.Add(PowerOffTime.TimeOfDay)
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        PowerOffStatus = CheckBoxOn.Checked
        PowerOffTime = DateTimePickerTime.Value
        Close()
    End Sub
End Class
