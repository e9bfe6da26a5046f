' Stand-in for the Windows Media Player ActiveX control, which has no COM here. It keeps the
' stream address it is told to play and its volume, and it plays nothing and opens no connection.

''' <summary>
''' Hidden player control of Form1: URL is the stream it would play, settings.volume its volume.
''' </summary>
Public Class AxWindowsMediaPlayer
    Inherits Control
    Implements ComponentModel.ISupportInitialize

    Public Property OcxState As AxHost.State
    Public Property URL As String
    Public ReadOnly Property settings As New PlayerSettings

    Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>
''' The player's settings: volume, kept within 0..100.
''' </summary>
Public Class PlayerSettings
    Private currentVolume As Integer = 50

    Public Property volume As Integer
        Get
            Return currentVolume
        End Get
        Set(value As Integer)
            currentVolume = Math.Max(0, Math.Min(100, value))
        End Set
    End Property
End Class
