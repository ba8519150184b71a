' Plain stand-in for the Windows Media Player ActiveX control, which is not rebuilt here: it plays
' nothing. Setting URL loads an item, which starts when settings.autoStart is True, and
' Ctlcontrols.stop() stops it; the control shows the item's file name and whether it plays.
Namespace AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Label
        Implements System.ComponentModel.ISupportInitialize

        Private item As String = ""
        Private playing As Boolean

        Public ReadOnly Property Ctlcontrols As New PlayerControls(Me)
        Public ReadOnly Property settings As New PlayerSettings()
        Public Property OcxState As AxHost.State

        Public Sub New()
            BackColor = Color.Black
            ForeColor = Color.White
            TextAlign = ContentAlignment.MiddleCenter
            ShowState()
        End Sub

        Public Property URL As String
            Get
                Return item
            End Get
            Set(value As String)
                item = value
                playing = settings.autoStart
                ShowState()
            End Set
        End Property

        Private Sub ShowState()
            Text = If(item = "", "Nessun file", If(playing, "In riproduzione: ", "Fermo: ") & IO.Path.GetFileName(item))
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Class PlayerControls
            Private ReadOnly player As AxWindowsMediaPlayer

            Friend Sub New(player As AxWindowsMediaPlayer)
                Me.player = player
            End Sub

            Public Sub [stop]()
                player.playing = False
                player.ShowState()
            End Sub
        End Class

        Public Class PlayerSettings
            Public Property autoStart As Boolean = True
        End Class
    End Class
End Namespace
