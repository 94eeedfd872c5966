' Stand-in for AxShockwaveFlashObjects.AxShockwaveFlash, the Shockwave Flash player ActiveX
' control (Windows only). It plays nothing: it shows the movie URL it was handed.

Namespace AxShockwaveFlashObjects

    Public Class AxShockwaveFlash
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private _movie As String = ""

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.Black
            ForeColor = Color.White
        End Sub

        ''' <summary>Saved ActiveX state from the form's resources; kept, not used.</summary>
        Public Property OcxState As AxHost.State

        ''' <summary>The URL of the Flash movie to play.</summary>
        Public Property Movie As String
            Get
                Return _movie
            End Get
            Set(v As String)
                _movie = v
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, "Flash player stand-in: " & _movie, Font, ClientRectangle, ForeColor,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
