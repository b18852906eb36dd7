''' <summary>
''' Keeps the form open until the typed text equals UnlockKey. FormClosing cancels every close, even
''' the one Close raises, while Unlocked is False.
''' </summary>
Public Class FormLockScreen
    Private Unlocked As Boolean

    Private Sub ButtonUnlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUnlock.Click
        If TextBoxPass.Text = UnlockKey Then
            Unlocked = True
            Close()
        Else
            LabelMsg.Text = "密码错误，计算机仍处于锁定状态。"
            TextBoxPass.Clear()
        End If
    End Sub

    Private Sub FormLockScreen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = Not Unlocked
    End Sub
End Class
