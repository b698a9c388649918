' Stand-in for Windows Media Player's ActiveX control (AxWMPLib.AxWindowsMediaPlayer), which needs
' COM and is not to be had here. It plays nothing: it keeps the URL, the volume and whether it plays.
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class AxWindowsMediaPlayer
    Inherits Control
    Implements ISupportInitialize

    Public Property OcxState As AxHost.State
    Public Property URL As String = ""
    Public ReadOnly Property settings As New PlayerSettings
    Public ReadOnly Property Ctlcontrols As New PlayerControls

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class PlayerSettings
    Public Property volume As Integer = 50
End Class

Public Class PlayerControls
    Public Property playing As Boolean

    Public Sub play()
        playing = True
    End Sub

    Public Sub [stop]()
        playing = False
    End Sub
End Class
