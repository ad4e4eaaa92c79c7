' Stands in for the Windows Forms chart control (System.Windows.Forms.DataVisualization.Charting),
' which Mono ships only as a shell that throws NotImplementedException. It holds only what
' CalibrationForm uses and draws the titles, the axis titles and each series as a line scaled
' within the first chart area's axis range.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
    End Enum

    Public Enum MarkerStyle
        None
        Circle
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        ''' <summary>
        ''' Legends are only stored here; OnPaint never draws one, while the real chart draws each
        ''' legend beside the plot.
        ''' </summary>
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection(Me)
        Public ReadOnly Property Titles As New TitleCollection

        Public Sub New()
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim lineHeight As Integer = Font.Height
            Dim top As Integer = 4
            For Each t As Title In Titles
                TextRenderer.DrawText(g, t.Text, Font, New Rectangle(0, top, Width, lineHeight), ForeColor, TextFormatFlags.HorizontalCenter)
                top += lineHeight
            Next
            If ChartAreas.Count = 0 Then Return
            ' Only the first chart area is drawn, and every series goes into it; each series'
            ' ChartArea and Legend names are ignored, unlike the real chart, which places series
            ' by those names.
            Dim area As ChartArea = ChartAreas(0)
            Dim plot As New Rectangle(2 * lineHeight + 40, top + lineHeight, Width - 2 * lineHeight - 60, Height - top - 4 * lineHeight)
            If plot.Width <= 0 OrElse plot.Height <= 0 Then Return

            ' Axis titles: X centred below, Y turned up along the left side; range ends at the axis ends.
            TextRenderer.DrawText(g, area.AxisX.Title, Font, New Rectangle(plot.Left, plot.Bottom + lineHeight + 4, plot.Width, lineHeight), ForeColor, TextFormatFlags.HorizontalCenter)
            Dim state As GraphicsState = g.Save()
            g.TranslateTransform(4, plot.Top + plot.Height \ 2)
            g.RotateTransform(-90)
            Using brush As New SolidBrush(ForeColor), format As New StringFormat With {.Alignment = StringAlignment.Center}
                g.DrawString(area.AxisY.Title, Font, brush, 0, 0, format)
            End Using
            g.Restore(state)
            g.DrawRectangle(Pens.Gray, plot)
            Dim xMin As Double = area.AxisX.Minimum, xMax As Double = area.AxisX.Maximum
            Dim yMin As Double = area.AxisY.Minimum, yMax As Double = area.AxisY.Maximum
            ' Unset (NaN) axis limits end painting here, so no range labels or lines appear,
            ' whereas the real chart then works out the range from the data.
            If Not (xMax > xMin AndAlso yMax > yMin) Then Return
            TextRenderer.DrawText(g, yMax.ToString(), Font, New Rectangle(0, plot.Top - lineHeight \ 2, plot.Left - 4, lineHeight), ForeColor, TextFormatFlags.Right)
            TextRenderer.DrawText(g, yMin.ToString(), Font, New Rectangle(0, plot.Bottom - lineHeight \ 2, plot.Left - 4, lineHeight), ForeColor, TextFormatFlags.Right)
            TextRenderer.DrawText(g, xMin.ToString(), Font, New Point(plot.Left, plot.Bottom + 2), ForeColor)
            TextRenderer.DrawText(g, xMax.ToString(), Font, New Rectangle(plot.Left, plot.Bottom + 2, plot.Width, lineHeight), ForeColor, TextFormatFlags.Right)

            ' Each segment takes the colour of the point it leads to, as in the framework's line chart.
            g.SetClip(plot)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim toScreen = Function(p As DataPoint) New PointF(CSng(plot.Left + (p.XValue - xMin) / (xMax - xMin) * plot.Width),
                                                             CSng(plot.Bottom - (p.YValues(0) - yMin) / (yMax - yMin) * plot.Height))
            For Each s As Series In Series
                For i As Integer = 0 To s.Points.Count - 1
                    Dim p As DataPoint = s.Points(i)
                    If p.XValue < xMin - (xMax - xMin) OrElse p.XValue > xMax + (xMax - xMin) Then Continue For
                    ' Points with no colour are all RoyalBlue, where the real chart gives each
                    ' series its own palette colour.
                    Using pen As New Pen(If(p.Color.IsEmpty, Color.RoyalBlue, p.Color), 2)
                        Dim pt As PointF = toScreen(p)
                        If i > 0 Then g.DrawLine(pen, toScreen(s.Points(i - 1)), pt)
                        If p.MarkerStyle = MarkerStyle.Circle Then g.DrawEllipse(pen, pt.X - 3, pt.Y - 3, 6, 6)
                    End Using
                Next
            Next
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name As String = ""
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Axis
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Title As String = ""
        ''' <summary>
        ''' Grids are only stored; no grid lines are drawn, though the real chart shows major grid
        ''' lines by default.
        ''' </summary>
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MinorGrid As New Grid
    End Class

    Public Class Grid
        Public Property LineColor As Color = Color.Black
    End Class

    Public Class Legend
        Public Property Name As String = ""
    End Class

    Public Class Title
        Public Property Text As String = ""
    End Class

    Public Class TitleCollection
        Inherits Collection(Of Title)

        Public Overloads Function Add(ByVal text As String) As Title
            Dim t As New Title With {.Text = text}
            Add(t)
            Return t
        End Function
    End Class

    Public Class Series
        Public Property Name As String = ""
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property ChartType As SeriesChartType
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly mChart As Chart

        Friend Sub New(ByVal chart As Chart)
            mChart = chart
        End Sub

        Public Overloads Function Add(ByVal name As String) As Series
            Dim s As New Series With {.Name = name}
            Add(s)
            Return s
        End Function

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Points.Chart = mChart
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double()
        Public Property Color As Color
        Public Property MarkerStyle As MarkerStyle

        Public Sub New(ByVal xValue As Double, ByVal yValue As Double)
            Me.XValue = xValue
            YValues = {yValue}
        End Sub
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Friend Chart As Chart

        ' The form changes axes and title right after adding a point, in the same handler, so one
        ' repaint per added point shows them all.
        Public Sub AddXY(ByVal xValue As Double, ByVal yValue As Double)
            Add(New DataPoint(xValue, yValue))
            Chart?.Invalidate()
        End Sub
    End Class

End Namespace
