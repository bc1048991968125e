' A query page loads four grids (jbxxDGV, GrwswDGV, BundleDGV, VTEDGV) from database tables
' according to the filter controls, then derives counts and bed figures from them. Filter events
' go through UpdateDataSource, which chooses Where1 to Where4 when YlzCB is checked and
' JbxxCX/FilterData otherwise. CxButton_Click chooses the year/month builders JBXXKJCX/KJCX when
' KjcxCB is checked. Both paths end by putting the visible row count of jbxxDGV into RsTB and
' calling 统计. KjcxCB and RkrqCB exclude each other, and CxButton_Click must load cwsTB before
' UpdateCwcrsTB reads it.
Namespace Sunny.UI.Demo
Partial Public Class 查询
    Inherits UIPage

    ''' <summary>
    ''' When qz is 0, all three boxes show 0 and qzLabel is never read, so nothing divides by zero.
    ''' Otherwise qzb shows qz as a percentage of qzLabel's number and qzc shows r per qz. Example:
    ''' qz 5, label "20", r 12 gives 5, "25.0" and "2.4". A non-numeric label makes CDbl throw.
    ''' </summary>
    Private Sub UpdateQZpf(ByVal qz As Integer, ByVal r As Decimal, ByVal qza As UITextBox, ByVal qzb As UITextBox, ByVal qzc As UITextBox, ByVal qzLabel As UITextBox)
        If qz = 0 Then
            qza.Text = 0
            qzb.Text = 0
            qzc.Text = 0
        Else
            qza.Text = qz
            ' The "0.0#" format keeps one or two decimals: 3 of 8 gives 37.5 and shows "37.5",
            ' while 1 of 3 gives 33.333… and shows "33.33".
            qzb.Text = Format((qz / CDbl(qzLabel.Text)) * 100, "0.0#").ToString
            ' Decimal.Divide keeps the division in Decimal: r 10 and qz 4 give 2.5, shown as
            ' "2.5".
            qzc.Text = Format(Decimal.Divide(r, qz), "0.0#").ToString
        End If
    End Sub
    ''' <summary>
    ''' Does the same as UpdateQZpf without the per-qz value. Note the parameter order: the label
    ''' box comes before qzb here, unlike UpdateQZpf.
    ''' </summary>
    Private Sub UpdateQZ(ByVal qz As Integer, ByVal qza As UITextBox, ByVal qzLabel As UITextBox, ByVal qzb As UITextBox)
        If qz = 0 Then
            qza.Text = 0
            qzb.Text = 0

        Else
            qza.Text = qz
            qzb.Text = Format((qz / CDbl(qzLabel.Text)) * 100, "0.0#").ToString
        End If
    End Sub
    ''' <summary>
    ''' Each department row in ryksDGV gets the number of jbxxDGV rows whose 入科科室 matches it. a
    ''' totals these counts, and c keeps the count of the "急诊科" row. Example: counts 10, 4 ("急诊科")
    ''' and 6 give RcyJzTB 4 and RcyPtTB 20 − 4 = 16. If "急诊科" appears twice, the later row's count
    ''' wins. Every compared cell must hold a value, because .ToString is called on it.
    ''' </summary>
    Private Sub Sum2()
        Dim a As Integer = 0
        Dim c As Integer = 0
        Dim d As Integer = 0
        For i = 0 To ryksDGV.Rows.Count - 1
            Dim num As Integer = 0
            Dim kb As String = ryksDGV.Rows(i).Cells("入科科室").Value.ToString
            ' Aggregate scans all of jbxxDGV's rows, hidden ones included, once per department
            ' row.
            num = Aggregate data In jbxxDGV.Rows.Cast(Of DataGridViewRow)() Where data.Cells("入科科室").Value.ToString = kb
                Into Count()
            ryksDGV.Rows(i).Cells("次数").Value = num
            a = a + num
            If kb = "急诊科" Then c = num
        Next
        RcyJzTB.Text = c
        ' 出科科室 counts are written per row but not totalled.
        For i = 0 To cyksDGV.Rows.Count - 1
            Dim num As Integer = 0
            Dim kb As String = cyksDGV.Rows(i).Cells("出科科室").Value.ToString
            num = Aggregate data In jbxxDGV.Rows.Cast(Of DataGridViewRow)() Where data.Cells("出科科室").Value.ToString = kb
                Into Count()
            cyksDGV.Rows(i).Cells("次数").Value = num
        Next
        ' Counts patients per institution by matching 就诊医院 against 机构名称; the sum goes to RcyYwTB.
        For i = 0 To YwyljgDGV.Rows.Count - 1
            Dim num As Integer = 0
            Dim hz As String = YwyljgDGV.Rows(i).Cells("机构名称").Value.ToString
            num = Aggregate data In jbxxDGV.Rows.Cast(Of DataGridViewRow)() Where data.Cells("就诊医院").Value.ToString = hz
                Into Count()
            YwyljgDGV.Rows(i).Cells("次数").Value = num
            d = d + num
        Next
        RcyYwTB.Text = d
        RcyPtTB.Text = a - c
    End Sub
    Private Sub PgsjCB_ValueChanged(ByVal sender As Object, ByVal value As Boolean) Handles PgsjCB.ValueChanged
        统计()
    End Sub

    ''' <summary>
    ''' Any of the four combo boxes reruns 统计 through this one handler.
    ''' </summary>
    Private Sub PgsjCBB_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles pgsjCBB.SelectedIndexChanged,
                                                                                                 xgsjCBB.SelectedIndexChanged,
                                                                                                 zlcsCBB.SelectedIndexChanged,
                                                                                                 fzjcCBB.SelectedIndexChanged
        统计()
    End Sub


    ''' <summary>
    ''' YlzCB adds a substring LIKE on 医疗组, and RkrqCB adds an inclusive BETWEEN on a date column.
    ''' RB1 picks 入科日期 or 出科日期 as both the filtered column and the sort key. With neither box
    ''' checked, Sql stays empty and that empty string goes to DBOperate. Doubling single quotes
    ''' keeps group text inside its literal.
    ''' </summary>
    Function Where1() As DataTable
        Dim Sql As String = ""
        If YlzCB.Checked = True And RkrqCB.Checked = False Then Sql = "select * from 基本信息 where 医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%' order by 入科日期 desc"
        If RkrqCB.Checked = True And YlzCB.Checked = False Then
            If RB1.Checked = True Then
                Sql = "select * from 基本信息  Where 入科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' order by 入科日期 desc"
            Else
                Sql = "select * from 基本信息  Where 出科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' order by 出科日期 desc"
            End If
        End If
        If YlzCB.Checked = True And RkrqCB.Checked = True Then
            If RB1.Checked = True Then
                Sql = "Select * from 基本信息 Where 入科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' And 医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%' order by 入科日期 desc"
            Else
                Sql = "Select * from 基本信息 Where 出科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' And 医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%' order by 出科日期 desc"
            End If
        End If
        Dim dt As DataTable = DBOperate(Sql)
        Return dt
    End Function
    ''' <summary>
    ''' Uses the same filter matrix as Where1, but returns 感染 rows joined on 唯一值 to 基本信息, so the
    ''' filters test t2's columns. There is no ORDER BY.
    ''' </summary>
    Function Where2() As DataTable
        Dim Sql As String = ""
        If YlzCB.Checked = True And RkrqCB.Checked = False Then Sql = "select t1.* from 感染 as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and  t2.医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%' "
        If RkrqCB.Checked = True And YlzCB.Checked = False Then
            If RB1.Checked = True Then
                Sql = "select t1.* from 感染 as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and t2.入科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' "
            Else
                Sql = "select t1.* from 感染 as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and t2.出科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' "
            End If
        End If
        If YlzCB.Checked = True And RkrqCB.Checked = True Then
            If RB1.Checked = True Then
                Sql = "select t1.* from 感染 as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and t2.入科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' And t2.医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%'"
            Else
                Sql = "select t1.* from 感染 as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and t2.出科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' And t2.医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%'"
            End If
        End If
        Dim dt As DataTable = DBOperate(Sql)
        Return dt
    End Function

    ''' <summary>
    ''' Where2's filters applied to Bundle rows.
    ''' </summary>
    Function Where3() As DataTable
        Dim Sql As String = ""
        If YlzCB.Checked = True And RkrqCB.Checked = False Then Sql = "select t1.* from Bundle as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and  t2.医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%' "
        If RkrqCB.Checked = True And YlzCB.Checked = False Then
            If RB1.Checked = True Then
                Sql = "select t1.* from Bundle as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and t2.入科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' "
            Else
                Sql = "select t1.* from Bundle as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and t2.出科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' "
            End If
        End If
        If YlzCB.Checked = True And RkrqCB.Checked = True Then
            If RB1.Checked = True Then
                Sql = "select t1.* from Bundle as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and t2.入科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' And t2.医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%'"
            Else
                Sql = "select t1.* from Bundle as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and t2.出科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' And t2.医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%'"
            End If
        End If
        Dim dt As DataTable = DBOperate(Sql)
        Return dt
    End Function

    ''' <summary>
    ''' Where2's filters applied to VTE数据 rows.
    ''' </summary>
    Function Where4() As DataTable
        Dim Sql As String = ""
        If YlzCB.Checked = True And RkrqCB.Checked = False Then Sql = "select t1.* from VTE数据 as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and  t2.医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%' "
        If RkrqCB.Checked = True And YlzCB.Checked = False Then
            If RB1.Checked = True Then
                Sql = "select t1.* from VTE数据 as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and t2.入科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' "
            Else
                Sql = "select t1.* from VTE数据 as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and t2.出科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' "
            End If
        End If
        If YlzCB.Checked = True And RkrqCB.Checked = True Then
            If RB1.Checked = True Then
                Sql = "select t1.* from VTE数据 as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and t2.入科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' And t2.医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%'"
            Else
                Sql = "select t1.* from VTE数据 as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and t2.出科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' And t2.医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%'"
            End If
        End If
        Dim dt As DataTable = DBOperate(Sql)
        Return dt
    End Function

    Private Sub YlzCB_CheckedChanged(ByVal sender As Object, ByVal e As Boolean) Handles YlzCB.ValueChanged
        UpdateDataSource()
    End Sub

    Private Sub YlzCBB_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles YlzCBB.SelectedIndexChanged
        UpdateDataSource()
    End Sub


    ''' <summary>
    ''' Both date pickers share this handler. The end-before-start check in Rqxj runs only from
    ''' RkrqCB's handler.
    ''' </summary>
    Private Sub KsrqDTP_ValueChanged(ByVal sender As Object, ByVal value As Date) Handles JsrqDTP.ValueChanged, KsrqDTP.ValueChanged
        UpdateDataSource()
    End Sub
    ''' <summary>
    ''' YlzCB alone decides the path; Where1 to Where4 still check RkrqCB themselves. KjcxCB is not
    ''' consulted here, unlike in CxButton_Click.
    ''' </summary>
    Private Sub UpdateDataSource()
        If YlzCB.Checked = True Then
            jbxxDGV.DataSource = Where1()
            GrwswDGV.DataSource = Where2()
            BundleDGV.DataSource = Where3()
            VTEDGV.DataSource = Where4()
        Else
            jbxxDGV.DataSource = JbxxCX()
            GrwswDGV.DataSource = FilterData("感染", "入科日期", "入科日期")
            BundleDGV.DataSource = FilterData("Bundle", "入科日期", "入科日期")
            VTEDGV.DataSource = FilterData("VTE数据", "入科日期", "入科日期")
        End If
        ' Only visible rows are counted, so rows hidden in jbxxDGV do not add to RsTB.
        RsTB.Text = jbxxDGV.Rows.GetRowCount(DataGridViewElementStates.Visible)
        统计()
    End Sub
    ''' <summary>
    ''' Validates the range first, then keeps the date filter and the month query mutually
    ''' exclusive: checking RkrqCB unchecks and disables KjcxCB.
    ''' </summary>
    Private Sub RkrqCB_CheckedChanged(ByVal sender As Object, ByVal e As Boolean) Handles RkrqCB.ValueChanged

        Rqxj()
        If RkrqCB.Checked = True Then
            KjcxCB.Enabled = False
            KjcxCB.Checked = False
        Else
            KjcxCB.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' TimeSpan.Days truncates toward zero, so the warning fires only when the end is at least a
    ''' full day before the start. Example: start at 10:00 and end at 20:00 the day before is −14
    ''' hours, Days is 0, and no warning is shown.
    ''' </summary>
    Private Sub Rqxj()
        Dim ksrq As Date = KsrqDTP.Value
        Dim jsrq As Date = JsrqDTP.Value
        Dim ts As TimeSpan = jsrq.Subtract(ksrq)
        If ts.Days < 0 Then
            ShowWarningDialog("结束日期不能小于开始日期", True)
            JsrqDTP.Value = KsrqDTP.Value
        End If
    End Sub
    ''' <summary>
    ''' gr1L shows the checkbox's own caption while checked and "感染患者" otherwise, then the
    ''' statistics rerun.
    ''' </summary>
    Private Sub GrxxkCB_CheckedChanged(ByVal sender As Object, ByVal e As Boolean) Handles GrxxkCB.ValueChanged
        If GrxxkCB.Checked = True Then
            gr1L.Text = GrxxkCB.Text
        Else
            gr1L.Text = "感染患者"
        End If
        统计()
    End Sub

    Private Sub KjymdCB_CheckedChanged(ByVal sender As Object, ByVal e As Boolean) Handles KjymdCB.ValueChanged
        统计()
        ' Pj runs after 统计.
        Pj()
    End Sub

    ''' <summary>
    ''' "in" selects 入科日期 and any other value selects 出科日期; the same column fills both {1} and {3}.
    ''' Year and Month text are quote-doubled and compared as quoted literals. tableName goes into
    ''' the SQL as given, so callers pass fixed table names.
    ''' </summary>
    Public Function JBXXKJCX(ByVal tableName As String, ByVal dateField As String, ByVal inOrOut As String) As DataTable
        ' inOrOut: "in" 表示入科日期，"out" 表示出科日期
        Dim Sql As String = String.Format("select * from {0} where year({1}) = '{2}' and Month({3}) = '{4}'",
                                          tableName, If(inOrOut = "in", "入科日期", "出科日期"), Year.Text.Replace("'", "''"), If(inOrOut = "in", "入科日期", "出科日期"), Month.Text.Replace("'", "''"))
        Dim dt As DataTable = DBOperate(Sql)
        Return dt
    End Function

    ''' <summary>
    ''' Joins on 唯一值 so the year and month test applies to the matching 基本信息 row, not to the child
    ''' table.
    ''' </summary>
    Public Function KJCX(ByVal tableName As String, ByVal dateField As String, ByVal inOrOut As String) As DataTable
        ' inOrOut: "in" 表示入科日期，"out" 表示出科日期
        Dim Sql As String = String.Format("select t1.* from {0} as t1, 基本信息 as t2 where t1.唯一值 = t2.唯一值 and year(t2.{1}) = '{2}' and Month(t2.{3}) = '{4}'",
                                          tableName, If(inOrOut = "in", "入科日期", "出科日期"), Year.Text.Replace("'", "''"), If(inOrOut = "in", "入科日期", "出科日期"), Month.Text.Replace("'", "''"))
        Dim dt As DataTable = DBOperate(Sql)
        Return dt
    End Function

    ''' <summary>
    ''' Checking disables RkrqCB and enables CxButton; both branches rerun the query through
    ''' PerformClick. Unchecking does not disable CxButton again.
    ''' </summary>
    Private Sub KjcxCB_CheckedChanged(ByVal sender As Object, ByVal e As Boolean) Handles KjcxCB.ValueChanged
        If KjcxCB.Checked = True Then
            RkrqCB.Enabled = False
            CxButton.Enabled = True
            CxButton.PerformClick()
        Else
            RkrqCB.Enabled = True
            CxButton.PerformClick()
        End If
    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles XmTB.KeyDown
        ' Enter in XmTB runs the same query as the button.
        If e.KeyCode = Keys.Enter Then CxButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Year, Month and the bed-days box take digits only; Backspace still deletes.
    ''' </summary>
    Private Sub Year_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Year.KeyPress, Month.KeyPress, cwcrsTB.KeyPress
        ' Or evaluates both sides. Example: '5' leaves Handled False, while 'a' sets it True so
        ' the keystroke is dropped.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8))
    End Sub

    ''' <summary>
    ''' Stores the index of the first entry in SelectedRows and leaves RowIndex unchanged when no
    ''' whole row is selected.
    ''' </summary>
    Private Sub JbxxDGV_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles jbxxDGV.CellClick
        For Each r As DataGridViewRow In jbxxDGV.SelectedRows
            RowIndex = r.Index
            Exit For
        Next
    End Sub

    Private Sub JbxxDGV_RowPrePaint(ByVal sender As Object, ByVal e As DataGridViewRowPrePaintEventArgs) Handles jbxxDGV.RowPrePaint
        ' Guards against header or out-of-range indexes before indexing Rows.
        If e.RowIndex < 0 OrElse e.RowIndex >= jbxxDGV.Rows.Count Then Exit Sub

        Dim row = jbxxDGV.Rows(e.RowIndex)
        Dim valueono = row.Cells("出科科室").Value
        ' Convert.ToString turns Nothing and DBNull into "", so null, DBNull and blank 出科科室 values
        ' all highlight the row.
        If String.IsNullOrWhiteSpace(Convert.ToString(valueono)) Then
            row.DefaultCellStyle.BackColor = Color.LightPink
            row.DefaultCellStyle.SelectionBackColor = Color.Red
        End If

    End Sub

    Private Sub qtCBB_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles qtCBB.SelectedIndexChanged
        统计()
    End Sub

    ''' <summary>
    ''' Bed-days are days × cwsTB; the usage rate is zcrsTB ÷ bed-days × 100. Example: 30 days and
    ''' 50 beds give 1500, and zcrsTB 1200 gives "80.00". cwsTB must be filled first, as
    ''' CxButton_Click does.
    ''' </summary>
    Private Sub UpdateCwcrsTB()
        Dim days As Integer

        ' Blank or non-numeric Year or Month text clears the bed-day boxes, and DaysInMonth throws
        ' for a month outside 1 to 12. Example: 2024 and 2 give 29 days.
        If KjcxCB.Checked Then
            ' 按月统计，计算本月天数
            Dim currentYear As Integer
            Dim currentMonth As Integer
            If Not Integer.TryParse(Year.Text, currentYear) OrElse Not Integer.TryParse(Month.Text, currentMonth) Then
                cwcrsTB.Text = ""
                cwsylTB.Text = ""
                Return
            End If
            Dim firstDayOfMonth As DateTime = New DateTime(currentYear, currentMonth, 1)
            days = Date.DaysInMonth(currentYear, currentMonth)
        Else
            ' 按日期统计，计算时间差
            If RkrqCB.Checked Then
                ' Example: a range from the 1st to the 31st gives Days 30, so days is 31.
                days = (JsrqDTP.Value - KsrqDTP.Value).Days + 1 ' 包含结束日期
            Else
                ' days stays 0 on this path, so a numeric cwsTB later writes "0" to cwcrsTB and
                ' clears cwsylTB.
                cwcrsTB.Text = ""
            End If
        End If

        ' 计算床位出入数
        If String.IsNullOrWhiteSpace(cwsTB.Text) Then
            ' Returning here leaves both result boxes as they were, except where cleared above.
            Return ' 如果床位数为空，则不做计算
        End If

        Dim cwsValue As Double
        If Double.TryParse(cwsTB.Text, cwsValue) Then
            cwcrsTB.Text = (days * cwsValue).ToString()

            ' 计算病床使用率，确保转出病人数和床位出入数不为0
            Dim ztrsValue As Double
            Dim cwcrsValue As Double
            ' cwcrsTB is re-parsed from the text just written. AndAlso stops at the first failed
            ' test, so the division runs only when both values parsed and are above zero.
            If Double.TryParse(zcrsTB.Text, ztrsValue) AndAlso ztrsValue > 0 AndAlso
           Double.TryParse(cwcrsTB.Text, cwcrsValue) AndAlso cwcrsValue > 0 Then
                cwsylTB.Text = (ztrsValue / cwcrsValue * 100).ToString("F2")
            Else
                cwsylTB.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Month mode picks "in" or "out" from RadioB1, not RB1 as the Where functions do. The data is
    ''' reloaded before the bed count is fetched and before UpdateCwcrsTB runs, so that call sees
    ''' the fresh cwsTB and zcrsTB as 统计 leaves it.
    ''' </summary>
    Private Sub CxButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CxButton.Click
        If KjcxCB.Checked = True Then
            '选择按月查询
            jbxxDGV.DataSource = JBXXKJCX("基本信息", "入科日期", If(RadioB1.Checked, "in", "out"))
            GrwswDGV.DataSource = KJCX("感染", "入科日期", If(RadioB1.Checked, "in", "out"))
            BundleDGV.DataSource = KJCX("Bundle", "入科日期", If(RadioB1.Checked, "in", "out"))
            VTEDGV.DataSource = KJCX("VTE数据", "入科日期", If(RadioB1.Checked, "in", "out"))
        Else
            jbxxDGV.DataSource = JbxxCX()
            GrwswDGV.DataSource = FilterData("感染", "入科日期", "入科日期")
            BundleDGV.DataSource = FilterData("Bundle", "入科日期", "入科日期")
            VTEDGV.DataSource = FilterData("VTE数据", "入科日期", "入科日期")
        End If
        ' 从数据库获取床位数
        Dim query As String = "SELECT TOP 1 值 FROM 结构数据 WHERE 项目 = '床位数' ORDER BY 结束日期 DESC"
        ' TOP 1 with ORDER BY 结束日期 DESC takes the 床位数 row with the latest 结束日期.
        Dim dt As DataTable = DBOperate(query)
        ' A missing table or no row blanks cwsTB, so UpdateCwcrsTB returns early.
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            cwsTB.Text = dt.Rows(0)("值").ToString() ' 将床位数显示到 cwsTB 中
        Else
            cwsTB.Text = ""
        End If
        RsTB.Text = jbxxDGV.Rows.GetRowCount(DataGridViewElementStates.Visible)
        统计()

        ' 更新床位出入数
        UpdateCwcrsTB()
    End Sub


End Class
End Namespace
