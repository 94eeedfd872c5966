' A panel that paints its client area with half-transparent black, double-buffered against
' flicker, with one extra extended style added when its window is created; LetNetPaint switches
' user painting on or off.
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Windows.Forms
Public Class custom_Panel
    Inherits Panel

    Dim m_letNetPaint As Boolean

    Public Sub New()
        DoubleBuffered = True 'activamos flag para que no parpadee
        ' ResizeRedraw repaints the whole panel on every resize, and AllPaintingInWmPaint skips
        ' the separate background erase step.
        SetStyle(ControlStyles.DoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        UpdateStyles()
        m_letNetPaint = True
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cParms As CreateParams = MyBase.CreateParams
            ' Adds this one flag to the extended styles from the base class.
            cParms.ExStyle = cParms.ExStyle Or &H20
            Return cParms
        End Get
    End Property

    'define background color

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Alpha 128 of 255 makes the black fill about half opaque; Using disposes the brush after
        ' each paint.
        Using brush As New SolidBrush(Color.FromArgb(128, 0, 0, 0))
            e.Graphics.FillRectangle(brush, ClientRectangle)
        End Using
    End Sub

    Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
        MyBase.OnSizeChanged(e)
    End Sub

    Public Property LetNetPaint() As Boolean
        Get
            Return m_letNetPaint
        End Get
        Set(ByVal value As Boolean)
            m_letNetPaint = value
            ' Switching UserPaint on is followed by an immediate Refresh so the fill is redrawn.
            SetStyle(ControlStyles.UserPaint, value)
            If value = True Then
                Refresh()
            End If
        End Set
    End Property
End Class
