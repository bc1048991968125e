' Stands in for the Chart control of System.Windows.Forms.DataVisualization, which Mono ships only as
' a skeleton whose members throw NotImplementedException (ChartAreas.Add among them). Compiled into
' App, where these types win over the skeleton's. It keeps the members the trend chart (查询 › 趋势图)
' calls: one chart area, line or column series with their values, titles and the axis settings, and
' draws them on screen and into SaveImage's picture.
Imports System.Drawing.Imaging
Imports System.IO

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum SeriesChartType
        Line
        Column
    End Enum

    Public Enum Docking
        Top
    End Enum

    Public Enum ChartImageFormat
        Png
    End Enum

    Public Class Grid
        Public Property Enabled As Boolean = True
    End Class

    Public Class LabelStyle
        Public Property Interval As Double
        Public Property Angle As Integer
    End Class

    Public Class Axis
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property LabelStyle As New LabelStyle
        Public Property Title As String = ""
        Public Property TitleFont As Font = Control.DefaultFont
        ''' <summary>NaN: taken from the values.</summary>
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        ''' <summary>
        ''' On the X axis, Interval, IsLabelAutoFit and LabelStyle.Interval are stored but never
        ''' read, so every point is labelled, unlike the library, which spaces and fits labels by
        ''' them.
        ''' </summary>
        Public Property Interval As Double
        Public Property IsLabelAutoFit As Boolean
    End Class

    Public Class ChartArea
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
    End Class

    Public Class Title
        Public ReadOnly Text As String, Font As Font, ForeColor As Color

        ''' <summary>
        ''' The docking argument is ignored and every title is stacked at the top, whereas the
        ''' library places a title at the side its Docking names.
        ''' </summary>
        Public Sub New(text As String, docking As Docking, font As Font, color As Color)
            Me.Text = text
            Me.Font = font
            ForeColor = color
        End Sub
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property YValues As Double()
    End Class

    Public Class DataPointCollection
        Inherits List(Of DataPoint)

        Public Sub AddXY(xValue As Object, yValue As Object)
            Add(New DataPoint With {.AxisLabel = Convert.ToString(xValue), .YValues = {Convert.ToDouble(yValue)}})
        End Sub
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartType As SeriesChartType
        Public Property IsValueShownAsLabel As Boolean
        Public Property LabelForeColor As Color = Color.Black
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    ''' <summary>The chart's series or titles: adding or clearing them repaints the chart.</summary>
    Public Class ChartList(Of T)
        Inherits ObjectModel.Collection(Of T)
        Private ReadOnly owner As Chart

        Friend Sub New(owner As Chart)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            owner.Invalidate()
        End Sub
    End Class

    Public Class Chart
        Inherits Control

        Public ReadOnly Property ChartAreas As New List(Of ChartArea)
        Public ReadOnly Property Series As ChartList(Of Series)
        Public ReadOnly Property Titles As ChartList(Of Title)

        Public Sub New()
            _Series = New ChartList(Of Series)(Me)
            _Titles = New ChartList(Of Title)(Me)
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Sub SaveImage(imageStream As Stream, format As ChartImageFormat)
            Using picture As New Bitmap(Math.Max(Width, 1), Math.Max(Height, 1)), g = Graphics.FromImage(picture)
                Draw(g)
                picture.Save(imageStream, ImageFormat.Png)
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics)
        End Sub

        ' Titles on top, then the first area: the Y axis from Minimum to Maximum with a tick each
        ' Interval, one slot per point along X with its label, and each series as a line or columns.
        Private Sub Draw(g As Graphics)
            g.Clear(BackColor)
            Dim top As Single = 5
            Using center As New StringFormat With {.Alignment = StringAlignment.Center}
                For Each t In Titles
                    g.DrawString(t.Text, t.Font, New SolidBrush(t.ForeColor), New RectangleF(0, top, Width, t.Font.Height), center)
                    top += t.Font.Height + 5
                Next
                If ChartAreas.Count = 0 OrElse Series.Count = 0 Then Return
                ' Only the first chart area is drawn, unlike the library, which draws each area in
                ' ChartAreas.
                Dim x = ChartAreas(0).AxisX, y = ChartAreas(0).AxisY
                Dim values = Series.SelectMany(Function(s) s.Points).Select(Function(p) p.YValues(0)).DefaultIfEmpty(0)
                Dim min = If(Double.IsNaN(y.Minimum), Math.Min(0, values.Min()), y.Minimum)
                Dim max = If(Double.IsNaN(y.Maximum) OrElse y.Maximum <= min, Math.Max(values.Max(), min + 1), y.Maximum)
                Dim plot As New RectangleF(70, top + 25, Width - 90, Height - top - 95)
                Dim yAt = Function(v As Double) CSng(plot.Bottom - (v - min) / (max - min) * plot.Height)
                g.DrawString(y.Title, y.TitleFont, Brushes.Black, 5, top)
                g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
                g.DrawLine(Pens.Black, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
                ' An Interval giving more than 40 ticks is replaced by a fifth of the range,
                ' whereas the library keeps the Interval as set.
                Dim stepY = If(y.Interval > 0 AndAlso (max - min) / y.Interval <= 40, y.Interval, (max - min) / 5)
                For v = min To max + stepY / 1000 Step stepY
                    If y.MajorGrid.Enabled Then g.DrawLine(Pens.LightGray, plot.Left, yAt(v), plot.Right, yAt(v))
                    g.DrawString(v.ToString("0.##"), Font, Brushes.Black, plot.Left - 45, yAt(v) - Font.Height / 2)
                Next
                Dim count = Series.Max(Function(s) s.Points.Count)
                If count = 0 Then Return
                Dim slot = plot.Width / count
                For i = 0 To count - 1
                    Dim state = g.Save()
                    g.TranslateTransform(plot.Left + (i + 0.5F) * slot, plot.Bottom + 5)
                    g.RotateTransform(x.LabelStyle.Angle)
                    Dim label = Series(0).Points.ElementAtOrDefault(i)?.AxisLabel
                    g.DrawString(label, Font, Brushes.Black, -g.MeasureString(label, Font).Width, 0)
                    g.Restore(state)
                Next
                For Each s In Series
                    ' Every series is drawn in SteelBlue and columns of several series overlap at
                    ' the same X, unlike the library's per-series palette colors and side-by-side
                    ' columns.
                    Dim spots = s.Points.Select(Function(p, i) New PointF(plot.Left + (i + 0.5F) * slot, yAt(p.YValues(0)))).ToArray()
                    If s.ChartType = SeriesChartType.Line Then
                        If spots.Length > 1 Then g.DrawLines(New Pen(Color.SteelBlue, 2), spots)
                    Else
                        For Each p In spots
                            g.FillRectangle(Brushes.SteelBlue, p.X - slot / 4, p.Y, slot / 2, plot.Bottom - p.Y)
                        Next
                    End If
                    If s.IsValueShownAsLabel Then
                        For i = 0 To spots.Length - 1
                            g.DrawString(s.Points(i).YValues(0).ToString("0.##"), Font, New SolidBrush(s.LabelForeColor), spots(i).X, spots(i).Y - Font.Height - 2, center)
                        Next
                    End If
                Next
            End Using
        End Sub
    End Class

End Namespace
