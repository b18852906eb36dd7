''' <summary>
''' Opens the board's wallpaper and query forms in a child process and checks what they do: the
''' wallpaper rotation writes each picked picture in turn into the desktop registry, and the query
''' form's Go button hands the chosen site to the browser.
''' </summary>
Public Class WallPaperQueryTests
    <Fact>
    Public Sub PicturesPickedBecomeTheWallpaperInTurn()
        If Not InChild(Me) Then Return
        Dim pictures() As String = {Folder & "wp1.png", Folder & "wp2.png"}
        ' The two pictures have different sizes, so loading the wallpaper file shows which one was
        ' applied.
        Call New Bitmap(30, 20).Save(pictures(0), Imaging.ImageFormat.Png)
        Call New Bitmap(40, 10).Save(pictures(1), Imaging.ImageFormat.Png)
        Dim b As FormBoard = Board()
        b.ToolStripMenuItemWallPaper.PerformClick()
        Dim f As FormWallPaper = Shown(Of FormWallPaper)()
        f.ListBoxPictures.Items.AddRange(pictures)
        f.NumericUpDownMinutes.Value = 5
        f.RadioButtonStretch.Checked = True
        f.CheckBoxOn.Checked = True
        f.ButtonOK.PerformClick()
        b.TimerCM.Interval = 100
        ' The expected sizes run first, second, first, which shows the rotation wraps back after
        ' the last picture.
        For Each size As Size In {New Size(30, 20), New Size(40, 10), New Size(30, 20)}
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "Wallpaper", "")
            ' The clock has not been moved, so half a second of pumping must leave the blanked
            ' value untouched.
            Pump(Function() False, 500)
            Assert.Equal("", My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "Wallpaper", ""))
            ' Setting PreWPCTime six minutes back passes the five-minute interval, so the next
            ' timer tick should change the wallpaper.
            PreWPCTime = Now.AddMinutes(-6)
            Pump(Function() My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "Wallpaper", "") <> "")
            Dim wallpaper As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "Wallpaper", "")
            Assert.StartsWith(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), wallpaper)
            ' Stretch is checked on the form, and Windows records stretch as WallpaperStyle "2".
            Assert.Equal("2", My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "WallpaperStyle", ""))
            Using shown As New Bitmap(wallpaper)
                Assert.Equal(size, shown.Size)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub SiteChosenInQueryOpensInTheBrowser()
        If Not InChild(Me) Then Return
        Board().实用查询ToolStripMenuItem.PerformClick()
        Dim f As FormQuery = Shown(Of FormQuery)()
        f.ListBoxSites.SelectedIndex = 2
        Assert.Equal("http://www.qq.com", BrowserAddress(AddressOf f.ButtonGo.PerformClick))
    End Sub
End Class
