''' <summary>
''' Checks the Preferences menu and what it keeps across starts. A test sets a choice, closes the
''' form, then calls Open, which unlike Fresh keeps the saved settings, and inspects the new form.
''' The startup station can be a built-in station or a selected My Stations entry. Start Minimized
''' is enabled once a startup station is chosen and disabled again when it is switched off.
''' </summary>
Public Class PreferencesTests
    <Fact>
    Public Sub AStartupStationPlaysAtTheNextStartUntilDisabled()
        Dim f = Fresh()
        f.RockFM969ToolStripMenuItem.PerformClick()
        Assert.True(f.RockFM969ToolStripMenuItem.Checked)
        Assert.False(f.mnuPreferencesStartupStationDisabled.Checked)
        Assert.True(f.StartMinimizedToolStripMenuItem.Enabled)
        f.Close()
        f = Open()
        Assert.Equal("Greek Radio - Rock FM 96.9", f.Text)
        Assert.NotEqual("", f.player.Playing)
        ' Exactly one entry of the startup-station submenu is checked after the restart.
        Assert.Equal(1, f.mnuPreferencesStartupStationEnabled.DropDownItems.OfType(Of ToolStripMenuItem)().Count(Function(i) i.Checked))
        f.mnuPreferencesStartupStationDisabled.PerformClick()
        Assert.False(f.RockFM969ToolStripMenuItem.Checked)
        Assert.False(f.StartMinimizedToolStripMenuItem.Enabled)
        f.Close()
        f = Open()
        Assert.Equal("", f.player.Playing)
        Assert.True(f.mnuPreferencesStartupStationDisabled.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub MyStationNeedsASelectedEntry()
        Dim f = Fresh()
        Add(f, "http://mine/")
        f.lstMyStations.SelectedIndex = -1
        ' With nothing selected, choosing the custom station shows one message box and leaves the
        ' startup station disabled.
        Assert.Equal(1, BoxesClosed(Sub() f.CustomStation.PerformClick()))
        Assert.True(f.mnuPreferencesStartupStationDisabled.Checked)
        f.lstMyStations.SelectedIndex = 0
        f.CustomStation.PerformClick()
        Assert.True(f.CustomStation.Checked)
        Assert.False(f.mnuPreferencesStartupStationDisabled.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub RightClickSetsThatEntryAsTheStartupStation()
        Dim f = Fresh()
        Add(f, "http://one/")
        Add(f, "http://two/")
        ' The point lies two pixels inside the second entry's rectangle. OnMouseDown is protected,
        ' so it is called through reflection with a right-button single click at that point.
        Dim at = f.lstMyStations.GetItemRectangle(1).Location + New Drawing.Size(2, 2)
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(f.lstMyStations, {New MouseEventArgs(MouseButtons.Right, 1, at.X, at.Y, 0)})
        ' The right click selects the entry under the pointer and shows the right-click menu.
        Assert.Equal(1, f.lstMyStations.SelectedIndex)
        Assert.True(f.MyStationsRightClick.Visible)
        f.SetItAsStartupStationToolStripMenuItem.PerformClick()
        f.Close()
        f = Open()
        Assert.Equal("http://two/", f.player.Playing)
        Assert.True(f.CustomStation.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub MinimizeToTrayHidesTheWindowUntilRestoredAndOffMinimizesPlainly()
        Dim f = Fresh()
        f.WindowState = FormWindowState.Minimized
        ' Window-state changes arrive through the message loop, so WaitFor pumps events for up to
        ' five seconds before the check.
        WaitFor(Function() Not f.Visible)
        Assert.False(f.Visible)
        f.RestoreToolStripMenuItem.PerformClick()
        WaitFor(Function() f.WindowState = FormWindowState.Normal)
        Assert.True(f.Visible)
        Assert.Equal(FormWindowState.Normal, f.WindowState)
        ' Minimize to tray starts out checked, so one click turns it off, and a later minimize
        ' keeps the window visible.
        f.MinimizeToTrayToolStripMenuItem.PerformClick()
        Assert.False(f.MinimizeToTrayToolStripMenuItem.Checked)
        f.WindowState = FormWindowState.Minimized
        WaitFor(Function() f.WindowState = FormWindowState.Minimized)
        Assert.Equal(FormWindowState.Minimized, f.WindowState)
        Assert.True(f.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub StartMinimizedStartsInTheTrayPlaying()
        Dim f = Fresh()
        f.Sfera1022ToolStripMenuItem.PerformClick()
        f.StartMinimizedToolStripMenuItem.PerformClick()
        Assert.True(f.StartMinimizedToolStripMenuItem.Checked)
        f.Close()
        f = Open()
        WaitFor(Function() Not f.Visible)
        Assert.False(f.Visible)
        Assert.Equal("Greek Radio - Sfera 102.2", f.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TheVolumeIsKept()
        Dim f = Fresh()
        ' 30 differs from the player's starting volume of 50, so reading 30 after Open shows the
        ' volume was stored.
        f.player.settings.volume = 30
        f.Close()
        f = Open()
        Assert.Equal(30, f.player.settings.volume)
        f.Close()
    End Sub
End Class
