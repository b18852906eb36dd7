''' <summary>
''' Edits the wallpaper rotation. The picture list is copied from FormBoard.ComboBoxWallPaper into
''' ListBoxPictures, and the open dialog can add several files at once. OK copies the list back and
''' resets WPIndex, then stores the minutes, display mode and on switch.
''' </summary>
Public Class FormWallPaper
    Private Sub FormWallPaper_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each f As Object In FormBoard.ComboBoxWallPaper.Items
            ListBoxPictures.Items.Add(f)
        Next
        NumericUpDownMinutes.Value = WPCTime
        ' WPDisplayM 2 checks the stretch option; 1 checks neither button here.
        RadioButtonStretch.Checked = (WPDisplayM = 2)
        CheckBoxOn.Checked = WallPaperChangeOn
    End Sub

    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then ListBoxPictures.Items.AddRange(OpenFileDialog1.FileNames)
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        FormBoard.ComboBoxWallPaper.Items.Clear()
        For Each f As Object In ListBoxPictures.Items
            FormBoard.ComboBoxWallPaper.Items.Add(f)
        Next
        ' The list may have changed, so rotation starts again at the first picture.
        WPIndex = 0
        WPCTime = NumericUpDownMinutes.Value
        ' Center gives 1; anything else gives 2.
        If RadioButtonCenter.Checked Then WPDisplayM = 1 Else WPDisplayM = 2
        WallPaperChangeOn = CheckBoxOn.Checked
        Close()
    End Sub
End Class
