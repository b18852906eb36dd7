''' <summary>
''' Passes the selected row's text to Process.Start, on Go or a double-click; with no selection it
''' does nothing.
''' </summary>
Public Class FormQuery
    Private Sub ButtonGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGo.Click, ListBoxSites.DoubleClick
        If ListBoxSites.SelectedIndex >= 0 Then Process.Start(ListBoxSites.Text)
    End Sub
End Class
