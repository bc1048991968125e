Namespace Sunny.UI.Demo.Forms
''' <summary>
''' Editor of one dictionary table, in the way of the history forms: DGV1 lists the table and ZsLB
''' counts it, a cell click chooses the row and fills the boxes, and 添加, 修改 and 删除 write the
''' boxes to the table. A subclass names the table and the columns it edits, the name first. The
''' table has no key, so a row is found by all its edited values.
''' </summary>
Public Class 字典编辑
    Private ReadOnly 表 As String
    Private ReadOnly 列 As String()
    ''' <summary>
    ''' One box per column of 列: a date picker for a 日期 column, a text box otherwise.
    ''' </summary>
    Private ReadOnly 框 As New List(Of Control)
    ''' <summary>
    ''' Set by cell clicks; -1 until a row is clicked, and again after each reload.
    ''' </summary>
    Dim RowIndex As Integer = -1

    Protected Sub New(表 As String, ParamArray 列 As String())
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.表 = 表
        Me.列 = 列
        Text = 表
        For i = 0 To 列.Length - 1
            Dim box As Control = If(列(i).EndsWith("日期"), New UIDatePicker(), New UITextBox())
            box.Name = 列(i)
            box.Size = New Size(120, 29)
            Dim label As New UILabel With {.Text = 列(i) & "：", .AutoSize = True, .Margin = New Padding(3, 8, 0, 0)}
            ' The boxes come before the buttons of the designer.
            FieldsPanel.Controls.Add(label)
            FieldsPanel.Controls.Add(box)
            FieldsPanel.Controls.SetChildIndex(label, 2 * i)
            FieldsPanel.Controls.SetChildIndex(box, 2 * i + 1)
            框.Add(box)
        Next
    End Sub

    Private Sub 字典编辑_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadClass()
    End Sub

    Private Sub LoadClass()
        DGV1.DataSource = DBOperate("SELECT " & String.Join(",", 列) & " FROM " & 表)
        ZsLB.Text = DGV1.Rows.Count
        RowIndex = -1
    End Sub

    ''' <summary>
    ''' The chosen row's values, in the order of 列, as the WHERE of 修改 and 删除 takes them.
    ''' </summary>
    Private Function 原值() As Object()
        Return 列.Select(Function(c, i) DGV1.Rows(RowIndex).Cells(i).Value).ToArray()
    End Function

    Private Function 条件() As String
        Return " WHERE " & String.Join(" AND ", 列.Select(Function(c) c & "=?"))
    End Function

    ''' <summary>
    ''' The boxes' texts, or Nothing after a warning when the name is empty.
    ''' </summary>
    Private Function 新值() As Object()
        If 框(0).Text.Trim() = "" Then
            ShowWarningTip(列(0) & "不能为空！")
            Return Nothing
        End If
        Return 框.Select(Function(b) CObj(b.Text.Trim())).ToArray()
    End Function

    Private Sub TjButton_Click(sender As Object, e As EventArgs) Handles TjButton.Click
        Dim values = 新值()
        If values Is Nothing Then Exit Sub
        DBOperate(ICUmdb, "INSERT INTO " & 表 & "(" & String.Join(",", 列) & ") VALUES(" & String.Join(",", 列.Select(Function(c) "?")) & ")", values)
        LoadClass()
        ShowSuccessTip("成功添加", 1000)
    End Sub

    Private Sub XgButton_Click(sender As Object, e As EventArgs) Handles XgButton.Click
        If RowIndex < 0 Then
            ShowWarningTip("请先选择要修改的行！")
            Exit Sub
        End If
        Dim values = 新值()
        If values Is Nothing Then Exit Sub
        DBOperate(ICUmdb, "UPDATE " & 表 & " SET " & String.Join(",", 列.Select(Function(c) c & "=?")) & 条件(), values.Concat(原值()).ToArray())
        LoadClass()
        ShowSuccessTip("成功修改", 1000)
    End Sub

    Private Sub ScButton_Click(sender As Object, e As EventArgs) Handles ScButton.Click
        If RowIndex < 0 Then
            ShowWarningTip("请先选择要删除的行！")
            Exit Sub
        End If
        If ShowAskDialog("确定要删除 " & DGV1.Rows(RowIndex).Cells(0).Value.ToString & " 吗？") Then
            DBOperate(ICUmdb, "DELETE FROM " & 表 & 条件(), 原值())
            LoadClass()
            ShowSuccessTip("成功删除", 1000)
        End If
    End Sub

    ''' <summary>
    ''' Records the clicked row and copies its values into the boxes; a header click chooses none.
    ''' </summary>
    Private Sub DGV1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV1.CellClick
        RowIndex = e.RowIndex
        If RowIndex < 0 Then Exit Sub
        For i = 0 To 框.Count - 1
            框(i).Text = DGV1.Rows(RowIndex).Cells(i).Value.ToString
        Next
    End Sub

    ''' <summary>
    ''' Opened as a window from 录入, it is built once; closing it by hand only hides it, so that it
    ''' opens again.
    ''' </summary>
    Private Sub 字典编辑_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing AndAlso Not Modal Then
            e.Cancel = True
            Hide()
        End If
    End Sub
End Class
End Namespace
