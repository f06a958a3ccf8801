' Stand-in for System.Windows.Forms.DataVisualization.Charting (the .NET chart control), whose Mono
' build throws NotImplementedException. Only the members the program calls: one chart area with
' a Y grid, custom X labels and an axis title, and line series drawn through their points.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Point
        Line
    End Enum

    Public Enum ChartDashStyle
        Dot
        Solid
    End Enum

    Public Class Grid
        Public Property Enabled As Boolean = True
        Public Property Interval As Double
        Public Property LineDashStyle As ChartDashStyle = ChartDashStyle.Solid
    End Class

    Public Class LabelStyle
        ''' <summary>
        ''' Ignored by OnPaint here: custom X labels are drawn even when False, unlike the .NET
        ''' chart, which then hides them.
        ''' </summary>
        Public Property Enabled As Boolean = True
    End Class

    Public Class CustomLabel
        Public Property FromPosition As Double
        Public Property ToPosition As Double
        Public Property Text As String
    End Class

    Public Class CustomLabelsCollection
        Inherits Collection(Of CustomLabel)
        Public Overloads Function Add(ByVal fromPosition As Double, ByVal toPosition As Double, ByVal text As String) As CustomLabel
            Dim lbl As New CustomLabel With {.FromPosition = fromPosition, .ToPosition = toPosition, .Text = text}
            MyBase.Add(lbl)
            Return lbl
        End Function
    End Class

    Public Class Axis
        Public Property MajorGrid As New Grid
        Public Property LabelStyle As New LabelStyle
        Public Property Maximum As Double = Double.NaN
        Public Property Minimum As Double = Double.NaN
        Public Property Title As String = ""
        Public Property LabelAutoFitMaxFontSize As Integer = 10
        Public ReadOnly Property CustomLabels As New CustomLabelsCollection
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
        Public Property YValue As Double
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Public Function AddXY(ByVal xValue As Double, ByVal yValue As Double) As Integer
            Add(New DataPoint With {.XValue = xValue, .YValue = yValue})
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        ''' <summary>
        ''' Defaults to Point here, where OnPaint draws only Line series, so a Point series shows
        ''' nothing; the .NET chart defaults to Column and draws markers for Point.
        ''' </summary>
        Public Property ChartType As SeriesChartType = SeriesChartType.Point
        Public Property Color As Color = Color.Blue
        Public Property BorderWidth As Integer = 1
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class Chart
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As New Collection(Of Series)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ChartAreas.Count = 0 Then Exit Sub
            Dim ax As Axis = ChartAreas(0).AxisX, ay As Axis = ChartAreas(0).AxisY
            Dim g As Graphics = e.Graphics
            Dim rc As New Rectangle(8, 8, Width - 16, Height - 44)
            If rc.Width <= 0 OrElse rc.Height <= 0 Then Exit Sub
            ' A NaN bound becomes a fixed 0 or 1 here, unlike the .NET chart, which then sizes the
            ' axis to the data.
            Dim xMin As Double = If(Double.IsNaN(ax.Minimum), 0, ax.Minimum), xMax As Double = If(Double.IsNaN(ax.Maximum), 1, ax.Maximum)
            Dim yMin As Double = If(Double.IsNaN(ay.Minimum), 0, ay.Minimum), yMax As Double = If(Double.IsNaN(ay.Maximum), 1, ay.Maximum)
            If xMax <= xMin OrElse yMax <= yMin Then Exit Sub
            Dim px = Function(x As Double) CSng(rc.Left + (x - xMin) / (xMax - xMin) * rc.Width)
            Dim py = Function(y As Double) CSng(rc.Bottom - (y - yMin) / (yMax - yMin) * rc.Height)
            ' With Interval left unset no grid is drawn here, while the .NET chart draws its major
            ' grid at an automatic interval.
            If ay.MajorGrid.Enabled AndAlso ay.MajorGrid.Interval > 0 Then
                Using pen As New Pen(Color.Gray)
                    If ay.MajorGrid.LineDashStyle = ChartDashStyle.Dot Then pen.DashStyle = Drawing2D.DashStyle.Dot
                    Dim y As Double = yMin
                    Do While y <= yMax
                        g.DrawLine(pen, rc.Left, py(y), rc.Right, py(y))
                        y += ay.MajorGrid.Interval
                    Loop
                End Using
            End If
            g.DrawRectangle(Pens.Black, rc)
            Using f As New Font(Font.FontFamily, Math.Min(ax.LabelAutoFitMaxFontSize, 9))
                For Each lbl As CustomLabel In ax.CustomLabels
                    Dim sz As SizeF = g.MeasureString(lbl.Text, f)
                    g.DrawString(lbl.Text, f, Brushes.Black, px((lbl.FromPosition + lbl.ToPosition) / 2) - sz.Width / 2, rc.Bottom + 2)
                Next
                Dim tz As SizeF = g.MeasureString(ax.Title, f)
                g.DrawString(ax.Title, f, Brushes.Black, rc.Left + (rc.Width - tz.Width) / 2, rc.Bottom + 18)
            End Using
            For Each s As Series In Series
                If s.Points.Count = 0 Then Continue For
                Dim pts As New List(Of PointF)
                For Each p As DataPoint In s.Points
                    pts.Add(New PointF(px(p.XValue), py(p.YValue)))
                Next
                Using pen As New Pen(s.Color, s.BorderWidth)
                    If s.ChartType = SeriesChartType.Line AndAlso pts.Count > 1 Then g.DrawLines(pen, pts.ToArray())
                End Using
            Next
        End Sub
    End Class
End Namespace
