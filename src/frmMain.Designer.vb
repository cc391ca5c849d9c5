Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents export As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BestRadio926ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CaptainJack966ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Derti986ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Flash960ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Galaxy92920ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JohnGreek886ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KissFM929ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Kosmos936ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoveRadio975ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MadRadio1062ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NitroRadio1025ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Orange932ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioGold1033ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedFM963ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RockFM969ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sfera1022ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuperSportFMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VillageRadioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ERASporToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnLefkwToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LampsiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RithmosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomStation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MuteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinimizeToTrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMyStationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StartMinimizedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyStationsRightClick As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SetItAsStartupStationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdRithmos = New System.Windows.Forms.Button
        Me.cmdLampsiFM = New System.Windows.Forms.Button
        Me.cmdEnLefkw = New System.Windows.Forms.Button
        Me.cmdERASpor = New System.Windows.Forms.Button
        Me.cmdVillageRadio = New System.Windows.Forms.Button
        Me.cmdSupersportFM = New System.Windows.Forms.Button
        Me.cmdSfera = New System.Windows.Forms.Button
        Me.cmdRockFM = New System.Windows.Forms.Button
        Me.cmdRedFM = New System.Windows.Forms.Button
        Me.cmdRadioGold = New System.Windows.Forms.Button
        Me.cmdOrange = New System.Windows.Forms.Button
        Me.cmdNitroRadio = New System.Windows.Forms.Button
        Me.cmdMadRadio = New System.Windows.Forms.Button
        Me.cmdLoveRadio = New System.Windows.Forms.Button
        Me.cmdKosmos = New System.Windows.Forms.Button
        Me.cmdKissFM = New System.Windows.Forms.Button
        Me.cmdJohnGreek = New System.Windows.Forms.Button
        Me.cmdGalaxy = New System.Windows.Forms.Button
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MuteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cmdFlash = New System.Windows.Forms.Button
        Me.cmdDerti = New System.Windows.Forms.Button
        Me.cmdCaptainJack = New System.Windows.Forms.Button
        Me.cmdBestRadio = New System.Windows.Forms.Button
        Me.cmdAthensDJ = New System.Windows.Forms.Button
        Me.cmdAnt1 = New System.Windows.Forms.Button
        Me.cmdAlphaRadio = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdLaunch = New System.Windows.Forms.Button
        Me.cmdRemove = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.txtMyStation = New System.Windows.Forms.TextBox
        Me.lstMyStations = New System.Windows.Forms.ListBox
        Me.MyStationsRightClick = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SetItAsStartupStationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.player = New AxWMPLib.AxWindowsMediaPlayer
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveMyStationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileImport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPreferences = New System.Windows.Forms.ToolStripMenuItem
        Me.StartupStationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPreferencesStartupStationEnabled = New System.Windows.Forms.ToolStripMenuItem
        Me.AlphaRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Ant1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AthensDeeJay952ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BestRadio926ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CaptainJack966ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Derti986ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Flash960ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Galaxy92920ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JohnGreek886ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KissFM929ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Kosmos936ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoveRadio975ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MadRadio1062ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NitroRadio1025ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Orange932ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RadioGold1033ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedFM963ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RockFM969ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Sfera1022ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SuperSportFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VillageRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ERASporToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnLefkwToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LampsiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RithmosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomStation = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPreferencesStartupStationDisabled = New System.Windows.Forms.ToolStripMenuItem
        Me.MinimizeToTrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StartMinimizedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.import = New System.Windows.Forms.OpenFileDialog
        Me.export = New System.Windows.Forms.SaveFileDialog
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.GroupBox1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MyStationsRightClick.SuspendLayout()
        CType(Me.player, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdRithmos)
        Me.GroupBox1.Controls.Add(Me.cmdLampsiFM)
        Me.GroupBox1.Controls.Add(Me.cmdEnLefkw)
        Me.GroupBox1.Controls.Add(Me.cmdERASpor)
        Me.GroupBox1.Controls.Add(Me.cmdVillageRadio)
        Me.GroupBox1.Controls.Add(Me.cmdSupersportFM)
        Me.GroupBox1.Controls.Add(Me.cmdSfera)
        Me.GroupBox1.Controls.Add(Me.cmdRockFM)
        Me.GroupBox1.Controls.Add(Me.cmdRedFM)
        Me.GroupBox1.Controls.Add(Me.cmdRadioGold)
        Me.GroupBox1.Controls.Add(Me.cmdOrange)
        Me.GroupBox1.Controls.Add(Me.cmdNitroRadio)
        Me.GroupBox1.Controls.Add(Me.cmdMadRadio)
        Me.GroupBox1.Controls.Add(Me.cmdLoveRadio)
        Me.GroupBox1.Controls.Add(Me.cmdKosmos)
        Me.GroupBox1.Controls.Add(Me.cmdKissFM)
        Me.GroupBox1.Controls.Add(Me.cmdJohnGreek)
        Me.GroupBox1.Controls.Add(Me.cmdGalaxy)
        Me.GroupBox1.Controls.Add(Me.cmdFlash)
        Me.GroupBox1.Controls.Add(Me.cmdDerti)
        Me.GroupBox1.Controls.Add(Me.cmdCaptainJack)
        Me.GroupBox1.Controls.Add(Me.cmdBestRadio)
        Me.GroupBox1.Controls.Add(Me.cmdAthensDJ)
        Me.GroupBox1.Controls.Add(Me.cmdAnt1)
        Me.GroupBox1.Controls.Add(Me.cmdAlphaRadio)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(443, 238)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Greek Radio Stations"
        '
        'cmdRithmos
        '
        Me.cmdRithmos.Location = New System.Drawing.Point(355, 191)
        Me.cmdRithmos.Name = "cmdRithmos"
        Me.cmdRithmos.Size = New System.Drawing.Size(81, 37)
        Me.cmdRithmos.TabIndex = 24
        Me.cmdRithmos.Text = "Ρυθμός 94.9"
        Me.ToolTip1.SetToolTip(Me.cmdRithmos, "Ελληνική λαϊκή μουσική")
        Me.cmdRithmos.UseVisualStyleBackColor = True
        '
        'cmdLampsiFM
        '
        Me.cmdLampsiFM.Location = New System.Drawing.Point(267, 191)
        Me.cmdLampsiFM.Name = "cmdLampsiFM"
        Me.cmdLampsiFM.Size = New System.Drawing.Size(81, 37)
        Me.cmdLampsiFM.TabIndex = 23
        Me.cmdLampsiFM.Text = "Λάμψη FM 92.3"
        Me.ToolTip1.SetToolTip(Me.cmdLampsiFM, "Ελληνικές λαϊκές επιτυχίες")
        Me.cmdLampsiFM.UseVisualStyleBackColor = True
        '
        'cmdEnLefkw
        '
        Me.cmdEnLefkw.Location = New System.Drawing.Point(180, 191)
        Me.cmdEnLefkw.Name = "cmdEnLefkw"
        Me.cmdEnLefkw.Size = New System.Drawing.Size(81, 37)
        Me.cmdEnLefkw.TabIndex = 22
        Me.cmdEnLefkw.Text = "Εν Λευκώ"
        Me.ToolTip1.SetToolTip(Me.cmdEnLefkw, "Ελληνική-Ξένη μουσική & Ενημέρωση")
        Me.cmdEnLefkw.UseVisualStyleBackColor = True
        '
        'cmdERASpor
        '
        Me.cmdERASpor.Location = New System.Drawing.Point(93, 191)
        Me.cmdERASpor.Name = "cmdERASpor"
        Me.cmdERASpor.Size = New System.Drawing.Size(81, 37)
        Me.cmdERASpor.TabIndex = 21
        Me.cmdERASpor.Text = "Ε.ΡΑ. Σπορ 101.8"
        Me.ToolTip1.SetToolTip(Me.cmdERASpor, "Αθλητικό πρόγραμμα")
        Me.cmdERASpor.UseVisualStyleBackColor = True
        '
        'cmdVillageRadio
        '
        Me.cmdVillageRadio.Location = New System.Drawing.Point(6, 191)
        Me.cmdVillageRadio.Name = "cmdVillageRadio"
        Me.cmdVillageRadio.Size = New System.Drawing.Size(81, 37)
        Me.cmdVillageRadio.TabIndex = 20
        Me.cmdVillageRadio.Text = "Village Radio 88.3"
        Me.ToolTip1.SetToolTip(Me.cmdVillageRadio, "Ξένη pop μουσική")
        Me.cmdVillageRadio.UseVisualStyleBackColor = True
        '
        'cmdSupersportFM
        '
        Me.cmdSupersportFM.Location = New System.Drawing.Point(354, 148)
        Me.cmdSupersportFM.Name = "cmdSupersportFM"
        Me.cmdSupersportFM.Size = New System.Drawing.Size(81, 37)
        Me.cmdSupersportFM.TabIndex = 19
        Me.cmdSupersportFM.Text = "Supersport FM 94.6"
        Me.ToolTip1.SetToolTip(Me.cmdSupersportFM, "Αθλητικό πρόγραμμα")
        Me.cmdSupersportFM.UseVisualStyleBackColor = True
        '
        'cmdSfera
        '
        Me.cmdSfera.Location = New System.Drawing.Point(267, 148)
        Me.cmdSfera.Name = "cmdSfera"
        Me.cmdSfera.Size = New System.Drawing.Size(81, 37)
        Me.cmdSfera.TabIndex = 18
        Me.cmdSfera.Text = "Sfera 102.2"
        Me.ToolTip1.SetToolTip(Me.cmdSfera, "Ελληνική λαϊκή & pop μουσική")
        Me.cmdSfera.UseVisualStyleBackColor = True
        '
        'cmdRockFM
        '
        Me.cmdRockFM.Location = New System.Drawing.Point(180, 148)
        Me.cmdRockFM.Name = "cmdRockFM"
        Me.cmdRockFM.Size = New System.Drawing.Size(81, 37)
        Me.cmdRockFM.TabIndex = 17
        Me.cmdRockFM.Text = "Rock FM 96.9"
        Me.ToolTip1.SetToolTip(Me.cmdRockFM, "Ελληνική & ξένη Rock μουσική")
        Me.cmdRockFM.UseVisualStyleBackColor = True
        '
        'cmdRedFM
        '
        Me.cmdRedFM.Location = New System.Drawing.Point(93, 148)
        Me.cmdRedFM.Name = "cmdRedFM"
        Me.cmdRedFM.Size = New System.Drawing.Size(81, 37)
        Me.cmdRedFM.TabIndex = 16
        Me.cmdRedFM.Text = "Red FM 96.3"
        Me.ToolTip1.SetToolTip(Me.cmdRedFM, "Rock μουσική")
        Me.cmdRedFM.UseVisualStyleBackColor = True
        '
        'cmdRadioGold
        '
        Me.cmdRadioGold.Location = New System.Drawing.Point(6, 148)
        Me.cmdRadioGold.Name = "cmdRadioGold"
        Me.cmdRadioGold.Size = New System.Drawing.Size(81, 37)
        Me.cmdRadioGold.TabIndex = 15
        Me.cmdRadioGold.Text = "Radio Gold 103.3"
        Me.ToolTip1.SetToolTip(Me.cmdRadioGold, "Ξένα κλασσικά κομμάτια")
        Me.cmdRadioGold.UseVisualStyleBackColor = True
        '
        'cmdOrange
        '
        Me.cmdOrange.Location = New System.Drawing.Point(355, 105)
        Me.cmdOrange.Name = "cmdOrange"
        Me.cmdOrange.Size = New System.Drawing.Size(81, 37)
        Me.cmdOrange.TabIndex = 14
        Me.cmdOrange.Text = "Orange 93.2"
        Me.ToolTip1.SetToolTip(Me.cmdOrange, "Ελληνική & ξένη pop μουσική")
        Me.cmdOrange.UseVisualStyleBackColor = True
        '
        'cmdNitroRadio
        '
        Me.cmdNitroRadio.Location = New System.Drawing.Point(268, 105)
        Me.cmdNitroRadio.Name = "cmdNitroRadio"
        Me.cmdNitroRadio.Size = New System.Drawing.Size(81, 37)
        Me.cmdNitroRadio.TabIndex = 13
        Me.cmdNitroRadio.Text = "Nitro Radio 102.5"
        Me.ToolTip1.SetToolTip(Me.cmdNitroRadio, "Ξένη pop και εναλλακτική μουσική")
        Me.cmdNitroRadio.UseVisualStyleBackColor = True
        '
        'cmdMadRadio
        '
        Me.cmdMadRadio.Location = New System.Drawing.Point(180, 105)
        Me.cmdMadRadio.Name = "cmdMadRadio"
        Me.cmdMadRadio.Size = New System.Drawing.Size(81, 37)
        Me.cmdMadRadio.TabIndex = 12
        Me.cmdMadRadio.Text = "Mad Radio 106.2"
        Me.ToolTip1.SetToolTip(Me.cmdMadRadio, "Ελληνική και ξένη λαϊκή & pop μουσική")
        Me.cmdMadRadio.UseVisualStyleBackColor = True
        '
        'cmdLoveRadio
        '
        Me.cmdLoveRadio.Location = New System.Drawing.Point(93, 105)
        Me.cmdLoveRadio.Name = "cmdLoveRadio"
        Me.cmdLoveRadio.Size = New System.Drawing.Size(81, 37)
        Me.cmdLoveRadio.TabIndex = 11
        Me.cmdLoveRadio.Text = "Love Radio 97.5"
        Me.ToolTip1.SetToolTip(Me.cmdLoveRadio, "Ελληνική & ξένη ερωτική μουσική")
        Me.cmdLoveRadio.UseVisualStyleBackColor = True
        '
        'cmdKosmos
        '
        Me.cmdKosmos.Location = New System.Drawing.Point(6, 105)
        Me.cmdKosmos.Name = "cmdKosmos"
        Me.cmdKosmos.Size = New System.Drawing.Size(81, 37)
        Me.cmdKosmos.TabIndex = 10
        Me.cmdKosmos.Text = "Kosmos 93.6"
        Me.ToolTip1.SetToolTip(Me.cmdKosmos, "Ξένη και Ελληνική μουσική")
        Me.cmdKosmos.UseVisualStyleBackColor = True
        '
        'cmdKissFM
        '
        Me.cmdKissFM.Location = New System.Drawing.Point(355, 62)
        Me.cmdKissFM.Name = "cmdKissFM"
        Me.cmdKissFM.Size = New System.Drawing.Size(81, 37)
        Me.cmdKissFM.TabIndex = 9
        Me.cmdKissFM.Text = "Kiss FM 92.9"
        Me.ToolTip1.SetToolTip(Me.cmdKissFM, "Ξένη pop μουσική")
        Me.cmdKissFM.UseVisualStyleBackColor = True
        '
        'cmdJohnGreek
        '
        Me.cmdJohnGreek.Location = New System.Drawing.Point(268, 62)
        Me.cmdJohnGreek.Name = "cmdJohnGreek"
        Me.cmdJohnGreek.Size = New System.Drawing.Size(81, 37)
        Me.cmdJohnGreek.TabIndex = 8
        Me.cmdJohnGreek.Text = "John Greek 88.6"
        Me.ToolTip1.SetToolTip(Me.cmdJohnGreek, "Ελληνική λαϊκή μουσική")
        Me.cmdJohnGreek.UseVisualStyleBackColor = True
        '
        'cmdGalaxy
        '
        Me.cmdGalaxy.Location = New System.Drawing.Point(180, 62)
        Me.cmdGalaxy.Name = "cmdGalaxy"
        Me.cmdGalaxy.Size = New System.Drawing.Size(81, 37)
        Me.cmdGalaxy.TabIndex = 7
        Me.cmdGalaxy.Text = "Galaxy 92 92.0"
        Me.ToolTip1.SetToolTip(Me.cmdGalaxy, "Ξένη μουσική")
        Me.cmdGalaxy.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestoreToolStripMenuItem, Me.PlayToolStripMenuItem, Me.MuteToolStripMenuItem, Me.ToolStripMenuItem3, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(153, 120)
        '
        'RestoreToolStripMenuItem
        '
        Me.RestoreToolStripMenuItem.Image = CType(resources.GetObject("RestoreToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RestoreToolStripMenuItem.Name = "RestoreToolStripMenuItem"
        Me.RestoreToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RestoreToolStripMenuItem.Text = "Restore"
        '
        'PlayToolStripMenuItem
        '
        Me.PlayToolStripMenuItem.Name = "PlayToolStripMenuItem"
        Me.PlayToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PlayToolStripMenuItem.Text = "Play"
        '
        'MuteToolStripMenuItem
        '
        Me.MuteToolStripMenuItem.Image = CType(resources.GetObject("MuteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MuteToolStripMenuItem.Name = "MuteToolStripMenuItem"
        Me.MuteToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.MuteToolStripMenuItem.Text = "Mute"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(120, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'cmdFlash
        '
        Me.cmdFlash.Location = New System.Drawing.Point(93, 62)
        Me.cmdFlash.Name = "cmdFlash"
        Me.cmdFlash.Size = New System.Drawing.Size(81, 37)
        Me.cmdFlash.TabIndex = 6
        Me.cmdFlash.Text = "Flash 96.0"
        Me.ToolTip1.SetToolTip(Me.cmdFlash, "Ενημερωτικό πρόγραμμα")
        Me.cmdFlash.UseVisualStyleBackColor = True
        '
        'cmdDerti
        '
        Me.cmdDerti.Location = New System.Drawing.Point(6, 62)
        Me.cmdDerti.Name = "cmdDerti"
        Me.cmdDerti.Size = New System.Drawing.Size(81, 37)
        Me.cmdDerti.TabIndex = 5
        Me.cmdDerti.Text = "Derti 98.6"
        Me.ToolTip1.SetToolTip(Me.cmdDerti, "Ελληνική λαϊκή μουσική")
        Me.cmdDerti.UseVisualStyleBackColor = True
        '
        'cmdCaptainJack
        '
        Me.cmdCaptainJack.Location = New System.Drawing.Point(355, 19)
        Me.cmdCaptainJack.Name = "cmdCaptainJack"
        Me.cmdCaptainJack.Size = New System.Drawing.Size(81, 37)
        Me.cmdCaptainJack.TabIndex = 4
        Me.cmdCaptainJack.Text = "Captain Jack 96.6 "
        Me.ToolTip1.SetToolTip(Me.cmdCaptainJack, "Ξένη pop και rock μουσικη")
        Me.cmdCaptainJack.UseVisualStyleBackColor = True
        '
        'cmdBestRadio
        '
        Me.cmdBestRadio.Location = New System.Drawing.Point(268, 19)
        Me.cmdBestRadio.Name = "cmdBestRadio"
        Me.cmdBestRadio.Size = New System.Drawing.Size(81, 37)
        Me.cmdBestRadio.TabIndex = 3
        Me.cmdBestRadio.Text = "Best Radio 92.6 "
        Me.ToolTip1.SetToolTip(Me.cmdBestRadio, "Ξένη μουσική")
        Me.cmdBestRadio.UseVisualStyleBackColor = True
        '
        'cmdAthensDJ
        '
        Me.cmdAthensDJ.Location = New System.Drawing.Point(180, 19)
        Me.cmdAthensDJ.Name = "cmdAthensDJ"
        Me.cmdAthensDJ.Size = New System.Drawing.Size(81, 37)
        Me.cmdAthensDJ.TabIndex = 2
        Me.cmdAthensDJ.Text = "Athens DeeJay 95.2"
        Me.ToolTip1.SetToolTip(Me.cmdAthensDJ, "Ξένη χορευτική μουσική")
        Me.cmdAthensDJ.UseVisualStyleBackColor = True
        '
        'cmdAnt1
        '
        Me.cmdAnt1.Location = New System.Drawing.Point(93, 19)
        Me.cmdAnt1.Name = "cmdAnt1"
        Me.cmdAnt1.Size = New System.Drawing.Size(81, 37)
        Me.cmdAnt1.TabIndex = 1
        Me.cmdAnt1.Text = "Ant1 97.2"
        Me.ToolTip1.SetToolTip(Me.cmdAnt1, "Ενημερωτικό πρόγραμμα με μουσική")
        Me.cmdAnt1.UseVisualStyleBackColor = True
        '
        'cmdAlphaRadio
        '
        Me.cmdAlphaRadio.Location = New System.Drawing.Point(6, 19)
        Me.cmdAlphaRadio.Name = "cmdAlphaRadio"
        Me.cmdAlphaRadio.Size = New System.Drawing.Size(81, 37)
        Me.cmdAlphaRadio.TabIndex = 0
        Me.cmdAlphaRadio.Text = "Alpha Radio 98.9"
        Me.ToolTip1.SetToolTip(Me.cmdAlphaRadio, "Ελληνική λαϊκή μουσική")
        Me.cmdAlphaRadio.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdLaunch)
        Me.GroupBox2.Controls.Add(Me.cmdRemove)
        Me.GroupBox2.Controls.Add(Me.cmdAdd)
        Me.GroupBox2.Controls.Add(Me.txtMyStation)
        Me.GroupBox2.Controls.Add(Me.lstMyStations)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 271)
        Me.GroupBox2.MinimumSize = New System.Drawing.Size(443, 146)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(443, 146)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "My Stations"
        '
        'cmdLaunch
        '
        Me.cmdLaunch.Location = New System.Drawing.Point(354, 107)
        Me.cmdLaunch.Name = "cmdLaunch"
        Me.cmdLaunch.Size = New System.Drawing.Size(81, 29)
        Me.cmdLaunch.TabIndex = 4
        Me.cmdLaunch.Text = "Launch"
        Me.cmdLaunch.UseVisualStyleBackColor = True
        '
        'cmdRemove
        '
        Me.cmdRemove.Location = New System.Drawing.Point(354, 61)
        Me.cmdRemove.Name = "cmdRemove"
        Me.cmdRemove.Size = New System.Drawing.Size(81, 40)
        Me.cmdRemove.TabIndex = 3
        Me.cmdRemove.Text = "&Remove Station"
        Me.cmdRemove.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(354, 19)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(81, 40)
        Me.cmdAdd.TabIndex = 2
        Me.cmdAdd.Text = "&Add Station"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'txtMyStation
        '
        Me.txtMyStation.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.txtMyStation.Location = New System.Drawing.Point(6, 107)
        Me.txtMyStation.Name = "txtMyStation"
        Me.txtMyStation.Size = New System.Drawing.Size(343, 29)
        Me.txtMyStation.TabIndex = 1
        '
        'lstMyStations
        '
        Me.lstMyStations.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lstMyStations.FormattingEnabled = True
        Me.lstMyStations.HorizontalScrollbar = True
        Me.lstMyStations.ItemHeight = 16
        Me.lstMyStations.Location = New System.Drawing.Point(6, 19)
        Me.lstMyStations.MinimumSize = New System.Drawing.Size(343, 84)
        Me.lstMyStations.Name = "lstMyStations"
        Me.lstMyStations.Size = New System.Drawing.Size(343, 84)
        Me.lstMyStations.TabIndex = 0
        '
        'MyStationsRightClick
        '
        Me.MyStationsRightClick.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SetItAsStartupStationToolStripMenuItem})
        Me.MyStationsRightClick.Name = "MyStationsRightClick"
        Me.MyStationsRightClick.Size = New System.Drawing.Size(201, 26)
        '
        'SetItAsStartupStationToolStripMenuItem
        '
        Me.SetItAsStartupStationToolStripMenuItem.Name = "SetItAsStartupStationToolStripMenuItem"
        Me.SetItAsStartupStationToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SetItAsStartupStationToolStripMenuItem.Text = "Set it as Startup Station"
        '
        'player
        '
        Me.player.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.player.Enabled = True
        Me.player.Location = New System.Drawing.Point(0, 432)
        Me.player.Name = "player"
        Me.player.OcxState = CType(resources.GetObject("player.OcxState"), System.Windows.Forms.AxHost.State)
        Me.player.Size = New System.Drawing.Size(464, 46)
        Me.player.TabIndex = 2
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuPreferences, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(464, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveMyStationsToolStripMenuItem, Me.ToolStripMenuItem4, Me.mnuFileImport, Me.mnuFileExport, Me.ToolStripMenuItem1, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "&File"
        '
        'SaveMyStationsToolStripMenuItem
        '
        Me.SaveMyStationsToolStripMenuItem.Enabled = False
        Me.SaveMyStationsToolStripMenuItem.Image = CType(resources.GetObject("SaveMyStationsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveMyStationsToolStripMenuItem.Name = "SaveMyStationsToolStripMenuItem"
        Me.SaveMyStationsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveMyStationsToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.SaveMyStationsToolStripMenuItem.Text = "Save My Stations"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(203, 6)
        '
        'mnuFileImport
        '
        Me.mnuFileImport.Image = CType(resources.GetObject("mnuFileImport.Image"), System.Drawing.Image)
        Me.mnuFileImport.Name = "mnuFileImport"
        Me.mnuFileImport.Size = New System.Drawing.Size(206, 22)
        Me.mnuFileImport.Text = "Import Station List"
        '
        'mnuFileExport
        '
        Me.mnuFileExport.Image = CType(resources.GetObject("mnuFileExport.Image"), System.Drawing.Image)
        Me.mnuFileExport.Name = "mnuFileExport"
        Me.mnuFileExport.Size = New System.Drawing.Size(206, 22)
        Me.mnuFileExport.Text = "Export Station List"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(203, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Image = CType(resources.GetObject("mnuExit.Image"), System.Drawing.Image)
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(206, 22)
        Me.mnuExit.Text = "E&xit"
        '
        'mnuPreferences
        '
        Me.mnuPreferences.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartupStationToolStripMenuItem, Me.MinimizeToTrayToolStripMenuItem, Me.StartMinimizedToolStripMenuItem})
        Me.mnuPreferences.Name = "mnuPreferences"
        Me.mnuPreferences.Size = New System.Drawing.Size(77, 20)
        Me.mnuPreferences.Text = "&Preferences"
        '
        'StartupStationToolStripMenuItem
        '
        Me.StartupStationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPreferencesStartupStationEnabled, Me.mnuPreferencesStartupStationDisabled})
        Me.StartupStationToolStripMenuItem.Image = CType(resources.GetObject("StartupStationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StartupStationToolStripMenuItem.Name = "StartupStationToolStripMenuItem"
        Me.StartupStationToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.StartupStationToolStripMenuItem.Text = "Startup Station"
        '
        'mnuPreferencesStartupStationEnabled
        '
        Me.mnuPreferencesStartupStationEnabled.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlphaRadioToolStripMenuItem, Me.Ant1ToolStripMenuItem, Me.AthensDeeJay952ToolStripMenuItem, Me.BestRadio926ToolStripMenuItem, Me.CaptainJack966ToolStripMenuItem, Me.Derti986ToolStripMenuItem, Me.Flash960ToolStripMenuItem, Me.Galaxy92920ToolStripMenuItem, Me.JohnGreek886ToolStripMenuItem, Me.KissFM929ToolStripMenuItem, Me.Kosmos936ToolStripMenuItem, Me.LoveRadio975ToolStripMenuItem, Me.MadRadio1062ToolStripMenuItem, Me.NitroRadio1025ToolStripMenuItem, Me.Orange932ToolStripMenuItem, Me.RadioGold1033ToolStripMenuItem, Me.RedFM963ToolStripMenuItem, Me.RockFM969ToolStripMenuItem, Me.Sfera1022ToolStripMenuItem, Me.SuperSportFMToolStripMenuItem, Me.VillageRadioToolStripMenuItem, Me.ERASporToolStripMenuItem, Me.EnLefkwToolStripMenuItem, Me.LampsiToolStripMenuItem, Me.RithmosToolStripMenuItem, Me.ToolStripMenuItem2, Me.CustomStation})
        Me.mnuPreferencesStartupStationEnabled.Name = "mnuPreferencesStartupStationEnabled"
        Me.mnuPreferencesStartupStationEnabled.Size = New System.Drawing.Size(152, 22)
        Me.mnuPreferencesStartupStationEnabled.Text = "Enabled"
        '
        'AlphaRadioToolStripMenuItem
        '
        Me.AlphaRadioToolStripMenuItem.Name = "AlphaRadioToolStripMenuItem"
        Me.AlphaRadioToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.AlphaRadioToolStripMenuItem.Text = "Alpha Radio 98.9"
        '
        'Ant1ToolStripMenuItem
        '
        Me.Ant1ToolStripMenuItem.Name = "Ant1ToolStripMenuItem"
        Me.Ant1ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.Ant1ToolStripMenuItem.Text = "Anti1 97.2"
        '
        'AthensDeeJay952ToolStripMenuItem
        '
        Me.AthensDeeJay952ToolStripMenuItem.Name = "AthensDeeJay952ToolStripMenuItem"
        Me.AthensDeeJay952ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.AthensDeeJay952ToolStripMenuItem.Text = "Athens DeeJay 95.2"
        '
        'BestRadio926ToolStripMenuItem
        '
        Me.BestRadio926ToolStripMenuItem.Name = "BestRadio926ToolStripMenuItem"
        Me.BestRadio926ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.BestRadio926ToolStripMenuItem.Text = "Best Radio 92.6"
        '
        'CaptainJack966ToolStripMenuItem
        '
        Me.CaptainJack966ToolStripMenuItem.Name = "CaptainJack966ToolStripMenuItem"
        Me.CaptainJack966ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.CaptainJack966ToolStripMenuItem.Text = "Captain Jack 96.6"
        '
        'Derti986ToolStripMenuItem
        '
        Me.Derti986ToolStripMenuItem.Name = "Derti986ToolStripMenuItem"
        Me.Derti986ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.Derti986ToolStripMenuItem.Text = "Derti 98.6"
        '
        'Flash960ToolStripMenuItem
        '
        Me.Flash960ToolStripMenuItem.Name = "Flash960ToolStripMenuItem"
        Me.Flash960ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.Flash960ToolStripMenuItem.Text = "Flash 96.0"
        '
        'Galaxy92920ToolStripMenuItem
        '
        Me.Galaxy92920ToolStripMenuItem.Name = "Galaxy92920ToolStripMenuItem"
        Me.Galaxy92920ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.Galaxy92920ToolStripMenuItem.Text = "Galaxy 92 92.0"
        '
        'JohnGreek886ToolStripMenuItem
        '
        Me.JohnGreek886ToolStripMenuItem.Name = "JohnGreek886ToolStripMenuItem"
        Me.JohnGreek886ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.JohnGreek886ToolStripMenuItem.Text = "John Greek 88.6"
        '
        'KissFM929ToolStripMenuItem
        '
        Me.KissFM929ToolStripMenuItem.Name = "KissFM929ToolStripMenuItem"
        Me.KissFM929ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.KissFM929ToolStripMenuItem.Text = "Kiss FM 92.9"
        '
        'Kosmos936ToolStripMenuItem
        '
        Me.Kosmos936ToolStripMenuItem.Name = "Kosmos936ToolStripMenuItem"
        Me.Kosmos936ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.Kosmos936ToolStripMenuItem.Text = "Kosmos 93.6"
        '
        'LoveRadio975ToolStripMenuItem
        '
        Me.LoveRadio975ToolStripMenuItem.Name = "LoveRadio975ToolStripMenuItem"
        Me.LoveRadio975ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.LoveRadio975ToolStripMenuItem.Text = "Love Radio 97.5"
        '
        'MadRadio1062ToolStripMenuItem
        '
        Me.MadRadio1062ToolStripMenuItem.Name = "MadRadio1062ToolStripMenuItem"
        Me.MadRadio1062ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.MadRadio1062ToolStripMenuItem.Text = "Mad Radio 106.2"
        '
        'NitroRadio1025ToolStripMenuItem
        '
        Me.NitroRadio1025ToolStripMenuItem.Name = "NitroRadio1025ToolStripMenuItem"
        Me.NitroRadio1025ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.NitroRadio1025ToolStripMenuItem.Text = "Nitro Radio 102.5"
        '
        'Orange932ToolStripMenuItem
        '
        Me.Orange932ToolStripMenuItem.Name = "Orange932ToolStripMenuItem"
        Me.Orange932ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.Orange932ToolStripMenuItem.Text = "Orange 93.2"
        '
        'RadioGold1033ToolStripMenuItem
        '
        Me.RadioGold1033ToolStripMenuItem.Name = "RadioGold1033ToolStripMenuItem"
        Me.RadioGold1033ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.RadioGold1033ToolStripMenuItem.Text = "Radio Gold 103.3"
        '
        'RedFM963ToolStripMenuItem
        '
        Me.RedFM963ToolStripMenuItem.Name = "RedFM963ToolStripMenuItem"
        Me.RedFM963ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.RedFM963ToolStripMenuItem.Text = "Red FM 96.3"
        '
        'RockFM969ToolStripMenuItem
        '
        Me.RockFM969ToolStripMenuItem.Name = "RockFM969ToolStripMenuItem"
        Me.RockFM969ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.RockFM969ToolStripMenuItem.Text = "Rock FM 96.9"
        '
        'Sfera1022ToolStripMenuItem
        '
        Me.Sfera1022ToolStripMenuItem.Name = "Sfera1022ToolStripMenuItem"
        Me.Sfera1022ToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.Sfera1022ToolStripMenuItem.Text = "Sfera 102.2"
        '
        'SuperSportFMToolStripMenuItem
        '
        Me.SuperSportFMToolStripMenuItem.Name = "SuperSportFMToolStripMenuItem"
        Me.SuperSportFMToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.SuperSportFMToolStripMenuItem.Text = "Supersport FM 94.6"
        '
        'VillageRadioToolStripMenuItem
        '
        Me.VillageRadioToolStripMenuItem.Name = "VillageRadioToolStripMenuItem"
        Me.VillageRadioToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.VillageRadioToolStripMenuItem.Text = "Village Radio 88.3"
        '
        'ERASporToolStripMenuItem
        '
        Me.ERASporToolStripMenuItem.Name = "ERASporToolStripMenuItem"
        Me.ERASporToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ERASporToolStripMenuItem.Text = "Ε.ΡΑ. Σπορ 101.8"
        '
        'EnLefkwToolStripMenuItem
        '
        Me.EnLefkwToolStripMenuItem.Name = "EnLefkwToolStripMenuItem"
        Me.EnLefkwToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.EnLefkwToolStripMenuItem.Text = "Εν Λευκώ"
        '
        'LampsiToolStripMenuItem
        '
        Me.LampsiToolStripMenuItem.Name = "LampsiToolStripMenuItem"
        Me.LampsiToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.LampsiToolStripMenuItem.Text = "Λάμψη FM 92.3"
        '
        'RithmosToolStripMenuItem
        '
        Me.RithmosToolStripMenuItem.Name = "RithmosToolStripMenuItem"
        Me.RithmosToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.RithmosToolStripMenuItem.Text = "Ρυθμός 94.9"
        '
        'CustomStation
        '
        Me.CustomStation.Name = "CustomStation"
        Me.CustomStation.Size = New System.Drawing.Size(183, 22)
        Me.CustomStation.Text = "My Station"
        '
        'mnuPreferencesStartupStationDisabled
        '
        Me.mnuPreferencesStartupStationDisabled.Checked = True
        Me.mnuPreferencesStartupStationDisabled.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuPreferencesStartupStationDisabled.Name = "mnuPreferencesStartupStationDisabled"
        Me.mnuPreferencesStartupStationDisabled.Size = New System.Drawing.Size(152, 22)
        Me.mnuPreferencesStartupStationDisabled.Text = "Disabled"
        '
        'MinimizeToTrayToolStripMenuItem
        '
        Me.MinimizeToTrayToolStripMenuItem.Checked = True
        Me.MinimizeToTrayToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MinimizeToTrayToolStripMenuItem.Name = "MinimizeToTrayToolStripMenuItem"
        Me.MinimizeToTrayToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.MinimizeToTrayToolStripMenuItem.Text = "Minimize to Tray"
        '
        'StartMinimizedToolStripMenuItem
        '
        Me.StartMinimizedToolStripMenuItem.Enabled = False
        Me.StartMinimizedToolStripMenuItem.Name = "StartMinimizedToolStripMenuItem"
        Me.StartMinimizedToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.StartMinimizedToolStripMenuItem.Text = "Start Minimized"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'export
        '
        Me.export.FileName = "MyStations"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Text = "Double Click to Restore"
        Me.NotifyIcon1.Visible = True
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(180, 6)
        '
        'frmMain
        '
        Me.AcceptButton = Me.cmdLaunch
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 478)
        Me.Controls.Add(Me.player)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(470, 1000)
        Me.MinimumSize = New System.Drawing.Size(470, 510)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Greek Radio - Listen Greek Radio Stations 24/7"
        Me.GroupBox1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MyStationsRightClick.ResumeLayout(False)
        CType(Me.player, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
