Imports ICU质控软件
Imports System.Reflection

''' <summary>
''' The 字典 page's editors, built by the page as the program builds them, and the department
''' pickers of 录入.
''' </summary>
Public Class DictTests
    Implements IDisposable

    Private ReadOnly page As 字典

    Public Sub New()
        Ui.FreshDb()
        page = New 字典()
        page.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        page.Dispose()
    End Sub

    Private Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>The editor in the given side tab, with that tab shown.</summary>
    Private Function Editor(tab As Integer) As Forms.字典编辑
        Dim tabPage = Find(Of TabPage)(page, "TabPage" & tab)
        Find(Of TabControl)(page, "UTC3").SelectedTab = tabPage
        Return CType(tabPage.Controls(0), Forms.字典编辑)
    End Function

    ''' <summary>A click on a cell of the row, as the user gives it.</summary>
    Private Shared Sub ClickRow(grid As DataGridView, row As Integer)
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    Private Shared Sub Fill(ed As Control, ParamArray pairs As String())
        For i = 0 To pairs.Length - 1 Step 2
            Find(Of Control)(ed, pairs(i)).Text = pairs(i + 1)
        Next
    End Sub

    Private Shared Sub Press(ed As Control, button As String)
        Find(Of Button)(ed, button).PerformClick()
    End Sub

    Private Shared Function Rows(sql As String) As String()
        Return DBOperate(sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub EditorAddsChangesAndDeletesTheChosenRow()
        Dim ed = Editor(8)
        Dim grid = Find(Of DataGridView)(ed, "DGV1")
        Assert.Equal({"未分组"}, Rows("SELECT * FROM 医疗组"))

        ' Nothing chosen: change and delete refuse, and nothing changes.
        Press(ed, "XgButton")
        Assert.Empty(Ui.Answering(True, Sub() Press(ed, "ScButton")))
        Assert.Contains("请先选择要删除的行！", Ui.Tips())
        Assert.Contains("请先选择要修改的行！", Ui.Tips())
        ' An empty name adds nothing.
        Fill(ed, "医疗组", "  ")
        Press(ed, "TjButton")
        Assert.Contains("医疗组不能为空！", Ui.Tips())
        Assert.Equal({"未分组"}, Rows("SELECT * FROM 医疗组"))

        Fill(ed, "医疗组", "一组")
        Press(ed, "TjButton")
        Assert.Equal({"未分组", "一组"}, Rows("SELECT * FROM 医疗组"))
        Assert.Equal("2", Find(Of Label)(ed, "ZsLB").Text)

        ClickRow(grid, 1)
        Assert.Equal("一组", Find(Of Control)(ed, "医疗组").Text)
        Fill(ed, "医疗组", "二组")
        Press(ed, "XgButton")
        Assert.Equal({"未分组", "二组"}, Rows("SELECT * FROM 医疗组"))

        ' Delete asks first; Cancel keeps the row, OK removes it.
        ClickRow(grid, 1)
        Assert.Equal({"确定要删除 二组 吗？"}, Ui.Answering(False, Sub() Press(ed, "ScButton")))
        Assert.Equal({"未分组", "二组"}, Rows("SELECT * FROM 医疗组"))
        ClickRow(grid, 1)
        Ui.Answering(True, Sub() Press(ed, "ScButton"))
        Assert.Equal({"未分组"}, Rows("SELECT * FROM 医疗组"))
        Assert.Equal("1", Find(Of Label)(ed, "ZsLB").Text)
    End Sub

    ''' <summary>
    ''' A department added with its 拼音简码 in the 字典 is found by that code in the picker that
    ''' Space opens in 录入, and the choice goes into 录入's combo.
    ''' </summary>
    <Fact>
    Public Sub DepartmentAddedWithItsCodeIsPickedByTheCodeInto录入()
        Dim ed = Editor(1)
        Fill(ed, "入科科室", "急诊科", "拼音简码", "JZK")
        Press(ed, "TjButton")
        Fill(ed, "入科科室", "呼吸科", "拼音简码", "HXK")
        Press(ed, "TjButton")
        Assert.Equal({"急诊科||JZK", "呼吸科||HXK"}, Rows("SELECT * FROM 入科科室列表"))

        Dim entry As New 录入()
        Dim picker As New Forms.入科科室(entry)
        picker.Show()
        Dim grid = Find(Of DataGridView)(picker, "DGV1")
        Assert.Equal(2, grid.Rows.Count)
        Fill(picker, "CxTB", "jz")
        Assert.Equal({"急诊科"}, grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString))
        Press(picker, "QdButton")
        Assert.Equal("急诊科", Find(Of ComboBox)(entry, "RkksCBB").Text)
        ' Closed, it opens again.
        Assert.False(picker.Visible)
        picker.Show()
        Assert.False(picker.IsDisposed)
        picker.Dispose()
        entry.Dispose()
    End Sub

    <Fact>
    Public Sub DrugKeepsItsDoseAndDDD()
        Dim ed = Editor(7)
        Fill(ed, "药物名称", "头孢曲松", "单剂量", "2", "DDD值", "2", "拼音简码", "TBQS")
        Press(ed, "TjButton")
        ClickRow(Find(Of DataGridView)(ed, "DGV1"), 0)
        Fill(ed, "DDD值", "4")
        Press(ed, "XgButton")
        Assert.Equal({"头孢曲松|2|4|TBQS"}, Rows("SELECT * FROM 药物列表"))
    End Sub

    ''' <summary>
    ''' 查询 shows the 床位数 whose 结束日期 is the latest, also after a date is changed in the editor.
    ''' </summary>
    <Fact>
    Public Sub BedCountOfTheLatestEndDateShowsIn查询()
        Dim ed = Editor(18)
        Fill(ed, "项目", "床位数", "值", "20")
        Find(Of DateTimePicker)(ed, "开始日期").Value = #2023-01-01#
        Find(Of DateTimePicker)(ed, "结束日期").Value = #2023-12-31#
        Press(ed, "TjButton")
        Fill(ed, "值", "24")
        Find(Of DateTimePicker)(ed, "开始日期").Value = #2024-01-01#
        Find(Of DateTimePicker)(ed, "结束日期").Value = #2024-12-31#
        Press(ed, "TjButton")
        ClickRow(Find(Of DataGridView)(ed, "DGV1"), 0)
        Assert.Equal(#2023-12-31#, Find(Of DateTimePicker)(ed, "结束日期").Value.Date)
        Find(Of DateTimePicker)(ed, "结束日期").Value = #2025-12-31#
        Press(ed, "XgButton")
        Assert.Equal({"床位数|20|2023-01-01|2025-12-31", "床位数|24|2024-01-01|2024-12-31"}, Rows("SELECT * FROM 结构数据"))

        Using q As New 查询()
            ' Its backup prompt is answered No.
            Ui.Answering(False, Sub() q.Show())
            Assert.Equal("20", Find(Of Control)(q, "cwsTB").Text)
        End Using
    End Sub

    <Fact>
    Public Sub UserAddedInTheEditorSignsIn()
        Dim ed = Editor(17)
        Fill(ed, "用户名", "张医生", "密码", "zy123", "权限", "医生")
        Press(ed, "TjButton")
        Using login As New 登录()
            login.Show()
            Fill(login, "YhmTB", "张医生", "MmTB", "zy123")
            Press(login, "DlButton")
            Assert.Equal(DialogResult.OK, login.DialogResult)
        End Using
        Assert.Equal({"张医生", "医生"}, {getYhmQx.yhm, getYhmQx.qx})
    End Sub
End Class
