' Charts one statistic, month by month, for a single year of discharge records read through
' DBOperate. On load the year combo is filled from the distinct discharge years and a default year
' is chosen. UpdateChart then rebuilds the whole chart through LoadChartData, GetValueForMonth and
' SetChartTitlesAndAxes. The metric combo, the year combo and both radio buttons all route through
' UpdateChart, so any change redraws the chart from scratch. The copy button renders the current
' chart as a PNG and puts it on the clipboard.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.IO

Namespace Sunny.UI.Demo.Forms
Public Class 趋势图
    Private chart1 As Chart
    ''' <summary>
    ''' Written from the year combo when the form closes and tried first as the default year on
    ''' load; until then it keeps the Integer default of zero.
    ''' </summary>
    Private selectedYear As Integer

    Public Sub New()
        ' 这个调用是设计器所必需的。
        InitializeComponent()

        ' Order matters: InitializeControls creates chart1, and InitializeChartArea then adds its
        ' area, so swapping the calls would use chart1 before it exists.
        InitializeControls()
        InitializeChartArea()
    End Sub

    Private Sub InitializeControls()
        ' 初始化下拉菜单选项
        lxCB.Items.AddRange(New String() {"出科人数", "APACHE II评分", "预计死亡率"})
        ' The first metric is selected before the handler is attached, so this selection does not
        ' redraw the chart during construction.
        lxCB.SelectedIndex = 0
        AddHandler lxCB.SelectedIndexChanged, AddressOf lxCB_SelectedIndexChanged
        Me.Controls.Add(lxCB)


        ' 添加年份下拉菜单事件处理
        AddHandler yearCB.SelectedIndexChanged, AddressOf yearCB_SelectedIndexChanged
        Me.Controls.Add(yearCB)

        ' 初始化单选按钮文本
        UiRadioButton1.Text = "折线图"
        UiRadioButton2.Text = "柱状图"

        ' 添加事件处理
        UiRadioButton1.Checked = True
        ' Checked is set before these handlers are added, so the default chart type raises no
        ' update.
        AddHandler UiRadioButton1.ValueChanged, AddressOf RadioButton_CheckedChanged
        AddHandler UiRadioButton2.ValueChanged, AddressOf RadioButton_CheckedChanged
        Me.Controls.Add(UiRadioButton1)
        Me.Controls.Add(UiRadioButton2)

        ' 初始化chart1控件
        chart1 = New Chart()
        chart1.Size = New Size(900, 500) ' 设置图表大小
        chart1.Location = New Point(10, 100) ' 设置图表位置
        Me.Controls.Add(chart1)

        AddHandler copyButton.Click, AddressOf CopyButton_Click
        Me.Controls.Add(copyButton)
    End Sub

    Private Sub InitializeChartArea()
        ' 添加图表区域
        Dim chartArea1 As New ChartArea()
        chart1.ChartAreas.Add(chartArea1)

        ' 设置图表区域的外观
        chartArea1.AxisX.MajorGrid.Enabled = False
        chartArea1.AxisY.MajorGrid.Enabled = False
    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 在窗体加载时填充年份下拉菜单
        LoadYearData()

        ' The query found no years or failed, so there is nothing to chart and the form closes
        ' instead of showing an empty chart.
        If yearCB.Items.Count = 0 Then
            ShowWarningTip("无数据！", 1000, True)
            Me.Close()
            Return
        End If

        ' 确保在窗体加载时，图表和控件正确配置
        If yearCB.SelectedItem Is Nothing Then
            If yearCB.Items.Contains(selectedYear.ToString()) Then
                yearCB.SelectedItem = selectedYear.ToString()
            ElseIf yearCB.Items.Contains(DateTime.Now.Year.ToString()) Then
                yearCB.SelectedItem = DateTime.Now.Year.ToString() ' 设置默认选择的年份
            Else
                ' The years are sorted newest first, so index 0 is the most recent year in the
                ' data.
                yearCB.SelectedIndex = 0 ' 选择第一个年份作为默认年份
            End If
        End If
        ' 更新图表
        UpdateChart()
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' 在窗体关闭时保存选择的年份
        If yearCB.SelectedItem IsNot Nothing Then
            ' The items are year strings, so CInt turns the chosen item back into the number that
            ' the next load compares against.
            selectedYear = CInt(yearCB.SelectedItem)
        End If
    End Sub


    Private Sub LoadYearData()
        Try
            ' Descending order puts the latest year first, which the fallback on load relies on.
            Dim sql As String = "SELECT DISTINCT Year(CDate([出科日期])) AS [Year] FROM [基本信息] ORDER BY Year(CDate([出科日期])) DESC"
            Dim dt As DataTable = DBOperate(sql)

            ' 清空下拉菜单的所有项
            yearCB.Items.Clear()

            ' 检查是否有数据
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                Return
            End If

            ' 将年份数据添加到下拉菜单
            For Each row As DataRow In dt.Rows
                yearCB.Items.Add(row("Year").ToString())
            Next

        Catch ex As Exception
            MessageBox.Show($"初始化过程中发生错误: {ex.Message}{Environment.NewLine}{ex.StackTrace}", "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LoadChartData(year As Integer)
        Try
            ' Returns at most one row per month that has records in the given year. Score and
            ' MortalityRate are averages rounded to two decimals, and Count is the number of
            ' records in that month.
            Dim sql As String = $"SELECT Year(CDate([出科日期])) AS [Year], Month(CDate([出科日期])) AS [Month], " &
                            $"COUNT(*) AS [Count], ROUND(AVG([APACHEII评分]), 2) AS [Score], ROUND(AVG([R]), 2) AS [MortalityRate] " &
                            $"FROM [基本信息] WHERE Year(CDate([出科日期])) = {year} GROUP BY Year(CDate([出科日期])), Month(CDate([出科日期]))"
            Dim dt As DataTable = DBOperate(sql)

            ' 清空图表数据
            chart1.Series.Clear()

            ' The series type follows the first radio button: line when it is checked, otherwise
            ' column.
            Dim chartSeries As New Series() With {
            .Name = "Series1",
            .ChartType = If(UiRadioButton1.Checked, SeriesChartType.Line, SeriesChartType.Column),
            .IsValueShownAsLabel = True,
            .LabelForeColor = Color.Black
        }

            ' 获取所有值的最大值
            Dim maxValue As Double = Double.MinValue

            ' 添加点到序列
            For month As Integer = 1 To 12
                Dim monthLabel As String = $"{month}月"
                ' Months with no row in dt come back as 0, so the series always has twelve points
                ' labelled 1月 to 12月.
                Dim value As Double = GetValueForMonth(dt, month, lxCB.SelectedItem.ToString())

                ' 更新最大值
                maxValue = Math.Max(maxValue, value)

                chartSeries.Points.AddXY(monthLabel, value)
            Next

            ' 添加序列到图表
            chart1.Series.Add(chartSeries)

            ' 更新图表标题和坐标轴标题
            SetChartTitlesAndAxes(year, maxValue)

        Catch ex As Exception
            MessageBox.Show($"加载数据时发生错误: {ex.Message}{Environment.NewLine}{ex.StackTrace}", "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Scans the rows for the month and returns the column that matches the metric text. A null
    ''' average becomes 0. A missing month, or a metric text outside the three cases, also gives 0.
    ''' </summary>
    Private Function GetValueForMonth(table As DataTable, month As Integer, selectedOption As String) As Double
        For Each row As DataRow In table.Rows
            If CInt(row("Month")) = month Then
                Select Case selectedOption
                    Case "出科人数"
                        Return CInt(row("Count"))
                    Case "APACHE II评分"
                        Return If(IsDBNull(row("Score")), 0, Math.Round(CDbl(row("Score")), 2))
                    Case "预计死亡率"
                        Return If(IsDBNull(row("MortalityRate")), 0, Math.Round(CDbl(row("MortalityRate")), 2))
                End Select
            End If
        Next
        Return 0
    End Function

    Private Sub SetChartTitlesAndAxes(year As Integer, maxValue As Double)
        ' 设置图表标题 YYY年XXX（动态设置）
        chart1.Titles.Clear()
        If chart1.ChartAreas.Count > 0 Then
            Dim selectedOption As String = lxCB.SelectedItem.ToString()
            Dim customTitle As New Title($"{year} - {selectedOption}", Docking.Top, New Font("Microsoft Sans Serif", 14, FontStyle.Bold), Color.Black)
            chart1.Titles.Add(customTitle)

            ' 设置Y轴标题 XXX（动态设置）
            chart1.ChartAreas(0).AxisY.Title = selectedOption
            chart1.ChartAreas(0).AxisY.TitleFont = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)

            ' 设置Y轴最小值和最大值
            chart1.ChartAreas(0).AxisY.Minimum = 0
            ' Adds 10% headroom and rounds up to a multiple of 5. For example, a max of 37 gives
            ' 40.7, then 8.14 fifths, then 9, so the axis ends at 45. A max of 0.35 gives an axis
            ' maximum of 5.
            chart1.ChartAreas(0).AxisY.Maximum = Math.Ceiling(maxValue * 1.1 / 5) * 5 ' 最大值的1.1倍并向上取整到5的倍数

            ' 设置Y轴间隔为5
            chart1.ChartAreas(0).AxisY.Interval = 5

            ' 设置X轴间隔为1
            chart1.ChartAreas(0).AxisX.Interval = 1
            ' Forces a label on every month instead of letting the chart skip some when space is
            ' tight.
            chart1.ChartAreas(0).AxisX.LabelStyle.Interval = 1

            ' 设置X轴标签倾斜
            chart1.ChartAreas(0).AxisX.LabelStyle.Angle = -45
            chart1.ChartAreas(0).AxisX.IsLabelAutoFit = True
        End If
    End Sub

    ' 处理第二个下拉菜单值更改的事件
    Private Sub lxCB_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' 更新图表
        UpdateChart()
    End Sub

    ' 处理年份下拉菜单值更改的事件
    Private Sub yearCB_SelectedIndexChanged(sender As Object, e As EventArgs)
        ' 更新图表
        UpdateChart()
    End Sub
    ' 处理单选按钮选中状态改变的事件
    Private Sub RadioButton_CheckedChanged(sender As Object, value As Boolean)
        ' 根据选中的单选按钮更新图表类型
        UpdateChart()
    End Sub

    Private Sub UpdateChart()
        Try
            ' 确保下拉菜单中有有效的选择
            If lxCB Is Nothing Or lxCB.SelectedItem Is Nothing Or yearCB Is Nothing Or yearCB.SelectedItem Is Nothing Then
                ShowWarningTip("请选择数据类型和年份", 1000, True)
                Return
            End If

            ' 加载指定年份和第二个下拉菜单选项的数据
            LoadChartData(CInt(yearCB.SelectedItem))
        Catch ex As Exception
            MessageBox.Show($"更新图表时发生错误: {ex.Message}{Environment.NewLine}{ex.StackTrace}", "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CopyButton_Click(sender As Object, e As EventArgs)
        Try
            ' 将图表渲染到内存流
            Using ms As New MemoryStream()
                ' Rendering into a memory stream captures the chart as currently drawn, titles
                ' included, without writing a file.
                chart1.SaveImage(ms, ChartImageFormat.Png)

                ' 从流中创建Image
                Dim chartImage As Image = Image.FromStream(ms)

                ' 将图片复制到剪贴板
                Clipboard.SetImage(chartImage)

                ShowSuccessTip("图表已复制到剪贴板。", 1000, True)
            End Using
        Catch ex As Exception
            MessageBox.Show($"复制图表时发生错误: {ex.Message}{Environment.NewLine}{ex.StackTrace}", "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
End Namespace
