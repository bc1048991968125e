Imports System.IO
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Print
Imports System.Drawing.Printing

Namespace Sunny.UI.Demo.Forms
''' <summary>
''' Query screen over the APACHE评分 table, the counterpart of S2. Edit and print use the APACHE
''' page that built this screen, or a new one when NUTRIC built it. Both owners build it in a field
''' before their own controls exist, so the constructors only keep the owner.
''' </summary>
Public Class A3
    Dim APACHE As APACHE
    Dim NUTRIC As NUTRIC
    ''' <summary>
    ''' Set by cell clicks. It starts at 0, so with rows loaded the first row is the target until
    ''' another is clicked. A header click gives -1, which the edit, delete and print guards reject.
    ''' </summary>
    Dim RowIndex As Integer
    Public Sub New(ByVal form As APACHE)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.APACHE = form
    End Sub
    Public Sub New(ByVal form As NUTRIC)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.NUTRIC = form
    End Sub

    ''' <summary>
    ''' Binds the rows that the search boxes select (every row while both are empty; NUTRIC fills
    ''' 住院号 before showing), and loads the APACHE II print template into the hidden grid once.
    ''' </summary>
    Private Sub FrmAddClass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SJDGV.DataSource = LoadClass1()
        SJDGV.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        SJDGV.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        ZsLB.Text = SJDGV.Rows.GetRowCount(DataGridViewElementStates.Visible)

        Using ms As New MemoryStream(My.Resources.DYtemplate)
            grid.Load(ms, unvell.ReoGrid.IO.FileFormat.ReoGridFormat)
        End Using
    End Sub
    'sql语句
    Function LoadClass() As DataTable
        ' The grid stays read-only; changes go through the APACHE page.
        SJDGV.ReadOnly = True
        Dim strSql = "SELECT * FROM APACHE评分"
        Dim dt = DBOperate(strSql)
        Return dt
    End Function
    ''' <summary>
    ''' Each box is a substring match; an empty box matches every row, so both empty give the whole
    ''' table.
    ''' </summary>
    Function LoadClass1() As DataTable
        Return DBOperate(ICUmdb, "SELECT * FROM APACHE评分 WHERE 姓名 LIKE ? AND 住院号 LIKE ?", "%" & XmTB.Text & "%", "%" & ZyhTB.Text & "%")
    End Function
    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        SJDGV.DataSource = LoadClass1()
        RowIndex = 0
        ZsLB.Text = SJDGV.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub

    ''' <summary>
    ''' Deletes by 时间戳. Only the row's own 用户名 (compared with yhm) or qx = 管理员 may delete.
    ''' Afterwards the full table is reloaded, dropping any search filter.
    ''' </summary>
    Private Sub ScButton_Click(sender As Object, e As EventArgs) Handles ScButton.Click
        If RowIndex >= 0 And SJDGV.Rows.Count > 0 Then
            If SJDGV.Rows(RowIndex).Cells("用户名").Value = yhm Or qx = "管理员" Then
                DBOperate(ICUmdb, "DELETE FROM APACHE评分 WHERE 时间戳 = ?", SJDGV.Rows(RowIndex).Cells("时间戳").Value.ToString)
                ' Reset so the next action targets the first row of the reloaded table instead of
                ' an index that may now be past its end.
                RowIndex = 0 '清除选中行号
                SJDGV.DataSource = LoadClass()
                ShowSuccessTip("成功删除", 1000)
                ZsLB.Text = SJDGV.Rows.GetRowCount(DataGridViewElementStates.Visible)
            Else
                ShowWarningTip("仅能删除自己录入的数据！", 1000)
                Exit Sub
            End If
        Else
            ShowWarningTip("无数据！")
            Exit Sub
        End If
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles SJDGV.CellClick
        RowIndex = e.RowIndex   '获取选中行的行标
    End Sub

    ''' <summary>
    ''' Every keystroke reruns the search; focus is set back on the box afterwards so typing
    ''' continues.
    ''' </summary>
    Private Sub XmTB_TextChanged(sender As Object, e As EventArgs) Handles XmTB.TextChanged
        CxButton.PerformClick()
        XmTB.Focus()
    End Sub

    Private Sub ZyhTB_TextChanged(sender As Object, e As EventArgs) Handles ZyhTB.TextChanged
        CxButton.PerformClick()
        ZyhTB.Focus()
    End Sub

    Private Sub XmTB_KeyDown(sender As Object, e As KeyEventArgs) Handles XmTB.KeyDown, ZyhTB.KeyDown
        If e.KeyCode = Keys.Enter Then
            CxButton.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Hands the selected row to the APACHE page for editing: the page is cleared, its save button
    ''' reads 更新 and its 返回 button 取消, and the row's values are entered, so that the page's
    ''' handlers score them again. 评分 and R值 are then run anew before 更新, as the page asks.
    ''' HC3TB keeps the 时间戳 that GX updates by. Then this screen closes.
    ''' </summary>
    Private Sub XgButton_Click(sender As Object, e As EventArgs) Handles XgButton.Click
        If RowIndex >= 0 And SJDGV.Rows.Count > 0 Then
            Dim row As DataGridViewRow = SJDGV.Rows(RowIndex)
            If row.Cells("用户名").Value = yhm Or qx = "管理员" Then
                If APACHE Is Nothing Then APACHE = New APACHE()
                APACHE.Show()
                APACHE.Fk()
                APACHE.BcButton.Text = "更新"
                APACHE.FhButton.Visible = True
                APACHE.FhButton.Text = "取消"
                APACHE.XbCB.SelectedItem = row.Cells("性别").Value.ToString
                APACHE.PgrqDTP.Value = row.Cells("评估日期").Value.ToString
                ' CrTB comes before ArfCB, since a creatinine entry enables ARF.
                Dim tb() As UITextBox = {APACHE.XmTB, APACHE.ZyhTB, APACHE.NlTB, APACHE.ChTB, APACHE.TTB, APACHE.SbpTB, APACHE.DbpTB, APACHE.PTB, APACHE.RTB, APACHE.PhTB, APACHE.Hco3TB,
                    APACHE.Pao2TB, APACHE.Do2TB, APACHE.NaTB, APACHE.KTB, APACHE.CrTB, APACHE.WbcTB, APACHE.HCTTB, APACHE.Jb1TB, APACHE.Jb2TB, APACHE.HC3TB}
                Dim tbcol() As String = {"姓名", "住院号", "年龄", "床号", "T", "SBP", "DBP", "P", "R", "PH", "HCO3",
                    "PAO2", "DO2", "Na", "K", "Cr", "WBC", "HCT", "是否手术患者", "选择的疾病", "时间戳"}
                For i As Integer = 0 To tb.Length - 1
                    tb(i).Text = row.Cells(tbcol(i)).Value.ToString
                Next
                Dim cb() As UICheckBox = {APACHE.ArfCB, APACHE.Mxb1CB, APACHE.Mxb2CB, APACHE.Mxb3CB, APACHE.Mxb4CB, APACHE.Mxb5CB, APACHE.Ss1CB, APACHE.Ss2CB}
                Dim cbcol() As String = {"ARF", "严重心血管系统疾病", "严重呼吸系统疾病", "严重肝脏疾病", "严重肾脏疾病", "严重免疫功能障碍", "择期手术后", "未行手术或急诊手术后"}
                For i As Integer = 0 To cb.Length - 1
                    cb(i).Checked = row.Cells(cbcol(i)).Value.ToString = "是"
                Next
                APACHE.GCS1CBB.SelectedItem = row.Cells("睁眼反应").Value.ToString
                APACHE.GCS2CBB.SelectedItem = row.Cells("语言反应").Value.ToString
                APACHE.GCS3CBB.SelectedItem = row.Cells("肢体动作").Value.ToString
                APACHE.Jb1TB.Visible = True
                APACHE.Jb2TB.Visible = True
                SJDGV.DataSource = LoadClass()
                Me.Close()
            Else
                ShowWarningTip("仅能修改自己录入的数据！", 1000)
                Exit Sub
            End If
        Else
            ShowWarningTip("无数据！")
            Exit Sub
        End If
    End Sub
#Region "打印"
    ''' <summary>
    ''' Fills the template from the selected row in the cells that the APACHE page's own print
    ''' fills: each physiology value in column C of rows 6 to 19 with its points, from the page's
    ''' tables, in column D; the GCS items in rows 20 to 22; the chronic items in F10 to F17; the
    ''' scores and R at the foot. Cells of items not chosen are emptied, since the grid keeps what
    ''' an earlier print wrote. A1 takes the hospital name from Home.
    ''' </summary>
    Private Sub DyButton_Click(sender As Object, e As EventArgs) Handles DyButton.Click
        '检测系统是否已安装打印机
        If PrinterSettings.InstalledPrinters.Count <= 0 Then
            ShowWarningDialog("当前系统未安装打印，无法使用打印功能")
            Return
        End If
        Dim sheet As Worksheet = grid.CurrentWorksheet
        ' With no usable row the template is previewed as it stands.
        If RowIndex >= 0 And SJDGV.Rows.Count > 0 Then '查询
            If APACHE Is Nothing Then APACHE = New APACHE()
            Dim row As DataGridViewRow = SJDGV.Rows(RowIndex)
            Dim v = Function(col As String) row.Cells(col).Value.ToString
            Dim toPrint As New Dictionary(Of String, Object) From {
                {"A1", New Home().YyTB.Text}, {"B3", v("姓名")}, {"D3", v("住院号")}, {"F3", v("性别")}, {"H3", v("年龄") & "岁"}, {"J3", v("床号")},
                {"F6", v("年龄")}, {"G6", v("年龄分")}, {"H10", v("CHS分")}, {"F20", v("是否手术患者")}, {"F21", v("选择的疾病")},
                {"C25", v("APS分")}, {"E25", v("年龄分")}, {"C26", v("CHS分")}, {"G25", v("评分")}, {"G26", v("R值") & "%"}, {"G28", v("评估日期")}}
            Dim cols() As String = {"T", "MAP", "P", "R", "PH", "HCO3", "PAO2", "DO2", "Na", "K", "Cr", "ARF", "WBC", "HCT"}
            For i As Integer = 0 To cols.Length - 1
                toPrint.Add("C" & (6 + i), v(cols(i)))
                toPrint.Add("D" & (6 + i), If(v(cols(i)) = "", "", Sunny.UI.Demo.APACHE.Points(cols(i), v(cols(i)))))
            Next
            ' Row 17 is ARF, which doubles the creatinine points: they are printed again beside it.
            If v("ARF") = "是" Then
                toPrint("C17") = APACHE.ArfCB.Text
                toPrint("D17") = toPrint("D16")
            End If
            Dim gcs() As UIComboBox = {APACHE.GCS1CBB, APACHE.GCS2CBB, APACHE.GCS3CBB}
            Dim gcscol() As String = {"睁眼反应", "语言反应", "肢体动作"}
            For i As Integer = 0 To gcs.Length - 1
                toPrint.Add("C" & (20 + i), v(gcscol(i)))
                toPrint.Add("D" & (20 + i), If(v(gcscol(i)) = "", "", gcs(i).Items.IndexOf(v(gcscol(i))) + 1))
            Next
            Dim cb() As UICheckBox = {APACHE.Mxb1CB, APACHE.Mxb2CB, APACHE.Mxb3CB, APACHE.Mxb4CB, APACHE.Mxb5CB, APACHE.Ss1CB, APACHE.Ss2CB}
            Dim cbcell() As String = {"F10", "F11", "F12", "F13", "F14", "F16", "F17"}
            Dim cbcol() As String = {"严重心血管系统疾病", "严重呼吸系统疾病", "严重肝脏疾病", "严重肾脏疾病", "严重免疫功能障碍", "择期手术后", "未行手术或急诊手术后"}
            For i As Integer = 0 To cb.Length - 1
                toPrint.Add(cbcell(i), If(v(cbcol(i)) = "是", cb(i).Text, ""))
            Next
            For Each pair In toPrint
                sheet.SetCellData(New CellPosition(pair.Key), pair.Value)
            Next
        End If

        Dim session As PrintSession = sheet.CreatePrintSession()

        ' 定义打印预览对话框，显示对应的打印文档
        Dim priview As New PrintPreviewDialog

        ' 定义需要打印的表格范围
        sheet.PrintableRange = sheet.UsedRange

        ' 指定打印会话实例下的打印文档
        priview.Document = session.PrintDocument

        ' Preview window 680 by 880 pixels at 100% zoom.
        priview.SetBounds(0, 0, 680, 880)

        ' 调整缩放比例
        priview.PrintPreviewControl.Zoom = 1

        ' 显示打印预览窗体
        priview.ShowDialog(Me)
        priview.Dispose()
    End Sub

