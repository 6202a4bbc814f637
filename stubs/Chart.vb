' STAND-IN for System.Windows.Forms.DataVisualization.Charting (Chart), whose Mono build throws
' NotImplementedException in BeginInit. It holds only the members this program's windows call,
' keeps the points they add and draws them plainly: columns for Column, a polyline for Spline or
' Line, each series in its colour, the axis titles and a few labels. Points are placed by index;
' an empty point is left out. A legend takes the right-hand 30 % of the chart, outside the plot.
Imports System.ComponentModel

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartValueType
        Auto
        [Double]
        Int32
        Int64
        [String]
    End Enum

    Public Enum SeriesChartType
        Column
        Line
        Spline
    End Enum

    ''' <summary>A list whose items can also be found by their Name, as the charts' callers do.</summary>
    Public Class NamedCollection(Of T)
        Inherits List(Of T)
        Private ReadOnly nameGetter As Func(Of T, String)

        Public Sub New(getName As Func(Of T, String))
            nameGetter = getName
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                ' Find returns Nothing when no item has that name, so a missing name gives Nothing
                ' in this stub, unlike the library's named collections, which throw
                ' ArgumentException.
                Return Find(Function(x) nameGetter(x) = name)
            End Get
        End Property
    End Class

    Public Class LabelStyle
        ''' <summary>
        ''' Angle is stored but never read: OnPaint always draws labels horizontally, unlike the
        ''' library, which rotates axis labels by this angle.
        ''' </summary>
        Public Property Angle As Integer
        Public Property Format As String = ""
        Public Property Interval As Double
    End Class

    ''' <summary>
    ''' Grid and TickMark intervals are only stored, and this stub draws no grid lines or tick marks
    ''' at all, while the library draws major grid lines unless they are switched off.
    ''' </summary>
    Public Class Grid
        Public Property Interval As Double
    End Class

    Public Class TickMark
        Public Property Interval As Double
    End Class

    Public Class Axis
        Public Property Title As String = ""
        Public Property LineColor As Color = Color.Black
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property LabelStyle As New LabelStyle
        Public Property MajorGrid As New Grid
        Public Property MajorTickMark As New TickMark
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public Property AxisX As New Axis
        Public Property AxisY As New Axis
    End Class

    Public Class Legend
        Public Property Name As String = ""
    End Class

    Public Class DataPoint
        Public Property XValue As Object
        Public Property YValues As Double()
        Public Property IsEmpty As Boolean
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        Public Function AddXY(xValue As Object, yValue As Object) As Integer
            Add(New DataPoint With {.XValue = xValue, .YValues = {CDbl(yValue)}})
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property XValueType As ChartValueType
        Public Property YValueType As ChartValueType
        Public Property IsXValueIndexed As Boolean
        Public Property IsVisibleInLegend As Boolean = True
        Public Property BorderWidth As Integer = 1
        Public Property Color As Color = Color.Empty
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private Shared ReadOnly palette As Color() = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen, Color.Firebrick}

        Public ReadOnly Property ChartAreas As New NamedCollection(Of ChartArea)(Function(a) a.Name)
        Public ReadOnly Property Legends As New NamedCollection(Of Legend)(Function(l) l.Name)
        Public ReadOnly Property Series As New NamedCollection(Of Series)(Function(s) s.Name)

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ChartAreas.Count = 0 Then Return
            Dim g As Graphics = e.Graphics
            ' Only the first chart area is drawn, and each series' ChartArea and Legend names are
            ' never read, so every series lands in that one plot. The library places each series
            ' in the area its ChartArea names.
            Dim area As ChartArea = ChartAreas(0)
            Dim legendWidth As Integer = If(Legends.Count > 0 AndAlso Series.Exists(Function(s) s.IsVisibleInLegend), Width * 3 \ 10, 0)
            Dim plot As New Rectangle(60, 10, Math.Max(10, Width - 80 - legendWidth), Math.Max(10, Height - 60))

            ' The y range: the axis's own limits where set, else 0 to the largest value.
            Dim yMin As Double = 0, yMax As Double = 0, nMax As Integer = 0
            For Each s As Series In Series
                nMax = Math.Max(nMax, s.Points.Count)
                For Each p As DataPoint In s.Points.FindAll(Function(x) Not x.IsEmpty)
                    yMin = Math.Min(yMin, p.YValues(0)) : yMax = Math.Max(yMax, p.YValues(0))
                Next
            Next
            If Not Double.IsNaN(area.AxisY.Minimum) Then yMin = area.AxisY.Minimum
            If Not Double.IsNaN(area.AxisY.Maximum) Then yMax = area.AxisY.Maximum
            If yMax <= yMin Then yMax = yMin + 1

            Using axisPen As New Pen(area.AxisX.LineColor), font As New Font("Microsoft Sans Serif", 7.5!)
                g.DrawLine(axisPen, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
                g.DrawLine(axisPen, plot.Left, plot.Top, plot.Left, plot.Bottom)
                g.DrawString(yMax.ToString(area.AxisY.LabelStyle.Format), font, Brushes.Black, 2, plot.Top)
                g.DrawString(yMin.ToString(area.AxisY.LabelStyle.Format), font, Brushes.Black, 2, plot.Bottom - 10)
                g.DrawString(area.AxisX.Title, font, Brushes.Black, plot.Left + plot.Width \ 3, Height - 14)
                g.DrawString(area.AxisY.Title, font, Brushes.Black, New RectangleF(2, plot.Top + 14, 56, plot.Height - 28))

                Dim slot As Single = plot.Width / Math.Max(1, nMax)
                Dim every As Integer = If(area.AxisX.LabelStyle.Interval > 0, CInt(area.AxisX.LabelStyle.Interval), Math.Max(1, nMax \ 8))
                Dim legendY As Integer = plot.Top, labelRight As Single = 0
                For k As Integer = 0 To Series.Count - 1
                    Dim s As Series = Series(k)
                    Dim c As Color = If(s.Color.IsEmpty, palette(k Mod palette.Length), s.Color)
                    Dim pts As New List(Of PointF)
                    For i As Integer = 0 To s.Points.Count - 1
                        Dim y As Single = CSng(plot.Bottom - (s.Points(i).YValues(0) - yMin) / (yMax - yMin) * plot.Height)
                        pts.Add(New PointF(plot.Left + (i + 0.5F) * slot, y))
                        If k = 0 AndAlso i Mod every = 0 Then
                            Dim x As Object = s.Points(i).XValue
                            Dim label As String = If(TypeOf x Is String, CStr(x), CDbl(x).ToString(area.AxisX.LabelStyle.Format))
                            ' A label that would overlap the one before it is left out.
                            If plot.Left + i * slot >= labelRight Then
                                g.DrawString(label, font, Brushes.Black, plot.Left + i * slot, plot.Bottom + 2)
                                labelRight = plot.Left + i * slot + g.MeasureString(label, font).Width + 4
                            End If
                        End If
                    Next
                    Using brush As New SolidBrush(c), pen As New Pen(c, Math.Max(1, s.BorderWidth))
                        If s.ChartType = SeriesChartType.Column Then
                            For Each p As PointF In pts
                                g.FillRectangle(brush, p.X - slot * 0.4F, Math.Min(p.Y, plot.Bottom), slot * 0.8F, Math.Abs(plot.Bottom - p.Y))
                            Next
                        Else
                            For i As Integer = 1 To pts.Count - 1
                                If Not s.Points(i - 1).IsEmpty AndAlso Not s.Points(i).IsEmpty Then g.DrawLine(pen, pts(i - 1), pts(i))
                            Next
                        End If
                        If s.IsVisibleInLegend AndAlso legendWidth > 0 Then
                            g.DrawString(s.Name, font, brush, Width - legendWidth, legendY)
                            legendY += 12
                        End If
                    End Using
                Next
            End Using
        End Sub
    End Class

End Namespace
