''' <summary>
''' Checks that only UnlockKey closes the lock screen, and that FormUnlockPass changes the key only
''' when its checks pass.
''' </summary>
Public Class LockTests
    ''' <summary>
    ''' With UnlockKey still empty, an empty entry unlocks and an empty old entry lets a new key be
    ''' set. After that, a wrong key keeps the screen open even through Close, because FormClosing
    ''' cancels it.
    ''' </summary>
    <Fact>
    Public Sub PasswordSetInUnlockPassIsTheOneThatUnlocks()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        b.ToolStripMenuItemLock.PerformClick()
        Shown(Of FormLockScreen)().ButtonUnlock.PerformClick()
        Assert.Null(Shown(Of FormLockScreen)())
        b.桌面解锁密码ToolStripMenuItem.PerformClick()
        Dim p As FormUnlockPass = Shown(Of FormUnlockPass)()
        p.TextBoxNew1.Text = "芝麻开门"
        p.TextBoxNew2.Text = "芝麻开门"
        p.ButtonOK.PerformClick()
        Assert.Equal("芝麻开门", UnlockKey)
        b.ToolStripMenuItemLock.PerformClick()
        Dim l As FormLockScreen = Shown(Of FormLockScreen)()
        l.TextBoxPass.Text = "芝麻"
        l.ButtonUnlock.PerformClick()
        l.Close()
        Assert.True(l.Visible)
        Assert.Contains("密码错误", l.LabelMsg.Text)
        l.TextBoxPass.Text = "芝麻开门"
        l.ButtonUnlock.PerformClick()
        Assert.Null(Shown(Of FormLockScreen)())
    End Sub

    ''' <summary>
    ''' First the old key is wrong; then it is right, but the new entries differ. Each time
    ''' UnlockKey stays unchanged and the form stays open with the matching message.
    ''' </summary>
    <Fact>
    Public Sub WrongCurrentPasswordOrDifferentNewOnesLeaveThePasswordAsItWas()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        UnlockKey = "旧的"
        b.桌面解锁密码ToolStripMenuItem.PerformClick()
        Dim p As FormUnlockPass = Shown(Of FormUnlockPass)()
        p.TextBoxOld.Text = "不对"
        p.TextBoxNew1.Text = "新的"
        p.TextBoxNew2.Text = "新的"
        p.ButtonOK.PerformClick()
        Assert.Contains("原密码错误", p.LabelMsg.Text)
        p.TextBoxOld.Text = "旧的"
        p.TextBoxNew2.Text = "新"
        p.ButtonOK.PerformClick()
        Assert.Contains("不一致", p.LabelMsg.Text)
        Assert.Equal("旧的", UnlockKey)
        Assert.True(p.Visible)
    End Sub
End Class
