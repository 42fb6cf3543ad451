''' <summary>
''' Stand-in for the Windows Media Player ActiveX control, which needs COM and Windows. It plays no
''' sound and opens no connection: it only keeps the stream and the volume Form1 gives it.
''' </summary>
Public Class AxWindowsMediaPlayer
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Public Property OcxState As System.Windows.Forms.AxHost.State
    ''' <summary>
    ''' The stream the player was last asked to play.
    ''' </summary>
    Public Property URL As String
    Public ReadOnly Property settings As New PlayerSettings

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class PlayerSettings
    Dim vol As Integer = 100
    ''' <summary>
    ''' Kept inside 0 to 100, as the player does.
    ''' </summary>
    Public Property volume As Integer
        Get
            Return vol
        End Get
        Set(ByVal value As Integer)
            vol = Math.Max(0, Math.Min(100, value))
        End Set
    End Property
End Class
