' A radio player form: preset station buttons and a user-edited "My Stations" list all lead to
' PlayStation, which points the embedded Windows Media Player control at an address and puts what
' is playing in the title. Load fills the Stations table, which ties each preset button and its
' startup-menu item to an address, and attaches shared click handlers to them. It then reads the
' list file and the preferences kept through GetSetting/SaveSetting. Preferences live in string
' fields that each menu change writes back at once through SaveSettings, while the volume is
' written only at close. List edits only enable the Save item, and the file changes on Save or
' Export. Minimizing hides the window to the tray when that preference is on.
Imports WMPLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The double-quote character, for building text that must contain quotes.
    ''' </summary>
    Dim quote As Char = ControlChars.Quote
    ''' <summary>
    ''' Address to play at load. An empty string means none. It holds either a preset's Address or a
    ''' My Stations entry, and ShowStartupStation tells the two apart.
    ''' </summary>
    Dim StartupStation As String
    Dim Exp As Integer = 0
    ''' <summary>
    ''' Title text for the current stream: the preset button's trimmed caption, or the raw address
    ''' for anything else.
    ''' </summary>
    Dim NowPlaying As String
    ''' <summary>
    ''' Last address handed to the player, which the Play menu item replays. It stays Nothing until
    ''' the first play, and VB compares Nothing equal to "", so Play does nothing before then.
    ''' </summary>
    Dim Station As String
    Dim Changes As Integer = 0
    ''' <summary>
    ''' TrayIcon and StartMinimized hold CStr of a Boolean, so their values are "True" or "False".
    ''' Every test compares them with the literal "True".
    ''' </summary>
    Dim TrayIcon As String
    Dim StartMinimized As String
    ''' <summary>
    ''' Player volume. It is read from the player only when the form closes, so changes made in the
    ''' player during a session are saved then.
    ''' </summary>
    Dim Vol As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdERASpor As System.Windows.Forms.Button
    Friend WithEvents cmdVillageRadio As System.Windows.Forms.Button
    Friend WithEvents cmdSupersportFM As System.Windows.Forms.Button
    Friend WithEvents cmdSfera As System.Windows.Forms.Button
    Friend WithEvents cmdRockFM As System.Windows.Forms.Button
    Friend WithEvents cmdRedFM As System.Windows.Forms.Button
    Friend WithEvents cmdRadioGold As System.Windows.Forms.Button
    Friend WithEvents cmdOrange As System.Windows.Forms.Button
    Friend WithEvents cmdNitroRadio As System.Windows.Forms.Button
    Friend WithEvents cmdMadRadio As System.Windows.Forms.Button
    Friend WithEvents cmdLoveRadio As System.Windows.Forms.Button
    Friend WithEvents cmdKosmos As System.Windows.Forms.Button
    Friend WithEvents cmdKissFM As System.Windows.Forms.Button
    Friend WithEvents cmdJohnGreek As System.Windows.Forms.Button
    Friend WithEvents cmdGalaxy As System.Windows.Forms.Button
    Friend WithEvents cmdFlash As System.Windows.Forms.Button
    Friend WithEvents cmdDerti As System.Windows.Forms.Button
    Friend WithEvents cmdCaptainJack As System.Windows.Forms.Button
    Friend WithEvents cmdBestRadio As System.Windows.Forms.Button
    Friend WithEvents cmdAthensDJ As System.Windows.Forms.Button
    Friend WithEvents cmdAnt1 As System.Windows.Forms.Button
    Friend WithEvents cmdAlphaRadio As System.Windows.Forms.Button
    Friend WithEvents cmdRithmos As System.Windows.Forms.Button
    Friend WithEvents cmdLampsiFM As System.Windows.Forms.Button
    Friend WithEvents cmdEnLefkw As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents player As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents txtMyStation As System.Windows.Forms.TextBox
    Friend WithEvents lstMyStations As System.Windows.Forms.ListBox
    Friend WithEvents cmdLaunch As System.Windows.Forms.Button
    Friend WithEvents cmdRemove As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPreferences As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartupStationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPreferencesStartupStationEnabled As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPreferencesStartupStationDisabled As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlphaRadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ant1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AthensDeeJay952ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents import As System.Windows.Forms.OpenFileDialog

    ''' <summary>
    ''' Builds the designer controls only. Stations stays Nothing until Load runs, so no code that
    ''' walks Stations may run before Load.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>The name under which SaveSetting keeps the preferences.</summary>
    Const AppName As String = "Greek Radio"

    ''' <summary>The program's own My Stations file, one address a line.</summary>
    Friend Shared ReadOnly Property MyStationsFile As String
        Get
            Return IO.Path.Combine(Application.UserAppDataPath, "MyStations.txt")
        End Get
    End Property

    ''' <summary>
    ''' Each preset station: its button, its item under Preferences > Startup Station > Enabled and
    ''' its stream address. The addresses could not be tried here (no network): correct them here.
    ''' </summary>
    Dim Stations As (Button As Button, Item As ToolStripMenuItem, Address As String)()

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Each entry links a button and a menu item to one address. Presets are matched to clicks
        ' by object reference and to StartupStation by address. If two entries shared an address,
        ' PlayStation would show the first one's name and ShowStartupStation would check both
        ' items.
        Stations = {
            (cmdAlphaRadio, AlphaRadioToolStripMenuItem, "http://www.alpha989.com/live.asx"),
            (cmdAnt1, Ant1ToolStripMenuItem, "http://www.antenna.gr/radio/live.asx"),
            (cmdAthensDJ, AthensDeeJay952ToolStripMenuItem, "http://www.athensdeejay.gr/live.asx"),
            (cmdBestRadio, BestRadio926ToolStripMenuItem, "http://www.best.gr/live.asx"),
            (cmdCaptainJack, CaptainJack966ToolStripMenuItem, "http://www.captainjack.gr/live.asx"),
            (cmdDerti, Derti986ToolStripMenuItem, "http://www.derti.gr/live.asx"),
            (cmdFlash, Flash960ToolStripMenuItem, "http://www.flash.gr/live.asx"),
            (cmdGalaxy, Galaxy92920ToolStripMenuItem, "http://www.galaxy92.gr/live.asx"),
            (cmdJohnGreek, JohnGreek886ToolStripMenuItem, "http://www.johngreek.gr/live.asx"),
            (cmdKissFM, KissFM929ToolStripMenuItem, "http://www.kissfm.gr/live.asx"),
            (cmdKosmos, Kosmos936ToolStripMenuItem, "http://www.ert.gr/kosmos/live.asx"),
            (cmdLoveRadio, LoveRadio975ToolStripMenuItem, "http://www.loveradio.gr/live.asx"),
            (cmdMadRadio, MadRadio1062ToolStripMenuItem, "http://www.madradio.gr/live.asx"),
            (cmdNitroRadio, NitroRadio1025ToolStripMenuItem, "http://www.nitroradio.gr/live.asx"),
            (cmdOrange, Orange932ToolStripMenuItem, "http://www.orange932.gr/live.asx"),
            (cmdRadioGold, RadioGold1033ToolStripMenuItem, "http://www.radiogold.gr/live.asx"),
            (cmdRedFM, RedFM963ToolStripMenuItem, "http://www.redfm.gr/live.asx"),
            (cmdRockFM, RockFM969ToolStripMenuItem, "http://www.rockfm.gr/live.asx"),
            (cmdSfera, Sfera1022ToolStripMenuItem, "http://www.sfera.gr/live.asx"),
            (cmdSupersportFM, SuperSportFMToolStripMenuItem, "http://www.supersportfm.gr/live.asx"),
            (cmdVillageRadio, VillageRadioToolStripMenuItem, "http://www.villageradio.gr/live.asx"),
            (cmdERASpor, ERASporToolStripMenuItem, "http://www.ert.gr/eraspor/live.asx"),
            (cmdEnLefkw, EnLefkwToolStripMenuItem, "http://www.enlefko.fm/live.asx"),
            (cmdLampsiFM, LampsiToolStripMenuItem, "http://www.lampsifm.gr/live.asx"),
            (cmdRithmos, RithmosToolStripMenuItem, "http://www.rythmosfm.gr/live.asx")}
        ' One shared handler per event kind serves every preset. The handler finds its entry by
        ' comparing sender with the tuple's Button or Item.
        For Each s In Stations
            AddHandler s.Button.Click, AddressOf StationButton_Click
            AddHandler s.Item.Click, AddressOf StartupStationItem_Click
        Next
        NotifyIcon1.Icon = Me.Icon
        ' Adds the saved entries to whatever the list already holds. ListChanged is not called, so
        ' Save stays as the designer left it.
        If IO.File.Exists(MyStationsFile) Then ReadStations(MyStationsFile)
        ' On first run no settings exist. The defaults then come from the designer's menu checks
        ' and the player's current volume, so the first SaveSettings stores those values.
        StartupStation = GetSetting(AppName, "Settings", "StartupStation", "")
        TrayIcon = GetSetting(AppName, "Settings", "TrayIcon", CStr(MinimizeToTrayToolStripMenuItem.Checked))
        StartMinimized = GetSetting(AppName, "Settings", "StartMinimized", CStr(StartMinimizedToolStripMenuItem.Checked))
        Vol = CInt(GetSetting(AppName, "Settings", "Vol", CStr(player.settings.volume)))
        player.settings.volume = Vol
        ' The strings are turned back into check marks only after they have been read.
        ' PreferenceToggle later rebuilds the strings from these checks.
        MinimizeToTrayToolStripMenuItem.Checked = (TrayIcon = "True")
        StartMinimizedToolStripMenuItem.Checked = (StartMinimized = "True")
        ' Must follow the Stations fill and the StartupStation read, because it compares each
        ' preset's address with that value.
        ShowStartupStation()
        ' Start Minimized is honoured only when there is a startup station, which matches
        ' ShowStartupStation enabling that menu item only in that case. Setting WindowState raises
        ' Resize, which hides the window to the tray if TrayIcon is "True".
        If StartupStation <> "" Then
            PlayStation(StartupStation)
            If StartMinimized = "True" Then WindowState = FormWindowState.Minimized
        End If
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Captures the volume before saving, so closing through any route, including both Exit
        ' items, keeps it.
        Vol = player.settings.volume
        SaveSettings()
    End Sub

    ''' <summary>
    ''' Writes all four values on every call, so one preference change also rewrites the others with
    ''' their current field values.
    ''' </summary>
    Private Sub SaveSettings()
        SaveSetting(AppName, "Settings", "StartupStation", StartupStation)
        SaveSetting(AppName, "Settings", "TrayIcon", TrayIcon)
        SaveSetting(AppName, "Settings", "StartMinimized", StartMinimized)
        SaveSetting(AppName, "Settings", "Vol", CStr(Vol))
    End Sub

    ''' <summary>Plays an address: a preset's shows the station's name in the title, any other itself.</summary>
    Private Sub PlayStation(ByVal address As String)
        ' Station keeps the requested address even when it matches no preset, so Play can replay a
        ' custom address.
        Station = address
        ' On a tuple array, FirstOrDefault returns a tuple whose fields are all Nothing when
        ' nothing matches. Button Is Nothing therefore marks a custom address. For a typed My
        ' Stations entry the title becomes "Greek Radio - " followed by that address.
        Dim preset = Stations.FirstOrDefault(Function(s) s.Address = address)
        NowPlaying = If(preset.Button Is Nothing, address, preset.Button.Text.Trim())
        player.URL = Station
        player.Ctlcontrols.play()
        Me.Text = "Greek Radio - " & NowPlaying
    End Sub

    Private Sub StationButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' First cannot fail here, because this handler is attached only to buttons taken from
        ' Stations.
        PlayStation(Stations.First(Function(s) s.Button Is sender).Address)
    End Sub

    Private Sub PlayToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PlayToolStripMenuItem.Click
        If Station <> "" Then PlayStation(Station)
    End Sub

    Private Sub MuteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MuteToolStripMenuItem.Click
        ' The check is flipped by hand and copied into the player. Mute is not among the saved
        ' settings, so it resets on the next run.
        MuteToolStripMenuItem.Checked = Not MuteToolStripMenuItem.Checked
        player.settings.mute = MuteToolStripMenuItem.Checked
    End Sub

    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuExit.Click, ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("Greek Radio" & vbCrLf & vbCrLf & "Listen to Greek radio stations 24/7, and to the stations you add to " &
               quote & "My Stations" & quote & ".", MsgBoxStyle.Information, "About Greek Radio")
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAdd.Click
        ' A blank or whitespace-only entry is refused. Duplicates are accepted, and the entry is
        ' stored trimmed.
        If txtMyStation.Text.Trim() = "" Then
            MsgBox("Type the address of a station in the box, then click " & quote & "Add Station" & quote & ".", MsgBoxStyle.Exclamation)
        Else
            lstMyStations.Items.Add(txtMyStation.Text.Trim())
            ListChanged()
        End If
    End Sub

    Private Sub cmdRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdRemove.Click
        ' SelectedIndex is -1 when nothing is selected, and then the click does nothing.
        If lstMyStations.SelectedIndex >= 0 Then
            lstMyStations.Items.RemoveAt(lstMyStations.SelectedIndex)
            ListChanged()
        End If
    End Sub

    Private Sub cmdLaunch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdLaunch.Click
        PlayStation(txtMyStation.Text)
    End Sub

    Private Sub lstMyStations_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstMyStations.SelectedIndexChanged
        ' Copies the selection into the text box, which is what Launch plays.
        If lstMyStations.SelectedIndex >= 0 Then txtMyStation.Text = CStr(lstMyStations.SelectedItem)
    End Sub

    Private Sub lstMyStations_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lstMyStations.MouseDown
        ' IndexFromPoint returns -1 over empty space, so no menu appears there. A right-click
        ' first selects the entry under the pointer, so the context menu's items act on that
        ' entry.
        Dim index = lstMyStations.IndexFromPoint(e.Location)
        If e.Button = MouseButtons.Right AndAlso index >= 0 Then
            lstMyStations.SelectedIndex = index
            MyStationsRightClick.Show(lstMyStations, e.Location)
        End If
    End Sub

    Private Sub ListChanged()
        ' Counts edits since the last save and enables Save. Save resets both the count and the
        ' item.
        Changes += 1
        SaveMyStationsToolStripMenuItem.Enabled = True
    End Sub

    Private Sub SaveMyStationsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveMyStationsToolStripMenuItem.Click
        ' Writes the whole current list over the program's own file, so removals are persisted
        ' too.
        ExportStations(MyStationsFile)
        Changes = 0
        SaveMyStationsToolStripMenuItem.Enabled = False
    End Sub

    Private Sub mnuFileImport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileImport.Click
        ' Imported lines are appended through ImportStations, which marks the list changed so they
        ' can be saved.
        If import.ShowDialog() = DialogResult.OK Then ImportStations(import.FileName)
    End Sub

    Private Sub mnuFileExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileExport.Click
        If export.ShowDialog() = DialogResult.OK Then ExportStations(export.FileName)
    End Sub

    Friend Sub ImportStations(ByVal path As String)
        ReadStations(path)
        ListChanged()
    End Sub

    Private Sub ReadStations(ByVal path As String)
        ' Trims each line and skips blank ones. Existing entries are kept and duplicates are not
        ' removed. ReadAllLines throws if the file cannot be read, which is why Load checks that
        ' the file exists first.
        For Each line In IO.File.ReadAllLines(path)
            If line.Trim() <> "" Then lstMyStations.Items.Add(line.Trim())
        Next
    End Sub

    Friend Sub ExportStations(ByVal path As String)
        ' Writes one entry per line, the same format ReadStations reads back. An empty list
        ' produces an empty file.
        IO.File.WriteAllLines(path, lstMyStations.Items.Cast(Of String)())
    End Sub

    Private Sub StartupStationItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The clicked item is matched by reference. Its address becomes the startup station, so it
        ' persists even if the list changes later.
        SetStartupStation(Stations.First(Function(s) s.Item Is sender).Address)
    End Sub

    Private Sub CustomStation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CustomStation.Click, SetItAsStartupStationToolStripMenuItem.Click
        ' A custom startup station must come from the selected My Stations entry. Without a
        ' selection only a message appears.
        If lstMyStations.SelectedIndex < 0 Then
            MsgBox("Select a station in " & quote & "My Stations" & quote & " first.", MsgBoxStyle.Exclamation)
        Else
            SetStartupStation(CStr(lstMyStations.SelectedItem))
        End If
    End Sub

    Private Sub mnuPreferencesStartupStationDisabled_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuPreferencesStartupStationDisabled.Click
        ' An empty string is the "no startup station" value that Load and ShowStartupStation test
        ' for.
        SetStartupStation("")
    End Sub

    Private Sub SetStartupStation(ByVal address As String)
        ' Updates the menus and then saves at once, so the choice survives even if the program
        ' ends without closing normally.
        StartupStation = address
        ShowStartupStation()
        SaveSettings()
    End Sub

    ''' <summary>Checks the startup station's item alone, and enables Start Minimized while there is one.</summary>
    Private Sub ShowStartupStation()
        ' Only presets whose address equals StartupStation get checked. A startup address typed
        ' into My Stations that is not a preset checks none of them, and CustomStation is checked
        ' instead. An empty value checks only Disabled and disables Start Minimized, while leaving
        ' its check mark as it was.
        For Each s In Stations
            s.Item.Checked = (s.Address = StartupStation)
        Next
        mnuPreferencesStartupStationDisabled.Checked = (StartupStation = "")
        CustomStation.Checked = StartupStation <> "" AndAlso Not Stations.Any(Function(s) s.Item.Checked)
        StartMinimizedToolStripMenuItem.Enabled = (StartupStation <> "")
    End Sub

    Private Sub PreferenceToggle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MinimizeToTrayToolStripMenuItem.Click, StartMinimizedToolStripMenuItem.Click
        ' One handler serves both toggles. Both strings are rebuilt from the current checks, so
        ' the fields always match the menu.
        Dim item = CType(sender, ToolStripMenuItem)
        item.Checked = Not item.Checked
        TrayIcon = CStr(MinimizeToTrayToolStripMenuItem.Checked)
        StartMinimized = CStr(StartMinimizedToolStripMenuItem.Checked)
        SaveSettings()
    End Sub

    ''' <summary>Under Mono, Show raises Resize while the window is still minimized: Restore is not minimizing.</summary>
    Dim Restoring As Boolean

    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize, Me.Shown
        ' Shown is also handled, so a window minimized during Load is hidden once it first
        ' appears. Restoring stops the Resize raised by Show from hiding it again.
        If WindowState = FormWindowState.Minimized AndAlso TrayIcon = "True" AndAlso Not Restoring Then Hide()
    End Sub

    Private Sub RestoreToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RestoreToolStripMenuItem.Click, NotifyIcon1.DoubleClick
        ' The flag must be set before Show and cleared only after WindowState is Normal. Otherwise
        ' the Resize events in between would see a minimized window and hide it.
        Restoring = True
        Show()
        WindowState = FormWindowState.Normal
        Restoring = False
    End Sub

End Class
