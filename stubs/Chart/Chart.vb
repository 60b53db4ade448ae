' STAND-IN: a small replacement for the Chart of System.Windows.Forms.DataVisualization, whose
' Chart.ChartAreas.Add and Chart.Series.Add throw NotImplementedException under Mono, and which no
' package serves for net48. It is compiled into FarmingBank in place of that assembly and holds only
' the members that UIselector's designer and liveSync call. It draws the points of its series as
' labelled columns.
Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control

        Public ReadOnly Property Series As New SeriesCollection(Me)

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim points = Series.SelectMany(Function(s) s.Points).ToList()
            If points.Count = 0 Then Exit Sub
            Dim top = Math.Max(points.Max(Function(p) p.YValue), 1)
            Dim slot = ClientSize.Width / points.Count
            Dim plotHeight = ClientSize.Height - 2 * Font.Height - 4
            Using bar As New SolidBrush(Color.SteelBlue), text As New SolidBrush(ForeColor)
                For i = 0 To points.Count - 1
                    Dim p = points(i)
                    ' Negative values become empty columns here. The library's column chart draws
                    ' them below the zero line instead.
                    Dim h = CSng(Math.Max(p.YValue, 0) / top * plotHeight)
                    Dim x = CSng(i * slot + slot * 0.15)
                    Dim y = ClientSize.Height - Font.Height - 2 - h
                    e.Graphics.FillRectangle(bar, x, y, CSng(slot * 0.7), h)
                    e.Graphics.DrawString(p.YValue.ToString(), Font, text, x, y - Font.Height)
                    e.Graphics.DrawString(p.AxisLabel, Font, text, x, ClientSize.Height - Font.Height - 1)
                Next
            End Using
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits ObjectModel.Collection(Of Series)

        Private ReadOnly owner As Chart

        Friend Sub New(owner As Chart)
            Me.owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Return Me.First(Function(s) s.Name = name)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As Series)
            item.Points.Owner = owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class DataPointCollection
        Inherits ObjectModel.Collection(Of DataPoint)

        Friend Property Owner As Control

        Public Sub AddXY(xValue As Object, yValue As Double)
            Add(New DataPoint With {.AxisLabel = CStr(xValue), .YValue = yValue})
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            Owner?.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner?.Invalidate()
        End Sub
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String
        ''' <summary>
        ''' Holds a single Y value, unlike the library's DataPoint, which keeps its Y values in the
        ''' array YValues.
        ''' </summary>
        Public Property YValue As Double
    End Class
End Namespace
