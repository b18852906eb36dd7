''' <summary>
''' Changes UnlockKey only when the old entry matches it and the two new entries agree. Otherwise
''' the message names the failed check and the form stays open.
''' </summary>
Public Class FormUnlockPass
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        If TextBoxOld.Text <> UnlockKey Then
            LabelMsg.Text = "原密码错误，密码未修改。"
        ElseIf TextBoxNew1.Text <> TextBoxNew2.Text Then
            LabelMsg.Text = "两次输入的新密码不一致，密码未修改。"
        Else
            UnlockKey = TextBoxNew1.Text
            Close()
        End If
    End Sub
End Class
