' Stand-in for Microsoft.VisualBasic.PowerPacks, which can't be had here: only the shapes the
' form declares, and of them only what its code and designer call. An OvalShape is a LED: an
' ellipse filled with BackColor and outlined in BorderColor, placed straight onto its page.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public Class OvalShape
        Inherits Control

        Private _borderColor As Color = Color.Black

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal value As Color)
                _borderColor = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            If Parent IsNot Nothing Then e.Graphics.Clear(Parent.BackColor)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            Using b As New SolidBrush(BackColor), p As New Pen(BorderColor)
                e.Graphics.FillEllipse(b, r)
                e.Graphics.DrawEllipse(p, r)
            End Using
        End Sub

    End Class

    Public Class RectangleShape
    End Class

    Public Class LineShape
    End Class

    Public Class ShapeContainer
    End Class

End Namespace
