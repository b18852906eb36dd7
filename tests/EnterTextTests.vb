''' <summary>
''' Tests FormEnterText opened from the board's edit item. OK must change the label and background
''' and survive a restart; Cancel must change nothing.
''' </summary>
Public Class EnterTextTests
    ''' <summary>
    ''' The board is disposed and the look fields blanked after OK. The values seen at the next
    ''' Board() must therefore come from Plan.Dat and Options.Dat.
    ''' </summary>
    <Fact>
    Public Sub EditedTextAndLookChangeTheBoardAndAreReadAtTheNextStart()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        b.ToolStripMenuItemEdit.PerformClick()
        Dim f As FormEnterText = Shown(Of FormEnterText)()
        Assert.Equal(b.lblTitle.Text, f.TextBoxText.Text)
        f.TextBoxText.Text = "明天九点" & vbCrLf & "开会"
        f.TextBoxText.Font = New Font(FontFamily.GenericSerif, 30, FontStyle.Regular)
        f.CheckBoxColorMode.Checked = True
        f.ButtonColor0.BackColor = Color.Blue
        f.CheckBoxLunKuoXian.Checked = True
        f.ButtonColor4.BackColor = Color.Red
        Dim before As Image = b.BackgroundImage
        f.ButtonOK.PerformClick()
        Assert.Equal("明天九点" & vbCrLf & "开会", b.lblTitle.Text)
        Assert.NotSame(before, b.BackgroundImage)
        b.Dispose()
        ColorMode = False : Color0 = Nothing : LunKuoXian = False : Color4 = Nothing : mFont = Nothing
        b = Board()
        Assert.Equal("明天九点" & vbCrLf & "开会", b.lblTitle.Text)
        Assert.True(ColorMode And LunKuoXian)
        Assert.Equal(Color.Blue.ToArgb(), Color0.ToArgb())
        Assert.Equal(Color.Red.ToArgb(), Color4.ToArgb())
        Assert.Equal(FontFamily.GenericSerif.Name, b.lblTitle.Font.FontFamily.Name)
        Assert.Equal(30, b.lblTitle.Font.Size)
        Assert.False(b.lblTitle.Font.Bold)
    End Sub

    ''' <summary>
    ''' Color1 must keep the red it was loaded with. InChild deleted Plan.Dat, so its absence shows
    ''' that Cancel wrote nothing.
    ''' </summary>
    <Fact>
    Public Sub CancelChangesNothing()
        If Not InChild(Me) Then Return
        Dim b As FormBoard = Board()
        Dim text As String = b.lblTitle.Text
        b.ToolStripMenuItemEdit.PerformClick()
        Dim f As FormEnterText = Shown(Of FormEnterText)()
        f.TextBoxText.Text = "不要了"
        f.ButtonColor1.BackColor = Color.Blue
        f.ButtonCancel.PerformClick()
        Assert.Null(Shown(Of FormEnterText)())
        Assert.Equal(text, b.lblTitle.Text)
        Assert.Equal(Color.Red.ToArgb(), Color1.ToArgb())
        Assert.False(IO.File.Exists(Application.StartupPath & "/Plan.Dat"))
    End Sub
End Class
