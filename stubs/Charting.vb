' Stand-in for System.Windows.Forms.DataVisualization.Charting (System.Windows.Forms.DataVisualization
' .dll): the chart, chart area, series and data points the composition window uses. Mono's own
' chart throws NotImplementedException when a chart area or series is added. Declared in the
' program's own source, these types take precedence over the library's; the chart draws the
' points of its first series as labelled horizontal bars.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control

        Private ReadOnly _chartAreas As New Collections.ObjectModel.Collection(Of ChartArea)
        Private ReadOnly _series As New SeriesCollection(Me)

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public ReadOnly Property ChartAreas() As Collections.ObjectModel.Collection(Of ChartArea)
            Get
                Return _chartAreas
            End Get
        End Property

        Public ReadOnly Property Series() As SeriesCollection
            Get
                Return _series
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _series.Count = 0 Then Return
            Dim points As DataPointCollection = _series(0).Points
            e.Graphics.DrawString(_series(0).Name, Font, Brushes.Black, 4, 4)
            If points.Count = 0 Then Return
            Dim top As Single = Font.Height + 8
            Dim rowHeight As Single = Math.Min(Font.Height + 6.0F, Math.Max(1.0F, (Height - top - 4) / points.Count))
            Dim labelWidth As Single = Width * 0.35F
            Dim largest As Double = points.Max(Function(p) Math.Abs(p.YValues(0)))
            For i As Integer = 0 To points.Count - 1
                Dim y As Single = top + i * rowHeight
                Dim length As Single = CSng(If(largest = 0, 0, Math.Abs(points(i).YValues(0)) / largest * (Width - labelWidth - 8)))
                e.Graphics.DrawString(points(i).AxisLabel, Font, Brushes.Black, New RectangleF(2, y, labelWidth - 4, rowHeight))
                e.Graphics.FillRectangle(Brushes.SteelBlue, labelWidth, y + rowHeight * 0.15F, length, rowHeight * 0.7F)
            Next
        End Sub

    End Class

    Public Class ChartArea
        Public Property Name() As String
    End Class

    ''' <summary>A series added to a chart repaints it when its points change.</summary>
    Public Class SeriesCollection
        Inherits Collections.ObjectModel.Collection(Of Series)

        Private ReadOnly _chart As Chart

        Friend Sub New(ByVal chart As Chart)
            _chart = chart
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Points.Owner = _chart
            MyBase.InsertItem(index, item)
        End Sub

    End Class

    Public Class Series
        Public Property Name() As String
        Public Property ChartArea() As String
        Public ReadOnly Property Points() As New DataPointCollection()
    End Class

    Public Class DataPointCollection
        Inherits Collections.ObjectModel.Collection(Of DataPoint)

        Friend Owner As Chart

        ''' <summary>Adds a point labelled with the x value's text; returns its index.</summary>
        Public Function AddXY(ByVal xValue As Object, ByVal ParamArray yValue() As Object) As Integer
            Add(New DataPoint() With {.AxisLabel = CStr(xValue), .YValues = yValue.Select(Function(y) CDbl(y)).ToArray()})
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As DataPoint)
            MyBase.InsertItem(index, item)
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub

    End Class

    Public Class DataPoint
        Public Property AxisLabel() As String
        Public Property YValues() As Double()
    End Class

End Namespace
