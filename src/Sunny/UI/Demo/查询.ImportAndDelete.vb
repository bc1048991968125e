Imports System.Data.SqlClient
Imports Sunny.UI
Imports Sunny.UI.Win32
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Events
Imports unvell.ReoGrid.Formula
Imports System.Data.OleDb
Imports unvell.ReoGrid.Views
Imports System.Windows

Namespace Sunny.UI.Demo
    Partial Public Class 查询
        Inherits UIPage

        ''' <summary>
        ''' This button is Private, unlike the Friend fields around it, so code elsewhere in the
        ''' assembly cannot reach it. Handles clauses inside 查询, in any of its Partial declarations,
        ''' still bind to it.
        ''' </summary>
        Private WithEvents QstjbButton As UIButton

        Private ReadOnly Mdb As String = Application.StartupPath & "\database\icu.mdb"

        ''' <summary>
        ''' Adds the stays of another copy of the database (a backup, another ward's file) with their
        ''' 感染, Bundle, 药物 and VTE数据 rows. A stay whose 唯一值 is already here is left out with its
        ''' rows, and the unregistered version stops at 10 stays, as a save does.
        ''' </summary>
        Private Sub DrButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DrButton.Click
            Dim dlg As New OpenFileDialog With {.Filter = "数据库文件(*.mdb)|*.mdb"}
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
            If Not ShowAskDialog("导入后会以添加的形式加入现有的数据中？" & vbCrLf &
"需导入的数据库最后修改时间:" & System.IO.File.GetLastWriteTime(dlg.FileName) & vbCrLf &
"确定要导入到新的数据库中吗？") Then Exit Sub
            Dim have = DBOperate(Mdb, "SELECT 唯一值 FROM 基本信息").AsEnumerable().Select(Function(r) r(0).ToString()).ToList()
            Dim added As New List(Of String)
            For Each table In {"基本信息", "感染", "Bundle", "药物", "VTE数据"}
                Dim rows As DataTable = DBOperate(dlg.FileName, "SELECT * FROM " & table)
                Dim names = rows.Columns.Cast(Of DataColumn)().Select(Function(c) "[" & c.ColumnName & "]").ToList()
                Dim sql = "INSERT INTO " & table & "(" & String.Join(",", names) & ") VALUES(" & String.Join(",", names.Select(Function(n) "?")) & ")"
                For Each row As DataRow In rows.Rows
                    Dim key = row("唯一值").ToString()
                    If table = "基本信息" Then
                        If have.Contains(key) Then Continue For
                        If have.Count + added.Count >= 10 And Home.BBCheckBox.Checked = False Then
                            ShowWarningDialog("未注册版本，无法保存超过10条记录", True)
                            Exit For
                        End If
                        added.Add(key)
                    ElseIf Not added.Contains(key) Then
                        Continue For
                    End If
                    DBOperate(Mdb, sql, row.ItemArray)
                Next
            Next
            CxButton.PerformClick()
            ShowSuccessTip("成功导入" & added.Count & "条记录", 1000)
        End Sub

        ''' <summary>
        ''' True when RowIndex, which a click in jbxxDGV sets, names a listed and selected row;
        ''' otherwise it says so.
        ''' </summary>
        Private Function Chosen() As Boolean
            If RowIndex < jbxxDGV.Rows.Count AndAlso jbxxDGV.Rows(RowIndex).Selected Then Return True
            ShowWarningTip("请先选择一条记录！", 1000)
            Return False
        End Function

        ''' <summary>
        ''' Deletes the chosen stay with its linked rows, after confirmation. Only the row's own 用户名 or
        ''' a 管理员 may delete, as in the history forms.
        ''' </summary>
        Private Sub ScButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ScButton.Click
            If Not Chosen() Then Exit Sub
            Dim row = jbxxDGV.Rows(RowIndex)
            If row.Cells("用户名").Value.ToString() <> yhm And qx <> "管理员" Then
                ShowWarningTip("仅能删除自己录入的数据！", 1000)
                Exit Sub
            End If
            If ShowAskDialog("确定要删除 " & row.Cells("姓名").Value.ToString() & " 的这条记录吗？") Then
                For Each table In {"基本信息", "感染", "Bundle", "药物", "VTE数据"}
                    DBOperate(Mdb, "DELETE FROM " & table & " WHERE 唯一值=?", row.Cells("唯一值").Value.ToString())
                Next
                CxButton.PerformClick()
                ShowSuccessTip("成功删除", 1000)
            End If
        End Sub
    End Class

End Namespace
