''' <summary>
''' Checks playback from frmMain: the station buttons, the tray menu's Play and Mute, both exit
''' items and the About box. It reads the player's Playing property, which holds URL as it stood at
''' the last play and is empty before any play.
''' </summary>
Public Class PlayingTests
    <Fact>
    Public Sub OpensWithTheTwentyFiveStationButtons()
        Dim f = Fresh()
        Assert.True(f.Visible)
        ' The station group holds 25 buttons, and none of them carries a context menu.
        Assert.Equal(25, f.GroupBox1.Controls.OfType(Of Button)().Count())
        Assert.All(f.GroupBox1.Controls.OfType(Of Button)(), Sub(b) Assert.Null(b.ContextMenuStrip))
        f.Close()
    End Sub

    <Fact>
    Public Sub AStationButtonPlaysItsAddressAndTheTitleFollows()
        Dim f = Fresh()
        f.cmdDerti.PerformClick()
        Dim derti = f.player.Playing
        Assert.StartsWith("http", derti)
        Assert.Equal("Greek Radio - Derti 98.6", f.Text)
        f.cmdCaptainJack.PerformClick()
        Assert.NotEqual(derti, f.player.Playing)
        ' Playing equals URL, which shows that the button set the address before calling play.
        Assert.Equal(f.player.URL, f.player.Playing)
        Assert.Equal("Greek Radio - Captain Jack 96.6", f.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TrayPlayPlaysTheLastStationAgainAndNothingBeforeOne()
        Dim f = Fresh()
        f.PlayToolStripMenuItem.PerformClick()
        Assert.Equal("", f.player.Playing)
        f.cmdSfera.PerformClick()
        Dim sfera = f.player.Playing
        ' Playing another address through the player directly must not change what the tray's Play
        ' repeats; it stays the last station chosen in the form.
        f.player.URL = "http://elsewhere/"
        f.player.Ctlcontrols.play()
        f.PlayToolStripMenuItem.PerformClick()
        Assert.Equal(sfera, f.player.Playing)
        f.Close()
    End Sub

    <Fact>
    Public Sub MuteTwiceMutesThenUnmutes()
        Dim f = Fresh()
        f.MuteToolStripMenuItem.PerformClick()
        Assert.True(f.player.settings.mute)
        Assert.True(f.MuteToolStripMenuItem.Checked)
        f.MuteToolStripMenuItem.PerformClick()
        Assert.False(f.player.settings.mute)
        Assert.False(f.MuteToolStripMenuItem.Checked)
        f.Close()
    End Sub

    <Fact>
    Public Sub BothExitsCloseTheWindow()
        Dim f = Fresh()
        f.mnuExit.PerformClick()
        ' mnuExit disposes the form, so a new one is opened to test the tray's Exit.
        Assert.True(f.IsDisposed)
        f = Open()
        f.ExitToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsItsBox()
        Dim f = Fresh()
        Assert.Equal(1, BoxesClosed(Sub() f.AboutToolStripMenuItem.PerformClick()))
        f.Close()
    End Sub
End Class
