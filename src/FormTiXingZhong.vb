''' <summary>
''' Closes itself when its button is clicked; TextBoxTiXing is filled from outside.
''' </summary>
Public Class FormTiXingZhong
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Close()
    End Sub
End Class
