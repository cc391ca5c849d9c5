Imports WMPLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chr(34) is the double-quote character, kept here for building text that must contain quotes.
    ''' </summary>
    Dim letter As Char = Chr(34)
    Dim StartupStation As String
    ''' <summary>
    ''' Exp and Changes start at zero for each new form instance and are not kept between runs by
    ''' anything in this class.
    ''' </summary>
    Dim Exp As Integer = 0
    Dim NowPlaying As String
    Dim Station As String
    Dim Changes As Integer = 0
    ''' <summary>
    ''' TrayIcon and StartMinimized hold their settings as text rather than Boolean, so any test
    ''' against them is a string comparison and depends on the exact stored spelling.
    ''' </summary>
    Dim TrayIcon As String
    Dim StartMinimized As String
    ''' <summary>
    ''' Vol starts at zero until something assigns it.
    ''' </summary>
    Dim Vol As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these fields with Handles clauses. Assigning a new object
    ''' to one of these fields moves those handlers to the new object.
    ''' </summary>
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
    ''' <summary>
    ''' This wraps the Windows Media Player ActiveX control, so the form can only be created on a
    ''' machine where that COM control is registered.
    ''' </summary>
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
    ''' Every WithEvents control field stays Nothing until InitializeComponent assigns it, so no
    ''' code in the constructor may touch a control before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects must not be touched, so the container is released only on an explicit
            ' Dispose. The container is Nothing when the form holds no container-owned components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form still releases its window handle and child
            ' controls even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
