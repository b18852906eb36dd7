''' <summary>
''' Lists and edits TiXingTime and TiXingThings, parallel arrays whose entry i matches list row i.
''' Every add or delete changes the shared arrays at once, with no OK step.
''' </summary>
Public Class FormRiCheng
    Private Sub FormRiCheng_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Integer = 0 To UBound(TiXingTime)
            ListBoxRiCheng.Items.Add(TiXingTime(i) & "  " & TiXingThings(i))
        Next
    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        ' UBound of an empty array is -1, so the first entry lands at index 0.
        Dim n As Integer = UBound(TiXingTime) + 1
        ReDim Preserve TiXingTime(n)
        ReDim Preserve TiXingThings(n)
        TiXingTime(n) = DateTimePickerTime.Value
        TiXingThings(n) = TextBoxThings.Text
        ListBoxRiCheng.Items.Add(TiXingTime(n) & "  " & TiXingThings(n))
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        Dim n As Integer = ListBoxRiCheng.SelectedIndex
        If n < 0 Then Exit Sub
        ' Shifts later entries down one place. E.g. deleting row 0 of three copies 1 to 0 and 2 to
        ' 1; the arrays then shrink to two.
        For i As Integer = n To UBound(TiXingTime) - 1
            TiXingTime(i) = TiXingTime(i + 1)
            TiXingThings(i) = TiXingThings(i + 1)
        Next
        ReDim Preserve TiXingTime(UBound(TiXingTime) - 1)
        ReDim Preserve TiXingThings(UBound(TiXingThings) - 1)
        ListBoxRiCheng.Items.RemoveAt(n)
    End Sub
End Class