#End Region

#Region "导出EXCEL"
    ''' <summary>
    ''' On Error Resume Next stays in force for the whole method, so after the Excel check a failing
    ''' statement is skipped rather than raised.
    ''' </summary>
    Private Sub DcButton_Click(sender As Object, e As EventArgs) Handles DcButton.Click
        On Error Resume Next
        Dim ojbExcel As Object
        ' This instance only tests that Excel can be started; the export uses the one created
        ' below.
        ojbExcel = CreateObject("Excel.Application")
        If Err.Number <> 0 Then
            Err.Clear()
            ShowWarningDialog("本机没有安装Excel，如想使用Excel相关功能，需安装有Microsoft Excel才行！")
            ojbExcel = Nothing
            Exit Sub
        End If
        ojbExcel.Quit()
        If SJDGV.Rows.Count <= 0 Then
            ShowWarningTip("无数据，无需导出！", 1000)
            Exit Sub
        End If

        Dim objExcel, objWorkBook, objWorkSheet
        Dim iColCount, x, y As Integer
        objExcel = CreateObject("Excel.Application")
        objWorkBook = objExcel.workbooks.add
        objWorkSheet = objWorkBook.worksheets(1)

        '添加Excel标题   
        For iColCount = 1 To SJDGV.Columns.Count
            objWorkSheet.cells(1, iColCount) = SJDGV.Columns(iColCount - 1).HeaderCell.Value
        Next

        '定义一个数组ExcelArr()用于存放要导出到excel的数据  
        Dim ExcelArr(SJDGV.Rows.Count - 1, SJDGV.Columns.Count - 1)
        For x = 1 To SJDGV.Rows.Count '导出Gridview的数据
            For y = 1 To SJDGV.Columns.Count
                ExcelArr(x - 1, y - 1) = SJDGV(y - 1, x - 1).Value
            Next
        Next

        objWorkSheet.range("A2").Resize(SJDGV.Rows.Count, SJDGV.Columns.Count).Value = ExcelArr

        '设置列宽自适应  
        objWorkSheet.Cells.EntireColumn.AutoFit()
        ' The sheet is named after the APACHE page's assessment date as yyyyMMdd, not after any row.
        objWorkSheet.Name = APACHE.PgrqDTP.Value.ToString("yyyyMMdd") ' 'work工作表命名excel表名  
        objExcel.visible = True
        objWorkSheet = Nothing
        objExcel = Nothing

    End Sub
#End Region
End Class
End Namespace
