' Stand-in for Windows Media Player's ActiveX control (a Windows COM host that can't be had here).
' It holds only what chrono_gr uses and plays nothing: a URL it is given is written to standard output.
Public Class AxWindowsMediaPlayer
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Private geluid As String = ""

    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Property URL As String
        Get
            Return geluid
        End Get
        Set(ByVal value As String)
            geluid = value
            If value <> "" Then
                Console.WriteLine("AxWindowsMediaPlayer (stand-in) plays: " & value)
            End If
        End Set
    End Property

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
