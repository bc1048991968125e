' A form that lists rows of the 意识评估 table in a grid and filters them by name and admission number
' as the user types. It deletes the clicked row and exports the grid to a new Excel workbook. The
' grid is reloaded whenever rows are queried or deleted, and the label next to it is reset to the
' visible row count each time. The row last clicked is tracked in RowIndex, which the delete
' button reads.
Imports Sunny.UI

Namespace Sunny.UI.Demo.Forms
Public Class 意识评估2
    Private 意识评估 As 意识评估
    Private 查询 As 查询

    Sub New(form As 意识评估)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.意识评估 = form
    End Sub

    Sub New(form As 查询)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.查询 = form
    End Sub

    Dim H As Home = New Home()
    Private Sub FrmAddClass_Load(sender As Object, e As EventArgs) Handles Me.Load
        DGV1.DataSource = LoadClass()
        DGV1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        DGV1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        ' Shows how many rows are visible once the data is bound.
        ZsLB.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub
    Public Function LoadClass() As DataTable
        DGV1.ReadOnly = True
        '数据库同步显示DataGridView
        Dim sql_str As String = ("SELECT * FROM 意识评估")
        Dim dt As DataTable = DBOperate(sql_str)
        Return dt
    End Function
    Public Function LoadClass1() As DataTable
        '全文查询
        Dim sql_str As String = ("")
        ' The quotes are doubled so that a typed apostrophe stays inside the SQL literal, for
        ' example a'b becomes a''b; the empty checks below use the raw text instead.
        Dim xm As String = XmTB.Text.Replace("'", "''")
        Dim zyh As String = ZyhTB.Text.Replace("'", "''")
        ' Exactly one of the four branches matches; for example, 张 in XmTB with ZyhTB empty gives
        ' where 姓名 like '%张%'.
        If XmTB.Text <> "" And ZyhTB.Text = "" Then
            sql_str = ("select * from 意识评估 where 姓名 like '%" + xm + "%'")
        End If
        If XmTB.Text = "" And ZyhTB.Text <> "" Then
            sql_str = ("select * from 意识评估 where 住院号 like '%" + zyh + "%'")
        End If
        If XmTB.Text <> "" And ZyhTB.Text <> "" Then
            sql_str = ("select * from 意识评估 where 姓名 like '%" + xm + "%'and 住院号 like '%" + zyh + "%'")
        End If
        If XmTB.Text = "" And ZyhTB.Text = "" Then
            sql_str = ("SELECT * FROM 意识评估")
        End If
        Dim dt As DataTable = DBOperate(sql_str)
        Return dt
    End Function
    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        DGV1.DataSource = LoadClass1()
        ' Resets the remembered row because the new result set may be shorter than the old index.
        RowIndex = 0
        ZsLB.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub
    Dim RowIndex As Integer
    Private Sub ScButton_Click(sender As Object, e As EventArgs) Handles ScButton.Click
        ' Guards against an empty grid and a stale or negative index, which a header click
        ' (e.RowIndex of -1) can leave.
        If RowIndex >= 0 And DGV1.Rows.Count > 0 And RowIndex < DGV1.Rows.Count Then
            If DGV1.Rows(RowIndex).Cells("用户名").Value = yhm Or qx = "管理员" Then
                ' Every row whose 时间戳 equals the clicked row's value is removed, not only the one
                ' shown.
                Dim sql_str1 As String = "DELETE FROM 意识评估 WHERE 时间戳= '" & Convert.ToString(DGV1.Rows(RowIndex).Cells("时间戳").Value).Replace("'", "''") & "' "
                DBOperate(sql_str1)
                RowIndex = 0
                ' Reloads the whole table through LoadClass, so any name or number filter is
                ' dropped after a delete.
                DGV1.DataSource = LoadClass()
                ShowSuccessTip("成功删除", 1000, True)
                ZsLB.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
            Else
                ShowWarningTip("仅能删除自己录入的数据！", 1000, True)
            End If
        Else
            ShowWarningTip("无数据！", 1000, True)
        End If
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV1.CellClick
        ' RowIndex changes only if some row is selected; setting i past the end stops the loop at
        ' the first selected row.
        For i As Integer = 0 To DGV1.Rows.Count - 1 Step 1
            If DGV1.Rows(i).Selected = True Then
                i = DGV1.Rows.Count + 1
                RowIndex = e.RowIndex
            End If
        Next
    End Sub

    Private Sub XmTB_TextChanged(sender As Object, e As EventArgs) Handles XmTB.TextChanged
        ' Runs the query on every keystroke, then puts focus back in the box so typing can
        ' continue.
        CxButton.PerformClick()
        XmTB.Focus()
    End Sub

    Private Sub ZyhTB_TextChanged(sender As Object, e As EventArgs) Handles ZyhTB.TextChanged
        CxButton.PerformClick()
        ZyhTB.Focus()
    End Sub

    Private Sub XmTB_KeyDown(sender As Object, e As KeyEventArgs) Handles XmTB.KeyDown
        If e.KeyCode = Keys.Enter Then
            CxButton.PerformClick()
            XmTB.Focus()
        End If
    End Sub

    Private Sub ZyhTB_KeyDown(sender As Object, e As KeyEventArgs) Handles ZyhTB.KeyDown
        If e.KeyCode = Keys.Enter Then
            CxButton.PerformClick()
            ZyhTB.Focus()
        End If
    End Sub

    Private Sub DcButton_Click(sender As Object, e As EventArgs) Handles DcButton.Click
        ' This applies only to the Excel check below; later failures go to 导出失败.
        On Error Resume Next '可以忽略错误
        '导出到EXCEL反映速度快
        Dim 运行 As Object = CreateObject("Excel.Application")

        ' A failed CreateObject above sets Err, which is the only test for whether Excel can be
        ' started.
        If Err.Number <> 0 Then  '判断是否安装EXCEL控件
            Err.Clear()              '清除错误号
            ShowWarningDialog("本机没有安装Excel，如想使用Excel相关功能，需安装有Microsoft Excel才行！", True)
            运行 = Nothing             '清除对象变量
        Else
            '安装了EXCEL控件，执行下列语句
            运行.Quit()
            On Error GoTo 导出失败
            If DGV1.Rows.Count <= 0 Then : ShowWarningTip("无数据，无需导出！", 1000, True) : Exit Sub : End If
            Dim EXCEL As New Object

            Dim WBK As Object
            EXCEL = CreateObject("Excel.Application")
            WBK = EXCEL.workbooks.add       '创建EXCEL工作簿(.xls)

            Dim WST As Object : WST = WBK.worksheets(1) '创建工作表
            Dim i, j As Integer
            i = 0 : j = 0

            '---'给EXCEL执行表头--------------------------------------------
            For i = 1 To DGV1.Columns.Count
                '将表头写到单元格
                WST.cells(1, i) = DGV1.Columns(i - 1).HeaderCell.Value
            Next


            '---'给EXCEL指定区域赋值---------------------------------------
            '----------------------------------------------------------------
            '每行增加一行
            Dim arr(DGV1.Rows.Count - 1, DGV1.Columns.Count - 1) As Object
            With DGV1
                '利用数组将dataGridView中的内容读取出来，以一个区域的方式赋值给excel 
                For i = 1 To DGV1.Rows.Count
                    For j = 1 To DGV1.Columns.Count
                        '将数据的时间类型转化为字符类型
                        If DGV1.Item(j - 1, i - 1).Value.GetType().ToString = "System.Guid" Then
                            arr(i - 1, j - 1) = (DGV1.Item(j - 1, i - 1).Value.ToString())
                        Else
                            arr(i - 1, j - 1) = (DGV1.Item(j - 1, i - 1).Value)
                        End If

                    Next
                Next
            End With
            ' Writes the whole array in one range assignment instead of one cell at a time.
            WST.range("A2").Resize(DGV1.Rows.Count, DGV1.Columns.Count).Value = arr

            WST.Cells.EntireColumn.AutoFit()
            '----------------------------------------------------------------

            '设置sheet表名
            WST.Name = 意识评估.PgrqDTP.Value.ToString("yyyyMMdd")
            ' Hands the open, unsaved workbook to the user.
            EXCEL.visible = True

            WBK = Nothing : WST = Nothing : EXCEL = Nothing
        End If

        ' Keeps the normal path from falling into the error handler.
        Exit Sub
导出失败:
        ShowWarningDialog("导出失败：" & Err.Description, True)
    End Sub
End Class
End Namespace
