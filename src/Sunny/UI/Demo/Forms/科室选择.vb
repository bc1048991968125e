Namespace Sunny.UI.Demo.Forms
''' <summary>
''' The picker that 录入 opens by the Space key in a department combo: it lists the names of its
''' table whose name or 拼音简码 holds the typed text, and 确定 (Enter) or a double click puts the
''' chosen name in the combo. A subclass names the table, its name column and the combo.
''' </summary>
Public MustInherit Class 科室选择
    Private ReadOnly 表 As String
    Private ReadOnly 列 As String

    Protected Sub New(表 As String, 列 As String)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.表 = 表
        Me.列 = 列
        Text = 表
    End Sub

    ''' <summary>
    ''' Puts the chosen name where the picker's page wants it.
    ''' </summary>
    Protected MustOverride Sub 选中(name As String)

    Private Sub 筛选()
        DGV1.DataSource = DBOperate(ICUmdb, "SELECT " & 列 & " FROM " & 表 & " WHERE " & 列 & " LIKE ? OR 拼音简码 LIKE ? ORDER BY 拼音简码 ASC", "%" & CxTB.Text & "%", "%" & CxTB.Text & "%")
    End Sub

    ''' <summary>
    ''' Each opening lists the table afresh, so that names added in the 字典 meanwhile show.
    ''' </summary>
    Private Sub 科室选择_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then
            筛选()
            CxTB.Focus()
        End If
    End Sub

    Private Sub CxTB_TextChanged(sender As Object, e As EventArgs) Handles CxTB.TextChanged
        筛选()
    End Sub

    Private Sub QdButton_Click(sender As Object, e As EventArgs) Handles QdButton.Click
        If DGV1.CurrentRow Is Nothing Then
            ShowWarningTip("无数据！")
            Exit Sub
        End If
        选中(DGV1.CurrentRow.Cells(0).Value.ToString)
        Close()
    End Sub

    Private Sub DGV1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV1.CellDoubleClick
        If e.RowIndex >= 0 Then QdButton.PerformClick()
    End Sub

    ''' <summary>
    ''' 录入 builds its pickers once; closing one only hides it, so that Space opens it again.
    ''' </summary>
    Private Sub 科室选择_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing AndAlso Not Modal Then
            e.Cancel = True
            Hide()
        End If
    End Sub
End Class

''' <summary>
''' Picks the 入科科室 of 录入 (RkksCBB) from 入科科室列表. Built before 录入's controls exist, so
''' it reads the combo only when a name is chosen. The parameterless constructor serves the default
''' instance of the other version's form, which has no 录入 to fill.
''' </summary>
Public Class 入科科室
    Inherits 科室选择
    Private ReadOnly 录入 As 录入
    Public Sub New()
        MyBase.New("入科科室列表", "入科科室")
    End Sub
    Public Sub New(form As 录入)
        Me.New()
        录入 = form
    End Sub
    Protected Overrides Sub 选中(name As String)
        录入.RkksCBB.Text = name
    End Sub
End Class

''' <summary>
''' Picks the 出科科室 of 录入 (CkqxCBB) from 出科科室列表, as 入科科室 does.
''' </summary>
Public Class 出科科室
    Inherits 科室选择
    Private ReadOnly 录入 As 录入
    Public Sub New()
        MyBase.New("出科科室列表", "出科科室")
    End Sub
    Public Sub New(form As 录入)
        Me.New()
        录入 = form
    End Sub
    Protected Overrides Sub 选中(name As String)
        录入.CkqxCBB.Text = name
    End Sub
End Class
End Namespace
