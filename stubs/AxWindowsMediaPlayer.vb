' STAND-IN for the Windows Media Player ActiveX control (AxWMPLib / WMPLib), which is COM and
' plays through a sound device; this machine has neither. It makes no sound: it keeps what frmMain
' tells it (the address, play, mute, volume) so the program and its tests run.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace WMPLib
    Public Interface IWMPControls
        Sub play()
    End Interface

    Public Interface IWMPSettings
        Property mute As Boolean
        Property volume As Integer
    End Interface
End Namespace

Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize, WMPLib.IWMPControls, WMPLib.IWMPSettings

        ''' <summary>The saved state of the ActiveX control; the stand-in has none and ignores it.</summary>
        Public Property OcxState As AxHost.State

        ''' <summary>The stream address it is told to play.</summary>
        Public Property URL As String = ""

        ''' <summary>The address it is playing: URL as it stood at the last play, empty before.</summary>
        Public ReadOnly Property Playing As String = ""

        Public ReadOnly Property Ctlcontrols As WMPLib.IWMPControls
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property settings As WMPLib.IWMPSettings
            Get
                Return Me
            End Get
        End Property

        Private Sub play() Implements WMPLib.IWMPControls.play
            _Playing = URL
        End Sub

        Private Property mute As Boolean Implements WMPLib.IWMPSettings.mute

        Private Property volume As Integer = 50 Implements WMPLib.IWMPSettings.volume

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
