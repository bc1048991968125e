' Lists the rows of the 镇痛镇静评分 table in a grid, filters them by the 姓名 and 住院号 text boxes, deletes
' a chosen row, and exports the grid to a new Excel workbook. Loading and every filter pass a SQL
' string to DBOperate, bind the returned DataTable to DGV1, then refresh the visible-row count in
' ZsLB. RowIndex is the shared state: cell clicks set it, and search and delete reset it to 0, so
' delete acts on the first row unless a cell was clicked after the last reload.
Imports System.ComponentModel
Imports System.Text
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Namespace Sunny.UI.Demo.Forms
Public Class 镇痛镇静2
    Dim 镇痛镇静 As 镇痛镇静
    Dim 查询 As 查询
    Dim H As New Home
    ''' <summary>
    ''' Grid row that delete acts on; it starts at 0.
    ''' </summary>
    Dim RowIndex As Integer
    ''' <summary>
    ''' Each constructor stores only its own caller, so the other form field stays Nothing.
    ''' </summary>
    Public Sub New(form As 镇痛镇静)
        InitializeComponent()
        Me.镇痛镇静 = form
    End Sub
    Public Sub New(form As 查询)
        InitializeComponent()
        Me.查询 = form
    End Sub
    Private Sub FrmAddClass_Load(sender As Object, e As EventArgs) Handles Me.Load
        DGV1.DataSource = LoadClass()
        DGV1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        DGV1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        ZsLB.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub
    Function LoadClass() As DataTable
        DGV1.ReadOnly = True
        Dim sql As String = "SELECT * FROM 镇痛镇静评分"
        Dim dt As DataTable
        dt = DBOperate(sql)
        Return dt
    End Function
    ''' <summary>
    ''' Picks one of four queries by which boxes are empty. Single quotes are doubled so a typed
    ''' apostrophe stays inside the literal: 姓名 "O'Li" with an empty 住院号 gives like '%O''Li%'.
    ''' </summary>
    Function LoadClass1() As DataTable
        Dim sql As String = ""
        Dim xm As String = Replace(XmTB.Text, "'", "''")
        Dim zyh As String = Replace(ZyhTB.Text, "'", "''")
        If XmTB.Text <> "" And ZyhTB.Text = "" Then
            sql = "select * from 镇痛镇静评分 where 姓名 like '%" & xm & "%'"
        End If
        If XmTB.Text = "" And ZyhTB.Text <> "" Then
            sql = "select * from 镇痛镇静评分 where 住院号 like '%" & zyh & "%'"
        End If

        If XmTB.Text <> "" And ZyhTB.Text <> "" Then
            sql = "select * from 镇痛镇静评分 where 姓名 like '%" & xm & "%'and 住院号 like '%" & zyh & "%'"
        End If
        If XmTB.Text = "" And ZyhTB.Text = "" Then
            sql = "SELECT * FROM 镇痛镇静评分"
        End If
        Dim dt As DataTable
        dt = DBOperate(sql)
        Return dt
    End Function
    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        DGV1.DataSource = LoadClass1()
        ' Reset after rebinding, since the old index may exceed the new row count.
        RowIndex = 0
        ZsLB.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub
    Private Sub ScButton_Click(sender As Object, e As EventArgs) Handles ScButton.Click
        ' A header click leaves RowIndex at -1, so this check refuses the delete.
        If RowIndex >= 0 And DGV1.Rows.Count > 0 Then
            ' Only the row's own 用户名 or a 管理员 may delete it. Or evaluates both sides.
            If DGV1.Rows(RowIndex).Cells("用户名").Value = getYhmQx.yhm Or getYhmQx.qx = "管理员" Then
                ' The row is matched by the text of its 时间戳 cell, with quotes doubled.
                Dim shanchu = "DELETE FROM 镇痛镇静评分" & " WHERE 时间戳= '" & Replace(Convert.ToString(DGV1.Rows(RowIndex).Cells("时间戳").Value), "'", "''") & "' "
                DBOperate(shanchu)
                RowIndex = 0
                ' Reloads the full table, so any active filter is dropped.
                DGV1.DataSource = LoadClass()
                Me.ShowSuccessTip("成功删除", 1000, True)
                ZsLB.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
            Else
                Me.ShowWarningTip("仅能删除自己录入的数据！", 1000, True)
            End If
        Else
            Me.ShowWarningTip("无数据！", 1000, True)
        End If
    End Sub

    ''' <summary>
    ''' Sets RowIndex to the clicked row only if some row is selected. Pushing i past the end stops
    ''' the loop at the first hit.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DGV1.CellClick
        Dim i As Integer

        For i = 0 To DGV1.Rows.Count - 1
            If DGV1.Rows(i).Selected = True Then
                i = DGV1.Rows.Count + 1
                RowIndex = e.RowIndex
            End If
        Next
    End Sub

    ''' <summary>
    ''' Every keystroke reruns the search, and focus returns to the box.
    ''' </summary>
    Private Sub XmTB_TextChanged(sender As Object, e As EventArgs) Handles XmTB.TextChanged
        CxButton.PerformClick()
        XmTB.Focus()
    End Sub

    Private Sub ZyhTB_TextChanged(sender As Object, e As EventArgs) Handles ZyhTB.TextChanged
        CxButton.PerformClick()
        ZyhTB.Focus()
    End Sub

    ''' <summary>
    ''' Enter also reruns the search.
    ''' </summary>
    Private Sub XmTB_KeyDown(sender As Object, e As KeyEventArgs) Handles XmTB.KeyDown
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


    Private Sub DcButton_Click(sender As Object, e As EventArgs) Handles DcButton.Click
        ' Later errors don't stop the method. The first CreateObject only probes for Excel, and
        ' that instance is quit at once.
        On Error Resume Next
        Dim MyExcel = CreateObject("Excel.Application")
        If Err.Number <> 0 Then '得到错误(如果判断出错) 
            Err.Clear() '清除错误
            Me.ShowWarningDialog("本机没有安装Excel，如想使用Excel相关功能，需安装有Microsoft Excel才行！", True)
            MyExcel = Nothing
            Exit Sub
        End If
        MyExcel.Quit()
        If System.Convert.ToInt32(DGV1.Rows.Count) <= 0 Then
            Me.ShowWarningTip("无数据，无需导出！", 1000, True)
            Exit Sub
        End If
        Dim xlApp = CreateObject("Excel.Application")
        Dim xlBook = xlApp.workbooks.add '添加一个工作簿
        Dim xlSheet = xlBook.worksheets(1) '指定工作表（如果有多个工作表）
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer = 0
        ' Header row 1. Excel columns count from 1, grid columns from 0.
        For k = 1 To Me.DGV1.Columns.Count
            xlSheet.Cells(1, k) = Me.DGV1.Columns(k - 1).HeaderCell.Value '给工作表头赋值
        Next
        ' Values are gathered in an array and written in one Range assignment from A2. Guid values
        ' go in as text.
        Dim myarray(Me.DGV1.Rows.Count - 1, Me.DGV1.Columns.Count - 1) As Object
        For i = 1 To Me.DGV1.Rows.Count
            For j = 1 To Me.DGV1.Columns.Count
                If Not Me.DGV1.Item(j - 1, i - 1).Value.GetType.ToString = "System.Guid" Then
                    myarray(i - 1, j - 1) = Me.DGV1.Item(j - 1, i - 1).Value '将值写入到Myarray数组中
                Else
                    myarray(i - 1, j - 1) = Me.DGV1.Item(j - 1, i - 1).Value.ToString
                End If
            Next
        Next
        xlSheet.range("A2").Resize(Me.DGV1.Rows.Count, Me.DGV1.Columns.Count).Value = myarray '将这个数组赋给excel 
        xlSheet.Cells.EntireColumn.AutoFit() '自动调列宽
        ' Sheet name is the PgrqDTP date of the 镇痛镇静 form in yyyyMMdd form.
        xlSheet.Name = Me.镇痛镇静.PgrqDTP.Value.ToString("yyyyMMdd")
        ' The workbook is left open and visible; the references are dropped but Excel is not quit.
        xlApp.visible = True
        '===退出、释放对象 
        xlSheet = Nothing
        xlBook = Nothing
        xlApp = Nothing
    End Sub

End Class
End Namespace
