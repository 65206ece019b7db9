' Stand-in for Windows Media Player's ActiveX control (AxWMPLib.AxWindowsMediaPlayer), which needs
' COM and is not on this machine. It holds only what RMBR's Main uses. Sound output is a device's
' work and is not rebuilt: setting URL prints the file that would now play, or that playing stops.
Public Class AxWindowsMediaPlayer
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Private _URL As String

    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Property URL As String
        Get
            Return _URL
        End Get
        Set(ByVal value As String)
            _URL = value
            If String.IsNullOrEmpty(value) Then
                Console.WriteLine("AxWindowsMediaPlayer: stopped")
            Else
                Console.WriteLine("AxWindowsMediaPlayer: playing " & value)
            End If
        End Set
    End Property

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
