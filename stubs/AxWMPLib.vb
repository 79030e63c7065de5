' Stand-in for AxWMPLib.AxWindowsMediaPlayer, the Windows Media Player control, which is Windows
' only. Setting URL plays the file through System.Media.SoundPlayer (WAV); Ctlcontrols.stop()
' stops it.
Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly player As New System.Media.SoundPlayer
        Private _url As String = ""
        Public Property OcxState As AxHost.State

        Public Property URL As String
            Get
                Return _url
            End Get
            Set(ByVal value As String)
                _url = value
                player.SoundLocation = value
                Try
                    player.Play()
                Catch ex As Exception
                    ' A file that isn't a WAV, or that is gone, plays nothing.
                End Try
            End Set
        End Property

        Public ReadOnly Property Ctlcontrols As AxWindowsMediaPlayer
            Get
                Return Me
            End Get
        End Property

        Public Sub [stop]()
            player.Stop()
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
