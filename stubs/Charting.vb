' Stand-in for System.Windows.Forms.DataVisualization.Charting: Mono's own assembly is an empty
' shell here. Only what the form calls: a Chart that draws its chart area's frame and the limits
' of its axes, its ChartAreas, and each area's X and Y Axis with Minimum and Maximum.
Imports System.Drawing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control

        Public ReadOnly Property ChartAreas As New ChartAreaCollection(Me)

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.Clear(Color.White)
            If ChartAreas.Count = 0 Then Return
            Dim a As ChartArea = ChartAreas(0)
            Dim r As New Rectangle(50, 10, Width - 60, Height - 40)
            e.Graphics.DrawRectangle(Pens.Black, r)
            ' An axis limit never set stays NaN and is printed as such. The library's Chart
            ' instead works such a limit out from its data.
            e.Graphics.DrawString(a.AxisY.Maximum.ToString(), Font, Brushes.Black, 2, r.Top)
            e.Graphics.DrawString(a.AxisY.Minimum.ToString(), Font, Brushes.Black, 2, r.Bottom - Font.Height)
            e.Graphics.DrawString(a.AxisX.Minimum.ToString(), Font, Brushes.Black, r.Left, r.Bottom + 4)
            e.Graphics.DrawString(a.AxisX.Maximum.ToString(), Font, Brushes.Black, r.Right - 40, r.Bottom + 4)
        End Sub

    End Class

    ''' <summary>
    ''' This collection can be indexed only by position. The library's ChartAreaCollection can also
    ''' be indexed by area name.
    ''' </summary>
    Public Class ChartAreaCollection
        Inherits System.Collections.ObjectModel.Collection(Of ChartArea)

        Private ReadOnly _chart As Chart

        Friend Sub New(ByVal chart As Chart)
            _chart = chart
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ChartArea)
            item.AxisX.Chart = _chart
            item.AxisY.Chart = _chart
            MyBase.InsertItem(index, item)
            _chart.Invalidate()
        End Sub

    End Class

    Public Class ChartArea
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Axis

        Friend Chart As Chart
        Private _minimum As Double = Double.NaN
        Private _maximum As Double = Double.NaN

        Public Property Minimum As Double
            Get
                Return _minimum
            End Get
            Set(ByVal value As Double)
                _minimum = value
                If Chart IsNot Nothing Then Chart.Invalidate()
            End Set
        End Property

        Public Property Maximum As Double
            Get
                Return _maximum
            End Get
            Set(ByVal value As Double)
                _maximum = value
                If Chart IsNot Nothing Then Chart.Invalidate()
            End Set
        End Property

    End Class

End Namespace
