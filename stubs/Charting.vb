' Stand-in for System.Windows.Forms.DataVisualization.Charting: Mono's copy throws
' NotImplementedException on every collection Add and lacks TitleCollection.Add(String), so this
' plain chart holds only the members that hexlib's TemperatureCrossPlotter and ChartForm use. It
' draws each series as a line in its colour, with its point values, the title and a legend.
Imports System.Collections.ObjectModel

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point
        Line
    End Enum

    Public Enum AxisEnabled
        Auto
        [True]
        [False]
    End Enum

    Public Enum LabelOutsidePlotAreaStyle
        Yes
        No
        [Partial]
    End Enum

    <Flags()> Public Enum LabelAlignmentStyles
        Top = 1
        Bottom = 2
        Right = 4
        Left = 8
    End Enum

    Public Class Enabler
        Public Property Enabled As Boolean = True
    End Class

    Public Class Axis
        Public Property Maximum As Double = Double.NaN
        Public Property Minimum As Double = Double.NaN
        Public Property IsMarginVisible As Boolean = True
        Public Property Title As String = ""
        Public Property Enabled As AxisEnabled = AxisEnabled.Auto
        Public ReadOnly Property LabelStyle As New Enabler
        Public ReadOnly Property MajorGrid As New Enabler
        Public ReadOnly Property MinorGrid As New Enabler
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
        Public Property AxisY2 As New Axis
    End Class

    Public Class Title
        Public Property Text As String = ""
        Public Property Font As Font = SystemFonts.DefaultFont
        Public Property ForeColor As Color = Color.Black
    End Class

    Public Class Legend
        Public Property Name As String = ""
        Public Property Enabled As Boolean = True
    End Class

    Public Class SmartLabelStyle
        Public Property Enabled As Boolean = True
        Public Property AllowOutsidePlotArea As LabelOutsidePlotAreaStyle = LabelOutsidePlotAreaStyle.Partial
        Public Property IsMarkerOverlappingAllowed As Boolean
        Public Property MovingDirection As LabelAlignmentStyles
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Public Sub AddXY(ByVal xValue As Double, ByVal yValue As Double)
            Add(New DataPoint With {.XValue = xValue, .YValues = {yValue}})
        End Sub
    End Class

    Public Class Series
        Public Property Name As String = ""
        ''' <summary>
        ''' New series start as Point charts here, while the library's Series defaults to Column.
        ''' </summary>
        Public Property ChartType As SeriesChartType = SeriesChartType.Point
        Public Property IsValueShownAsLabel As Boolean
        Public Property BorderWidth As Integer = 1
        Public Property Color As Color = Color.Black
        Public Property LabelBackColor As Color = Color.Empty
        Public Property LabelForeColor As Color = Color.Black
        Public Property LabelBorderWidth As Integer
        Public Property LabelBorderColor As Color = Color.Empty
        Public ReadOnly Property SmartLabelStyle As New SmartLabelStyle
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class ChartAreaCollection
        Inherits Collection(Of ChartArea)
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ChartArea
            Get
                Return Me.First(Function(area) area.Name = name)
            End Get
        End Property
    End Class

    Public Class TitleCollection
        Inherits Collection(Of Title)
        Public Overloads Function Add(ByVal text As String) As Title
            Dim newTitle As New Title With {.Text = text}
            Add(newTitle)
            Return newTitle
        End Function
    End Class

    Public Class Chart
        Inherits Control

        ''' <summary>
        ''' Series and Legends are plain collections here, with no Add(String) overload or name
        ''' indexer; the library's SeriesCollection and LegendCollection have both.
        ''' </summary>
        Public ReadOnly Property Series As New Collection(Of Series)
        Public ReadOnly Property Titles As New TitleCollection
        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public ReadOnly Property Legends As New Collection(Of Legend)

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        ''' <summary>
        ''' Paints only the titles, the first chart area's X axis title and Y limits, each series as
        ''' a polyline with optional value labels, and a legend from the first Legend. The library's
        ''' Chart also draws axis labels, grids, the Y axis title, AxisY2 and smart-label placement,
        ''' and this stub ignores all of those settings.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim top As Single = 10
            For Each chartTitle As Title In Titles
                g.DrawString(chartTitle.Text, chartTitle.Font, New SolidBrush(chartTitle.ForeColor), 10, top)
                top += chartTitle.Font.GetHeight(g) + 4
            Next
            If ChartAreas.Count = 0 Then Exit Sub
            Dim area As ChartArea = ChartAreas(0)
            Dim plot As New RectangleF(60, top + 10, Width - 260, Height - top - 60)
            If plot.Width < 20 OrElse plot.Height < 20 Then Exit Sub
            g.DrawRectangle(Pens.Black, plot.X, plot.Y, plot.Width, plot.Height)
            g.DrawString(area.AxisX.Title, Font, Brushes.Black, plot.X, plot.Bottom + 6)

            Dim xs As New List(Of Double), ys As New List(Of Double)
            For Each line As Series In Series
                For Each p As DataPoint In line.Points
                    xs.Add(p.XValue) : ys.Add(p.YValues(0))
                Next
            Next
            If xs.Count = 0 Then Exit Sub
            Dim xMin As Double = Limit(area.AxisX.Minimum, xs, False), xMax As Double = Limit(area.AxisX.Maximum, xs, True)
            Dim yMin As Double = Limit(area.AxisY.Minimum, ys, False), yMax As Double = Limit(area.AxisY.Maximum, ys, True)
            If xMax = xMin Then xMax = xMin + 1
            If yMax = yMin Then yMax = yMin + 1
            g.DrawString(yMax.ToString("G4"), Font, Brushes.Black, 5, plot.Y)
            g.DrawString(yMin.ToString("G4"), Font, Brushes.Black, 5, plot.Bottom - 12)

            Dim legendTop As Single = plot.Y
            For Each line As Series In Series
                Dim screen As New List(Of PointF)
                For Each p As DataPoint In line.Points
                    screen.Add(New PointF(CSng(plot.X + (p.XValue - xMin) / (xMax - xMin) * plot.Width),
                                          CSng(plot.Bottom - (p.YValues(0) - yMin) / (yMax - yMin) * plot.Height)))
                Next
                Using pen As New Pen(line.Color, line.BorderWidth)
                    If screen.Count > 1 Then g.DrawLines(pen, screen.ToArray())
                    If Legends.Count > 0 AndAlso Legends(0).Enabled Then
                        g.DrawLine(pen, plot.Right + 10, legendTop + 7, plot.Right + 30, legendTop + 7)
                        g.DrawString(line.Name, Font, Brushes.Black, plot.Right + 34, legendTop)
                        legendTop += 20
                    End If
                End Using
                If line.IsValueShownAsLabel Then
                    For i As Integer = 0 To screen.Count - 1
                        g.DrawString(line.Points(i).YValues(0).ToString("G6"), Font, New SolidBrush(line.Color), screen(i).X + 3, screen(i).Y + 3)
                    Next
                End If
            Next
        End Sub

        Private Shared Function Limit(ByVal setValue As Double, ByVal values As List(Of Double), ByVal upper As Boolean) As Double
            If Not Double.IsNaN(setValue) Then Return setValue
            Return If(upper, values.Max(), values.Min())
        End Function
    End Class

End Namespace
