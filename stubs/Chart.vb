' Stand-in for System.Windows.Forms.DataVisualization.Charting (the chart control of .NET on
' Windows). Mono's assembly of that name throws NotImplementedException, and no served package
' replaces it. This keeps only what the Konfiguration form calls: it holds the series' points and
' draws each series as a plain line scaled to the chart area's axes. Not built on Windows, where
' the real assembly is referenced.

Namespace Global.System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
    End Enum

    Public Class Axis
        ' NaN lets the drawing take the bound from the data, as an unset axis does.
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
        Public Property Color As Color

        Public Sub New(ByVal xValue As Double, ByVal yValue As Double)
            Me.XValue = xValue
            YValues = New Double() {yValue}
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property Color As Color
        Public Property BorderColor As Color
        Public Property ChartArea As String
        Public Property ChartType As SeriesChartType
        Public Property Legend As String
        Public ReadOnly Property Points As New List(Of DataPoint)
    End Class

    Public Class Chart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Legends As New List(Of Legend)
        Public ReadOnly Property Series As New List(Of Series)

        Public Sub New()
            BackColor = Color.White
            DoubleBuffered = True
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ' Points are changed in place, so Update redraws the whole chart before it returns.
        Public Shadows Sub Update()
            Invalidate()
            MyBase.Update()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim plot As New Rectangle(40, 10, Width - 50, Height - 30)
            e.Graphics.DrawRectangle(Pens.Gray, plot)
            For Each line As Series In Series
                Dim area As ChartArea = ChartAreas.Find(Function(a) a.Name = line.ChartArea)
                If area Is Nothing OrElse line.Points.Count < 2 Then Continue For
                Dim xMin, xMax, yMin, yMax As Double
                AxisRange(area.AxisX, line.Points.ConvertAll(Function(p) p.XValue), xMin, xMax)
                AxisRange(area.AxisY, line.Points.ConvertAll(Function(p) p.YValues(0)), yMin, yMax)
                Dim corners = line.Points.ConvertAll(Function(p) New PointF(
                    CSng(plot.Left + (p.XValue - xMin) / (xMax - xMin) * plot.Width),
                    CSng(plot.Bottom - (p.YValues(0) - yMin) / (yMax - yMin) * plot.Height)))
                Using pen As New Pen(If(line.Color.IsEmpty, line.BorderColor, line.Color))
                    e.Graphics.DrawLines(pen, corners.ToArray())
                End Using
            Next
        End Sub

        ' An axis bound that is not set follows the data; an empty range is widened by one.
        Private Shared Sub AxisRange(ByVal axis As Axis, ByVal values As List(Of Double), ByRef low As Double, ByRef high As Double)
            low = If(Double.IsNaN(axis.Minimum), values.Min(), axis.Minimum)
            high = If(Double.IsNaN(axis.Maximum), values.Max(), axis.Maximum)
            If high <= low Then high = low + 1
        End Sub
    End Class

End Namespace
