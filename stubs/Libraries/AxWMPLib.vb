' Stand-in for AxWMPLib.AxWindowsMediaPlayer, the Windows Media Player ActiveX control (Windows
' only). It plays nothing: it shows the URL it was handed and whether it was stopped.

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private _url As String = ""
        Private _fullScreen As Boolean
        Private _state As String = "no media"

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.Black
            ForeColor = Color.White
            Ctlcontrols = New PlayerControls(Me)
        End Sub

        ''' <summary>The playback commands (only stop is used).</summary>
        Public ReadOnly Property Ctlcontrols As PlayerControls

        ''' <summary>Saved ActiveX state from the form's resources; kept, not used.</summary>
        Public Property OcxState As AxHost.State

        ''' <summary>The media to play; setting it "starts" playback.</summary>
        Public Property URL As String
            Get
                Return _url
            End Get
            Set(v As String)
                _url = v
                _state = "playing"
                Invalidate()
            End Set
        End Property

        Public Property fullScreen As Boolean
            Get
                Return _fullScreen
            End Get
            Set(v As Boolean)
                _fullScreen = v
                Invalidate()
            End Set
        End Property

        Friend Sub SetState(state As String)
            _state = state
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim text As String = "Media player stand-in: " & _url & vbCrLf & _state
            If _fullScreen Then text &= vbCrLf & "full screen requested"
            TextRenderer.DrawText(e.Graphics, text, Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

    ''' <summary>What AxWindowsMediaPlayer.Ctlcontrols returns.</summary>
    Public Class PlayerControls
        Private ReadOnly _player As AxWindowsMediaPlayer

        Friend Sub New(player As AxWindowsMediaPlayer)
            _player = player
        End Sub

        Public Sub [stop]()
            _player.SetState("stopped")
        End Sub
    End Class

End Namespace
