' Shows the saved NUTRIC评分 records in a grid and lets the user filter them by name and admission
' number, delete one, print one through a spreadsheet template, or export the shown rows to Excel.
' Every query goes through DBOperate, and each reload resets DataSource and the row count label.
' RowIndex is set by cell clicks and reset to 0 after a filter or delete, and it picks the row
' that delete and print act on. The ReoGrid template is loaded once when the form loads, and
' printing writes into its current worksheet before previewing.
Imports System.Drawing.Printing
Imports System.IO
Imports unvell.ReoGrid
Imports unvell.ReoGrid.IO
Imports unvell.ReoGrid.Print

Namespace Sunny.UI.Demo.Forms
Public Class NUTRIC2
    Inherits UIForm
    ''' <summary>
    ''' The form passed to the constructor; export reads its PgrqDTP date to name the sheet.
    ''' </summary>
    Private NUTRIC As NUTRIC
    ''' <summary>
    ''' A fresh Home instance of this form's own; printing reads only its YyTB text, for cell A1.
    ''' </summary>
    Private H As New Home
    Public Sub New(ByVal form As NUTRIC)
        InitializeComponent()
        NUTRIC = form
    End Sub
    Private Sub FrmAddClass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGV1.DataSource = LoadClass()
        DGV1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        DGV1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        ZsLB.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
        ' The print template is an embedded resource, read as an xlsx workbook into the ReoGrid
        ' control; the stream is disposed right after Load.
        Using stream As New MemoryStream(My.Resources.NUTRIC)
            Me.grid.Load(stream, FileFormat.Excel2007)
        End Using
        统计()
    End Sub

    Public Function LoadClass() As DataTable
        DGV1.ReadOnly = True '不可编辑
        Dim strSql As String = "SELECT * FROM NUTRIC评分" 'SQL语言
        Dim dt As DataTable = DBOperate(strSql)
        Return dt
    End Function

    Public Function LoadClass1() As DataTable
        Dim strSql As String = ""
        ' Builds one of four queries from the two boxes. A non-empty box adds a LIKE '%text%'
        ' match with single quotes doubled, so a'b in XmTB with ZyhTB empty gives 姓名 like
        ' '%a''b%'. Both empty returns every row, as LoadClass does.
        If XmTB.Text <> "" And ZyhTB.Text = "" Then
            strSql = "select * from NUTRIC评分 where 姓名 like '%" & XmTB.Text.Replace("'", "''") & "%'" '模糊查询
        End If
        If XmTB.Text = "" And ZyhTB.Text <> "" Then
            strSql = "select * from NUTRIC评分 where 住院号 like '%" & ZyhTB.Text.Replace("'", "''") & "%'" '模糊查询
        End If
        If XmTB.Text <> "" And ZyhTB.Text <> "" Then
            strSql = "select * from NUTRIC评分 where 姓名 like '%" & XmTB.Text.Replace("'", "''") & "%'and 住院号 like '%" & ZyhTB.Text.Replace("'", "''") & "%'" '模糊查询
        End If
        If XmTB.Text = "" And ZyhTB.Text = "" Then
            strSql = "SELECT * FROM NUTRIC评分" 'SQL语言
        End If
        Dim dt As DataTable = DBOperate(strSql)
        Return dt
    End Function
    Private Sub 统计()
        ' Writes the total Rows.Count to ZsLB, replacing the visible-row count that callers set
        ' just before; both branches give the same text, 0 for an empty grid.
        Dim S As Double = DGV1.Rows.Count
        If S = 0 Then
            ZsLB.Text = 0 '文本框 可以放入其它
        Else
            ZsLB.Text = S '文本框 可以放入其它
        End If
    End Sub
    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        DGV1.DataSource = LoadClass1() '筛选出符合条件的信息
        ' A new result set may be shorter than the old one, so the selection falls back to the
        ' first row.
        RowIndex = 0
        ZsLB.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub
    ''' <summary>
    ''' Index of the row that delete and print act on; a click on a column header makes it -1, which
    ''' both handlers treat as no row.
    ''' </summary>
    Private RowIndex As Integer
    Private Sub ScButton_Click(sender As Object, e As EventArgs) Handles ScButton.Click
        If RowIndex >= 0 And DGV1.Rows.Count > 0 Then '保证有信息
            ' Deletion is allowed when the row's 用户名 equals yhm or when qx is 管理员.
            If DGV1.Rows(RowIndex).Cells("用户名").Value = yhm Or qx = "管理员" Then '保证是自己录入的信息
                Dim sql3 As String
                ' The row is matched in the table by its 时间戳 value, so every row sharing that
                ' value is deleted together.
                sql3 = "DELETE FROM NUTRIC评分 " & "WHERE 时间戳= " & "'" & Convert.ToString(DGV1.Rows(RowIndex).Cells("时间戳").Value).Replace("'", "''") & "'" & " "
                DBOperate(sql3)
                RowIndex = 0
                DGV1.DataSource = LoadClass()
                ShowSuccessTip("成功删除", 1000)
                ZsLB.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
                统计()
            Else
                ShowWarningTip("仅能删除自己录入的数据！", 1000)
            End If
        Else
            ShowWarningTip("无数据！", 1000)
        End If
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DGV1.CellClick
        Dim i As Integer
        i = DGV1.Rows.Count
        ' When any row is selected, RowIndex takes the clicked row, and setting i past the upper
        ' bound ends the loop at the first selected row. With no row selected, RowIndex keeps its
        ' old value.
        For i = 0 To DGV1.Rows.Count - 1
            If DGV1.Rows(i).Selected = True Then '行索引为当前行数 并且是被选中的
                i = DGV1.Rows.Count + 1 '循环退出
                RowIndex = e.RowIndex  '定位行索引的位置
            End If
        Next
    End Sub
    Private Sub XmTB_TextChanged(sender As Object, e As EventArgs) Handles XmTB.TextChanged
        ' Each keystroke reruns the filter through the query button, then focus returns to the box
        ' being typed in.
        CxButton.PerformClick()
        XmTB.Focus()
    End Sub
    Private Sub ZyhTB_TextChanged(sender As Object, e As EventArgs) Handles ZyhTB.TextChanged
        CxButton.PerformClick()
        ZyhTB.Focus()
    End Sub

    Private Sub XmTB_KeyDown(sender As Object, e As KeyEventArgs) Handles XmTB.KeyDown
        ' Enter reruns the same filter even when the text has not changed.
        If e.KeyCode = Keys.Return Then
            CxButton.PerformClick()
            XmTB.Focus()
        End If
    End Sub
    Private Sub ZyhTB_KeyDown(sender As Object, e As KeyEventArgs) Handles ZyhTB.KeyDown
        If e.KeyCode = Keys.Return Then
            CxButton.PerformClick()
            ZyhTB.Focus()
        End If
    End Sub

    Private Sub DyButton_Click(sender As Object, e As EventArgs) Handles DyButton.Click
        If PrinterSettings.InstalledPrinters.Count <= 0 Then
            ShowWarningDialog("当前系统未安装打印，无法使用打印功能")
            Return
        End If
        Dim S = grid.CurrentWorksheet
        ' Cells are read by position, so the template mapping depends on the table's column order;
        ' cell 4 fills both H3, with 岁 appended, and C7. With no row, the template is previewed
        ' with whatever it last held.
        If RowIndex >= 0 And DGV1.Rows.Count > 0 Then
            S.SetCellData(New CellPosition("A1"), H.YyTB.Text)
            S.SetCellData(New CellPosition("B3"), DGV1.Rows(RowIndex).Cells(1).Value)
            S.SetCellData(New CellPosition("D3"), DGV1.Rows(RowIndex).Cells(2).Value)
            S.SetCellData(New CellPosition("F3"), DGV1.Rows(RowIndex).Cells(3).Value)
            S.SetCellData(New CellPosition("H3"), DGV1.Rows(RowIndex).Cells(4).Value & "岁")
            S.SetCellData(New CellPosition("J3"), DGV1.Rows(RowIndex).Cells(5).Value)
            S.SetCellData(New CellPosition("C7"), DGV1.Rows(RowIndex).Cells(4).Value)
            S.SetCellData(New CellPosition("D7"), DGV1.Rows(RowIndex).Cells(7).Value)
            S.SetCellData(New CellPosition("C8"), DGV1.Rows(RowIndex).Cells(8).Value)
            S.SetCellData(New CellPosition("D8"), DGV1.Rows(RowIndex).Cells(9).Value)
            S.SetCellData(New CellPosition("C9"), DGV1.Rows(RowIndex).Cells(10).Value)
            S.SetCellData(New CellPosition("D9"), DGV1.Rows(RowIndex).Cells(11).Value)
            S.SetCellData(New CellPosition("C10"), DGV1.Rows(RowIndex).Cells(12).Value)
            S.SetCellData(New CellPosition("D10"), DGV1.Rows(RowIndex).Cells(13).Value)
            S.SetCellData(New CellPosition("B16"), DGV1.Rows(RowIndex).Cells(14).Value)
            S.SetCellData(New CellPosition("C11"), DGV1.Rows(RowIndex).Cells(15).Value)

            S.SetCellData(New CellPosition("D11"), DGV1.Rows(RowIndex).Cells(16).Value)

            S.SetCellData(New CellPosition("C12"), DGV1.Rows(RowIndex).Cells(17).Value)

            S.SetCellData(New CellPosition("D12"), DGV1.Rows(RowIndex).Cells(18).Value)

            S.SetCellData(New CellPosition("C21"), DGV1.Rows(RowIndex).Cells(6).Value)

            S.SetCellData(New CellPosition("G24"), DGV1.Rows(RowIndex).Cells(0).Value)
        End If
        Dim session As PrintSession = S.CreatePrintSession()
        Dim preview_dlg As New PrintPreviewDialog
        ' The printable range covers every used cell of the template, starting at A1.
        S.PrintableRange = S.UsedRange
        preview_dlg.Document = session.PrintDocument '向打印预览窗口传递打印文件
        ' The preview opens at the top-left corner of the screen, 680 by 880 pixels, at 100
        ' percent zoom.
        preview_dlg.SetBounds(0, 0, 680, 880)
        preview_dlg.PrintPreviewControl.Zoom = 1
        preview_dlg.ShowDialog(Me)
        preview_dlg.Dispose()
    End Sub
    Private Sub DcButton_Click(sender As Object, e As EventArgs) Handles DcButton.Click
        ' This covers only the Excel check below. Later failures are reported.
        On Error Resume Next   '若没有打开Excel，不会弹出错误窗口
        Dim objExcel As Object
        ' This instance only tests that Excel can be created; it is quit at once, and a new one is
        ' started for the export.
        objExcel = CreateObject("Excel.Application", "") '建立EXCEL表格
        If Err.Number Then
            Err.Clear()
            ShowWarningDialog("本机没有安装Excel，如想使用Excel相关功能，需安装有Microsoft Excel才行！")
            objExcel = Nothing
            Return
        End If
        objExcel.Quit()
        On Error GoTo 0
        If DGV1.Rows.Count <= 0 Then
            ShowWarningTip("无数据，无需导出！", 1000)
            Return
        End If
        Dim xlApp As Object
        Dim xlBook As Object
        Dim xlSheet As Object
        xlApp = CreateObject("Excel.Application")
        xlBook = xlApp.workbooks.add
        xlSheet = xlBook.worksheets(1) '添加工作表
        Dim I As Integer
        Dim iCols_Str As Integer
        Dim iRow_Str As Integer
        Dim strArray(,) As Object
        For I = 1 To DGV1.Columns.Count
            xlSheet.cells(1, I) = DGV1.Columns(I - 1).HeaderCell.Value '名称行
        Next
        ' Cells are first collected into a zero-based rows-by-columns array, so Excel receives
        ' them in one range write instead of one call per cell.
        ReDim strArray(DGV1.Rows.Count - 1, DGV1.Columns.Count - 1)
        For iRow_Str = 1 To DGV1.Rows.Count
            For iCols_Str = 1 To DGV1.Columns.Count
                ' Guid values are written as their text form.
                If Not DGV1.Item(iCols_Str - 1, iRow_Str - 1).Value.GetType().ToString() = "System.Guid" Then
                    strArray(iRow_Str - 1, iCols_Str - 1) = DGV1.Item(iCols_Str - 1, iRow_Str - 1).Value
                Else
                    strArray(iRow_Str - 1, iCols_Str - 1) = DGV1.Item(iCols_Str - 1, iRow_Str - 1).Value.ToString()
                End If
            Next
        Next
        ' The block starts under the header row; 3 rows and 5 columns, for instance, fill A2:E4.
        xlSheet.range("A2").Resize(DGV1.Rows.Count, DGV1.Columns.Count).Value = strArray
        xlSheet.Cells.EntireColumn.AutoFit() '列宽等于最长的一样
        ' The sheet is named after the date chosen on the opening form, as yyyyMMdd digits.
        xlSheet.Name = NUTRIC.PgrqDTP.Value.ToString("yyyyMMdd")
        ' Excel is left open and visible for the user; clearing the references does not quit it.
        xlApp.visible = True
        xlBook = Nothing
        xlApp = Nothing
    End Sub
End Class
End Namespace
