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
End Class
