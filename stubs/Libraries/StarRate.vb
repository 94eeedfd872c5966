' Stand-in for StarRateControl.StarRate, the star-rating control (a third-party control that is
' not available here). It draws StarCount stars filled up to Value and, unless DisplayOnly, sets
' Value from a mouse click.

Namespace StarRateControl

    Public Class StarRate
        Inherits Control

        Private _displayOnly As Boolean
        Private _starCount As Integer = 5
        Private _starGold As Image
        Private _starGray As Image
        Private _starHeight As Integer = 16
        Private _starWidth As Integer = 16
        Private _value As Double

        Public Sub New()
            DoubleBuffered = True
            FitToStars()
        End Sub

        ''' <summary>When True a click does not change Value.</summary>
        Public Property DisplayOnly As Boolean
            Get
                Return _displayOnly
            End Get
            Set(v As Boolean)
                _displayOnly = v
            End Set
        End Property

        Public Property StarCount As Integer
            Get
                Return _starCount
            End Get
            Set(v As Integer)
                _starCount = v
                FitToStars()
            End Set
        End Property

        ''' <summary>Image of a filled star; Nothing draws a gold star.</summary>
        Public Property StarGold As Image
            Get
                Return _starGold
            End Get
            Set(v As Image)
                _starGold = v
                Invalidate()
            End Set
        End Property

        ''' <summary>Image of an empty star; Nothing draws a gray star.</summary>
        Public Property StarGray As Image
            Get
                Return _starGray
            End Get
            Set(v As Image)
                _starGray = v
                Invalidate()
            End Set
        End Property

        Public Property StarHeight As Integer
            Get
                Return _starHeight
            End Get
            Set(v As Integer)
                _starHeight = v
                FitToStars()
            End Set
        End Property

        Public Property StarWidth As Integer
            Get
                Return _starWidth
            End Get
            Set(v As Integer)
                _starWidth = v
                FitToStars()
            End Set
        End Property

        ''' <summary>The rating in stars; a fraction fills part of a star.</summary>
        Public Property Value As Double
            Get
                Return _value
            End Get
            Set(v As Double)
                _value = v
                Invalidate()
            End Set
        End Property

        ' Setting the star count or size makes the control just large enough for the stars;
        ' layout (Size, Dock, Anchor) may change it afterwards.
        Private Sub FitToStars()
            Size = New Size(_starCount * _starWidth, _starHeight)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            For i As Integer = 0 To _starCount - 1
                Dim box As New Rectangle(i * _starWidth, 0, _starWidth, _starHeight)
                Dim fill As Double = Math.Max(0, Math.Min(1, _value - i))
                DrawStar(e.Graphics, box, False)
                If fill > 0 Then
                    Dim state = e.Graphics.Save()
                    e.Graphics.SetClip(New RectangleF(box.X, box.Y, CSng(box.Width * fill), box.Height))
                    DrawStar(e.Graphics, box, True)
                    e.Graphics.Restore(state)
                End If
            Next
        End Sub

        Private Sub DrawStar(g As Graphics, box As Rectangle, gold As Boolean)
            Dim picture As Image = If(gold, _starGold, _starGray)
            If picture IsNot Nothing Then
                g.DrawImage(picture, box)
                Return
            End If
            ' A five-pointed star: ten points alternating between the outer and inner radius.
            Dim cx As Single = box.X + box.Width / 2.0F
            Dim cy As Single = box.Y + box.Height / 2.0F
            Dim rx As Single = box.Width / 2.0F - 1
            Dim ry As Single = box.Height / 2.0F - 1
            Dim points(9) As PointF
            For p As Integer = 0 To 9
                Dim r As Single = If(p Mod 2 = 0, 1.0F, 0.4F)
                Dim angle As Double = -Math.PI / 2 + p * Math.PI / 5
                points(p) = New PointF(cx + CSng(rx * r * Math.Cos(angle)), cy + CSng(ry * r * Math.Sin(angle)))
            Next
            Using b As New SolidBrush(If(gold, Color.Gold, Color.Gray))
                g.FillPolygon(b, points)
            End Using
        End Sub

        ' A click on the n-th star (counting from 1) sets Value to n.
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If _displayOnly OrElse _starWidth <= 0 Then Return
            Dim star As Integer = e.X \ _starWidth + 1
            Value = Math.Max(1, Math.Min(_starCount, star))
        End Sub

    End Class

End Namespace
