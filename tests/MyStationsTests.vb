''' <summary>
''' Checks the My Stations list through frmMain's own controls. Each test starts from Fresh, which
''' wipes the kept settings and the stations file, adds addresses with Add, and closes the form at
''' the end. Saving is checked by closing and then calling Open, which keeps what was saved. Export
''' and import go through a temporary file.
''' </summary>
Public Class MyStationsTests
    <Fact>
    Public Sub AddListsEachAddressAndRefusesAnEmptyBox()
        Dim f = Fresh()
        Add(f, "http://one/")
        Add(f, "http://two/")
        Assert.True(f.SaveMyStationsToolStripMenuItem.Enabled)
        ' An address made only of spaces is refused with exactly one message box, and it is not
        ' added to the list.
        Assert.Equal(1, BoxesClosed(Sub() Add(f, "  ")))
        Assert.Equal({"http://one/", "http://two/"}, f.lstMyStations.Items.Cast(Of String)())
        f.Close()
    End Sub

    <Fact>
    Public Sub RemoveTakesOnlyTheSelectedEntry()
        Dim f = Fresh()
        Add(f, "http://one/")
        Add(f, "http://two/")
        ' With no entry selected, Remove must leave both entries in place.
        f.lstMyStations.SelectedIndex = -1
        f.cmdRemove.PerformClick()
        Assert.Equal(2, f.lstMyStations.Items.Count)
        f.lstMyStations.SelectedIndex = 0
        f.cmdRemove.PerformClick()
        Assert.Equal({"http://two/"}, f.lstMyStations.Items.Cast(Of String)())
        f.Close()
    End Sub

    <Fact>
    Public Sub LaunchPlaysTheChosenEntry()
        Dim f = Fresh()
        Add(f, "http://one/")
        Add(f, "http://two/")
        f.lstMyStations.SelectedIndex = 0
        ' Selecting an entry copies its address into the text box.
        Assert.Equal("http://one/", f.txtMyStation.Text)
        f.cmdLaunch.PerformClick()
        Assert.Equal("http://one/", f.player.Playing)
        Assert.Equal("Greek Radio - http://one/", f.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub SavedListComesBackAtTheNextStart()
        Dim f = Fresh()
        Add(f, "http://one/")
        Add(f, "http://two/")
        f.SaveMyStationsToolStripMenuItem.PerformClick()
        ' Saving turns the Save item off, and after Open the reloaded list also counts as saved.
        Assert.False(f.SaveMyStationsToolStripMenuItem.Enabled)
        f.Close()
        f = Open()
        Assert.Equal({"http://one/", "http://two/"}, f.lstMyStations.Items.Cast(Of String)())
        Assert.False(f.SaveMyStationsToolStripMenuItem.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub ExportThenImportGivesTheSameEntries()
        Dim file = IO.Path.GetTempFileName()
        Dim f = Fresh()
        Add(f, "http://one/")
        Add(f, "http://two/")
        f.ExportStations(file)
        f.Close()
        ' Fresh deletes the stations file, so the entries can only come from the import, which
        ' leaves them unsaved.
        f = Fresh()
        f.ImportStations(file)
        Assert.Equal({"http://one/", "http://two/"}, f.lstMyStations.Items.Cast(Of String)())
        Assert.True(f.SaveMyStationsToolStripMenuItem.Enabled)
        f.Close()
        IO.File.Delete(file)
    End Sub
End Class
