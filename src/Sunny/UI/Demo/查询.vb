' Runs queries over patient base-information records and shows the results in grids, with summary
' statistics computed from them. On load it fills the patient grid, the department and
' outside-institution lists, and the infection, Bundle and VTE grids. It also loads the lookup
' combo boxes, shows the latest bed count, loads an embedded spreadsheet into the ReoGrid control,
' and prompts for a backup when the backup file is missing or over 30 days old. JbxxCX and
' FilterData read the same filter controls, so the grids stay consistent with each other. Pj
' averages whatever rows jbxxDGV currently holds, so it must run after that grid is filled.
Imports unvell.ReoGrid
Imports unvell.ReoGrid.IO

Namespace Sunny.UI.Demo
Partial Public Class 查询
    Inherits UIPage

    Dim 录入 As New 录入(Me)
    Private 趋势图 As New Sunny.UI.Demo.Forms.趋势图()

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub FrmAddClass_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ShowWaitForm("系统正在处理中，请稍候...")
        SetWaitFormDescription(UILocalize.SystemProcessing)
        ' RsTB is still empty here, so Val returns 0 inside JbxxCX and column 2 is not frozen on
        ' the first load; RsTB gets its count only on the line after.
        jbxxDGV.DataSource = JbxxCX()
        Me.jbxxDGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        ryksDGV.DataSource = RyksCX()
        ' Each list query selects exactly two columns (name, then 次数), which is why only indexes 0
        ' and 1 are sized.
        ryksDGV.Columns(0).Width = 165
        ryksDGV.Columns(1).Width = 60
        cyksDGV.DataSource = CyksCX()
        cyksDGV.Columns(0).Width = 165
        cyksDGV.Columns(1).Width = 60
        YwyljgDGV.DataSource = YwyljgCX()
        YwyljgDGV.Columns(0).Width = 185
        YwyljgDGV.Columns(1).Width = 60
        RsTB.Text = CStr(jbxxDGV.Rows.GetRowCount(DataGridViewElementStates.Visible))

        KsrqDTP.Value = Now
        JsrqDTP.Value = Now
        Year.Text = Today.Year.ToString
        Month.Text = Today.Month.ToString()

        ' Both field arguments are 入科日期. Ordering applies only when RB1 is checked, and with RB2
        ' the range uses 出科日期 regardless of dateField.
        GrwswDGV.DataSource = FilterData("感染", "入科日期", "入科日期")
        BundleDGV.DataSource = FilterData("Bundle", "入科日期", "入科日期")
        VTEDGV.DataSource = FilterData("VTE数据", "入科日期", "入科日期")

        LoadComboBox(YlzCBB, "医疗组")
        LoadComboBox(pgsjCBB, "VTE评估时机")
        LoadComboBox(fzjcCBB, "VTE辅助检查")
        LoadComboBox(zlcsCBB, "VTE治疗措施")
        LoadComboBox(xgsjCBB, "VTE事件")
        LoadComboBox(qtCBB, "其他")

        ' Sorting by 结束日期 descending with TOP 1 picks the bed count from the most recent record.
        Dim sql As String = "SELECT TOP 1 值 FROM 结构数据 WHERE 项目 = '床位数' ORDER BY 结束日期 DESC"

        ' 执行查询并获取数据表
        Dim dt As DataTable = DBOperate(sql)

        ' 检查数据表是否包含数据
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            ' 使用数据表中的第一行的第一个列值填充文本框
            cwsTB.Text = dt.Rows(0)("值").ToString()
        Else
            ' 如果没有找到数据，则清空文本框
            cwsTB.Text = ""
        End If

        HideWaitForm()
        ' The embedded TJB resource is read from memory as an Excel 2007 workbook, so no file on
        ' disk is needed.
        Using wpsStream = New System.IO.MemoryStream(My.Resources.TJB)
            Grid.Load(wpsStream, FileFormat.Excel2007)
        End Using

        '防止遗漏备份
        Dim backupFilePath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\ICU质控软件数据备份\icu.mdb"
        Dim originalFilePath As String = Application.StartupPath & "\database\icu.mdb"
        Dim currentDate As Date = Now.Date

        ' 获取备份文件的最后更新时间
        Dim backupLastUpdateTime As Date = System.IO.File.GetLastWriteTime(backupFilePath)
        ' The difference is measured against today's midnight, and Duration makes it non-negative.
        ' GetLastWriteTime does not throw for a missing file, so the existence check below must
        ' come before this value is relied on.
        Dim timeDifference As TimeSpan = backupLastUpdateTime.Subtract(currentDate)

        ' A missing backup always ends the method here, whether or not the user agrees to back up,
        ' so the age check is skipped.
        If Not System.IO.File.Exists(backupFilePath) Then
            Dim output1 As Boolean = ShowAskDialog("数据库无备份，请及时备份")
            If output1 = True Then
                BfButton.PerformClick()
            Else
                Return
            End If
            Return
        End If
        ' Example: a backup written at 10:00 forty-five days ago gives 44 days 14 hours, which
        ' exceeds 30, and Floor reports 44 days.
        If timeDifference.Duration.TotalDays > 30 Then
            Dim output1 As Boolean = ShowAskDialog("距离上次备份已过去: " & CInt(Math.Floor(timeDifference.Duration.TotalDays)) & " 天,请及时备份")
            If output1 = True Then
                BfButton.PerformClick()
            Else
                Return
            End If
        End If

    End Sub

    ''' <summary>
    ''' Picks one of eight queries. RB1 chooses 入科日期 or 出科日期 for both the range and the sort, RkrqCB
    ''' adds an inclusive date range, and YlzCB adds a group match. The name LIKE is always present,
    ''' so an empty name becomes '%%'. Single quotes in user text are doubled before concatenation.
    ''' </summary>
    Public Function JbxxCX() As DataTable
        jbxxDGV.ReadOnly = True
        Dim cmdText As String = ""

        If RB1.Checked Then

            If RkrqCB.Checked = False And YlzCB.Checked = False Then cmdText = "Select * from 基本信息 where 姓名 Like '%" & XmTB.Text.Replace("'", "''") & "%' order by 入科日期 desc "
            If RkrqCB.Checked = True And YlzCB.Checked = False Then cmdText = "select * from 基本信息 where 入科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' And 姓名 like '%" & XmTB.Text.Replace("'", "''") & "%' order by 入科日期 desc"
            If RkrqCB.Checked = False And YlzCB.Checked = True Then cmdText = "select * from 基本信息 where 医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%' and 姓名 like '%" & XmTB.Text.Replace("'", "''") & "%' order by 入科日期 desc"
            If RkrqCB.Checked = True And YlzCB.Checked = True Then cmdText = "select * from 基本信息 where 入科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' And 医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%' and 姓名 like '%" & XmTB.Text.Replace("'", "''") & "%' order by 入科日期 desc"

        Else
            If RkrqCB.Checked = False And YlzCB.Checked = False Then cmdText = "Select * from 基本信息 where 姓名 Like '%" & XmTB.Text.Replace("'", "''") & "%' order by 出科日期 desc "
            If RkrqCB.Checked = True And YlzCB.Checked = False Then cmdText = "select * from 基本信息 where 出科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' And 姓名 like '%" & XmTB.Text.Replace("'", "''") & "%' order by 出科日期 desc"
            If RkrqCB.Checked = False And YlzCB.Checked = True Then cmdText = "select * from 基本信息 where 医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%' and 姓名 like '%" & XmTB.Text.Replace("'", "''") & "%' order by 出科日期 desc"
            If RkrqCB.Checked = True And YlzCB.Checked = True Then cmdText = "select * from 基本信息 where 出科日期 between  '" & KsrqDTP.Value.ToString("yyyy-MM-dd") & "' and '" & JsrqDTP.Value.ToString("yyyy-MM-dd") & "' And 医疗组 like '%" & YlzCBB.Text.Replace("'", "''") & "%' and 姓名 like '%" & XmTB.Text.Replace("'", "''") & "%' order by 出科日期 desc"
        End If
        Dim datatable As DataTable = DBOperate(cmdText)
        ' This reads the count left by the previous query, not the result just fetched.
        If Val(RsTB.Text) > 0 Then
            jbxxDGV.Columns(2).Frozen = True
        End If
        Return datatable
    End Function

    ''' <summary>
    ''' The table is joined to 基本信息 on 唯一值, and filters apply to the joined patient fields. "1=1"
    ''' lets every condition be appended with " and". Unlike JbxxCX, the name filter is added only
    ''' when XmTB is non-empty. The table and field names are inserted unescaped, so only fixed
    ''' names from callers belong there.
    ''' </summary>
    Function FilterData(tableName As String, dateField As String, orderByField As String) As DataTable
        Dim sqlQuery As String = String.Format("select t1.* from {0} as t1 inner join 基本信息 as t2 on t1.唯一值 = t2.唯一值 where 1=1", tableName)
        If RkrqCB.Checked Then
            If RB1.Checked Then
                sqlQuery += String.Format(" and t2.{0} between '{1:yyyy-MM-dd}' and '{2:yyyy-MM-dd}'", dateField, KsrqDTP.Value, JsrqDTP.Value)
            Else
                sqlQuery += String.Format(" and t2.{0} between '{1:yyyy-MM-dd}' and '{2:yyyy-MM-dd}'", "出科日期", KsrqDTP.Value, JsrqDTP.Value)
            End If
        End If
        If YlzCB.Checked Then sqlQuery += String.Format(" and t2.医疗组 like '%{0}%'", YlzCBB.Text.Replace("'", "''"))
        If XmTB.Text <> "" Then sqlQuery += String.Format(" and t2.姓名 like '%{0}%'", XmTB.Text.Replace("'", "''"))
        If RB1.Checked Then sqlQuery += String.Format(" order by t2.{0} desc", orderByField)

        Dim dataTable As DataTable = DBOperate(sqlQuery)
        Return dataTable
    End Function

    ''' <summary>
    ''' The table and its display column must share a name; for example, table 医疗组 needs a column
    ''' 医疗组.
    ''' </summary>
    Private Sub LoadComboBox(uicomboBox As UIComboBox, tableName As String)
        Dim sqlQuery As String = "SELECT * FROM " & tableName

        Dim dataTable As DataTable = DBOperate(sqlQuery)
        uicomboBox.DataSource = dataTable
        uicomboBox.DisplayMember = tableName
    End Sub

    ''' <summary>
    ''' Each list query makes its grid read-only and orders rows by the 拼音简码 column.
    ''' </summary>
    Public Function RyksCX() As DataTable
        ryksDGV.ReadOnly = True
        Dim cmdText As String = "select 入科科室,次数 from 入科科室列表 order by 拼音简码 ASC"
        Dim datatable As DataTable = DBOperate(cmdText)
        Return datatable
    End Function

    Public Function CyksCX() As DataTable
        cyksDGV.ReadOnly = True
        Dim cmdText As String = "select 出科科室,次数 from 出科科室列表 order by 拼音简码 ASC"
        Dim datatable As DataTable = DBOperate(cmdText)
        Return datatable
    End Function

    Public Function YwyljgCX() As DataTable
        YwyljgDGV.ReadOnly = True
        Dim cmdText As String = "select 机构名称,次数 from 院外医疗机构列表 order by 拼音简码 ASC"
        Dim datatable As DataTable = DBOperate(cmdText)
        Return datatable
    End Function

    ''' <summary>
    ''' Runs Pj, SUM and Sum2 in that order, all over the current grid contents.
    ''' </summary>
    Private Sub 统计()
        Pj()
        SUM()
        Sum2()
    End Sub

    ''' <summary>
    ''' Builds a custom pattern with a fixed number of decimals; for example, 3.456 with 1 place
    ''' uses "0.0" and gives "3.5".
    ''' </summary>
    Private Function FormatDecimal(value As Decimal, decimalPlaces As Integer) As String
        Return value.ToString("0." & New String("0"c, decimalPlaces))
    End Function

    ''' <summary>
    ''' Sums age, APACHEII and R over every grid row, then divides by the row count. Each of these
    ''' cells must convert to Decimal.
    ''' </summary>
    Private Sub Pj()
        ' 初始化计数器变量
        Dim 年龄计数 As Decimal = jbxxDGV.Rows.Cast(Of DataGridViewRow)().Sum(Function(row) Convert.ToDecimal(row.Cells("年龄").Value))
        Dim APACHEII计数 As Decimal = jbxxDGV.Rows.Cast(Of DataGridViewRow)().Sum(Function(row) Convert.ToDecimal(row.Cells("APACHEII评分").Value))
        Dim R评分计数 As Decimal = jbxxDGV.Rows.Cast(Of DataGridViewRow)().Sum(Function(row) Convert.ToDecimal(row.Cells("R").Value))

        ' 计算住院天数和DDDs数的总和以及记录数，用于计算平均值
        Dim total住院天数 As Integer, totalDDDs As Decimal
        ' When checked, both DDDs and hospital days come only from rows whose 抗菌药目的 is "治疗", so
        ' the intensity reflects those rows alone.
        If KjymdCB.Checked = True Then
            ' 只计算“抗菌药目的”为“治疗”的记录
            totalDDDs = jbxxDGV.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells("抗菌药目的").Value.ToString() = "治疗").Sum(Function(row) Convert.ToDecimal(row.Cells("DDDs").Value))
            ' Days are summed as Decimal and then converted to Int32, which rounds any fractional
            ' total.
            total住院天数 = Convert.ToInt32(jbxxDGV.Rows.Cast(Of DataGridViewRow)().Where(Function(row) row.Cells("抗菌药目的").Value.ToString() = "治疗").Sum(Function(row) Convert.ToDecimal(row.Cells("住院天数").Value)))
        Else
            ' 计算所有记录
            totalDDDs = jbxxDGV.Rows.Cast(Of DataGridViewRow)().Sum(Function(row) Convert.ToDecimal(row.Cells("DDDs").Value))
            total住院天数 = Convert.ToInt32(jbxxDGV.Rows.Cast(Of DataGridViewRow)().Sum(Function(row) Convert.ToDecimal(row.Cells("住院天数").Value)))
        End If

        ' 计算记录数以避免除以零的错误
        Dim recordCount As Integer = jbxxDGV.Rows.Count

        ' 计算平均值并确保不除以零
        PjnlTB.Text = If(recordCount > 0, FormatDecimal(年龄计数 / recordCount, 1), "0")
        PjfTB.Text = If(recordCount > 0, FormatDecimal(APACHEII计数 / recordCount, 1), "0")
        YjswlTB.Text = If(recordCount > 0, FormatDecimal(R评分计数 / recordCount, 1), "0")

        ' 确保在计算抗菌药物使用强度时不除以零
        KjywsyqdTB.Text = If(total住院天数 > 0, FormatDecimal((totalDDDs / total住院天数 * 100), 1), "0")

        ' 计算平均住院天数并确保不除以零
        PjzyrTB.Text = If(recordCount > 0, FormatDecimal((jbxxDGV.Rows.Cast(Of DataGridViewRow)().Sum(Function(row) Convert.ToDecimal(row.Cells("住院天数").Value)) / recordCount), 1), "0")
    End Sub

End Class
End Namespace
