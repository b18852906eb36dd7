''' <summary>
''' Tests reminders and alarms end to end. Entries go in through FormRiCheng or FormNaoLing at the
''' current whole second and TimerCM is cut to 100 ms. The message loop is then pumped until the
''' matching form appears or the timeout passes.
''' </summary>
Public Class ReminderTests
    ''' <summary>
    ''' Fills the picker and text, then clicks Add, as a user would.
    ''' </summary>
    Private Sub Add(ByVal f As FormRiCheng, ByVal time As Date, ByVal things As String)
        f.DateTimePickerTime.Value = time
        f.TextBoxThings.Text = things
        f.ButtonAdd.PerformClick()
    End Sub

    ''' <summary>
    ''' One entry due this second must open FormTiXingZhong showing its text.
    ''' </summary>
    <Fact>
    Public Sub ReminderAddedInRiChengIsShownWhenItsTimeComes()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        b.日程提醒ToolStripMenuItem.PerformClick()
        Dim f As FormRiCheng = Shown(Of FormRiCheng)()
        Add(f, ThisSecond(), "交周报")
        Assert.Equal(1, f.ListBoxRiCheng.Items.Count)
        b.TimerCM.Interval = 100
        Pump(Function() Shown(Of FormTiXingZhong)() IsNot Nothing)
        Assert.Equal("交周报", Shown(Of FormTiXingZhong)().TextBoxTiXing.Text)
    End Sub

    ''' <summary>
    ''' Adds entries for now and tomorrow. Deleting row 0 must shift tomorrow's entry to index 0;
    ''' deleting again leaves both arrays empty, with UBound -1. No reminder form may then appear
    ''' within a second.
    ''' </summary>
    <Fact>
    Public Sub DeletedReminderNoLongerFires()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        b.日程提醒ToolStripMenuItem.PerformClick()
        Dim f As FormRiCheng = Shown(Of FormRiCheng)()
        Dim tomorrow As Date = ThisSecond().AddDays(1)
        Add(f, ThisSecond(), "取消的会")
        Add(f, tomorrow, "明天的会")
        f.ListBoxRiCheng.SelectedIndex = 0
        f.ButtonDelete.PerformClick()
        Assert.Equal({"明天的会"}, TiXingThings)
        Assert.Equal({tomorrow}, TiXingTime)
        f.ListBoxRiCheng.SelectedIndex = 0
        f.ButtonDelete.PerformClick()
        Assert.Equal(-1, UBound(TiXingTime))
        Assert.Equal(0, f.ListBoxRiCheng.Items.Count)
        b.TimerCM.Interval = 100
        Pump(Function() Shown(Of FormTiXingZhong)() IsNot Nothing, 1000)
        Assert.Null(Shown(Of FormTiXingZhong)())
    End Sub

    ''' <summary>
    ''' The third box and picker map to index 2. The ringing form's label must start with the set
    ''' time as HH:mm:ss.
    ''' </summary>
    <Fact>
    Public Sub AlarmSetInNaoLingRingsAtItsTime()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        b.闹铃ToolStripMenuItem.PerformClick()
        Dim f As FormNaoLing = Shown(Of FormNaoLing)()
        Dim ring As Date = ThisSecond()
        f.CheckBox3.Checked = True
        f.DateTimePicker3.Value = ring
        f.ButtonOK.PerformClick()
        Assert.True(NaoLingTF(2))
        b.TimerCM.Interval = 100
        Pump(Function() Shown(Of FormNaoNaoNao)() IsNot Nothing)
        Assert.Equal(ring.ToString("HH:mm:ss") & "到了，闹铃进行中。", Shown(Of FormNaoNaoNao)().Label1.Text)
    End Sub
End Class
