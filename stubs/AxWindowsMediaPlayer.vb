' Stand-in for the media player's ActiveX control (AxWMPLib.AxWindowsMediaPlayer), which needs COM
' and Windows: a plain control that keeps the state it is given and plays nothing.
Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State
        Public Property URL As String
        Public ReadOnly Property Ctlcontrols As New Comandi
        Public ReadOnly Property settings As New Impostazioni

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Comandi
        Private stato As String = "stop"
        Public Property currentPosition As Double

        Public Sub play()
            stato = "play"
        End Sub

        Public Sub pause()
            stato = "pause"
        End Sub

        Public Sub [stop]()
            stato = "stop"
            currentPosition = 0
        End Sub
    End Class

    Public Class Impostazioni
        Public Property volume As Integer = 50
    End Class
End Namespace
