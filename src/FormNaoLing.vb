''' <summary>
''' Edits the five NaoLingTF and NaoLing pairs in ModuleMain. Load gathers the check boxes and
''' pickers into arrays, so index i always pairs with entry i. OK writes all five back.
''' </summary>
Public Class FormNaoLing
    Private chk() As CheckBox, dtp() As DateTimePicker

    Private Sub FormNaoLing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chk = New CheckBox() {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5}
        dtp = New DateTimePicker() {DateTimePicker1, DateTimePicker2, DateTimePicker3, DateTimePicker4, DateTimePicker5}
        For i As Integer = 0 To 4
            chk(i).Checked = NaoLingTF(i)
            ' Only the time of day is kept. A Date left at its default year 1 lies below the
            ' picker's minimum date and would throw.
            dtp(i).Value = Today.Add(NaoLing(i).TimeOfDay)
        Next
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        For i As Integer = 0 To 4
            NaoLingTF(i) = chk(i).Checked
            NaoLing(i) = dtp(i).Value
        Next
        Close()
    End Sub
End Class
