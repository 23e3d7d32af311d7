' Stands in for AxWMPLib.AxWindowsMediaPlayer, the Windows Media Player ActiveX control that
' MainForm and SoundForm place. It is a plain Control (an AxHost throws under Mono); setting URL
' plays a .wav file through System.Media.SoundPlayer (on a thread of its own), and an empty URL stops.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private _player As System.Media.SoundPlayer
        Private _url As String = ""

        ''' <summary>The control's stored state from the form's resources; kept, not used.</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property OcxState As AxHost.State

        ''' <summary>The file to play. Setting it plays the file at once (asynchronously); an
        ''' empty value stops. A file that is missing or not a wave, or a machine without sound,
        ''' plays nothing and throws nothing.</summary>
        <DefaultValue("")>
        Public Property URL As String
            Get
                Return _url
            End Get
            Set(value As String)
                _url = If(value, "")
                StopPlaying()
                If _url.Length = 0 Then Return
                Try
                    Dim player As New System.Media.SoundPlayer(_url)
                    _player = player
                    ' Mono's SoundPlayer.Play lets a load error escape on a pool thread, which ends
                    ' the program; so the sound plays synchronously on a thread of its own.
                    Dim worker As New System.Threading.Thread(Sub() PlayQuietly(player))
                    worker.IsBackground = True
                    worker.Start()
                Catch ex As Exception
                    _player = Nothing
                End Try
            End Set
        End Property

        Private Shared Sub PlayQuietly(player As System.Media.SoundPlayer)
            Try
                player.PlaySync()
            Catch ex As Exception
            End Try
        End Sub

        Private Sub StopPlaying()
            If _player Is Nothing Then Return
            Try
                _player.Stop()
            Catch ex As Exception
            End Try
            _player = Nothing
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then StopPlaying()
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
