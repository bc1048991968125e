' Lists saved SOFA score rows in DGV1, filtered by name and admission number, and lets the user
' delete, edit, print, export, back up, restore or import them. RowIndex is set by a cell click
' and reset to 0 by each query or delete. Delete, edit and print all read it, and each is guarded
' by RowIndex >= 0 and a non-empty grid. Edit and delete first require that the row's 用户名 equals
' yhm or that qx is "管理员". Printing refills the ReoGrid template from the row's columns 0 to 11,
' and export copies the whole grid into a new Excel workbook through late-bound COM.
Imports System.IO
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Print
Imports System.Drawing.Printing

Namespace Sunny.UI.Demo.Forms
''' <summary>
''' Query screen over the SOFA评分 table. Edit loads the row into the SOFA form that built this
''' screen, or into a new SOFA form when another page built it.
''' </summary>
Public Class S2
    ''' <summary>
    ''' Each constructor fills exactly one of these three form references and leaves the other two
    ''' Nothing; edit creates a SOFA form when SOFA is still Nothing.
    ''' </summary>
    Dim SOFA As SOFA
    Dim 查询 As 查询
    Dim NUTRIC As NUTRIC
    Dim H As New Home
    ''' <summary>
    ''' Index of the row last clicked. It is 0 after load, query and delete, so those leave the
    ''' first row targeted until another cell is clicked.
    ''' </summary>
    Dim RowIndex As Integer
    ''' <summary>
    ''' Score text for organ columns 5 through 10, set and read by the print handler.
    ''' </summary>
    Dim HX, NX, GZ, XH, ZS, SZ As String
    Public Sub New(ByVal form As SOFA)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.SOFA = form
    End Sub
    Public Sub New(ByVal form As 查询)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.查询 = form
    End Sub
    Public Sub New(ByVal form As NUTRIC)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.NUTRIC = form
    End Sub

    ''' <summary>
    ''' Binds the rows that the search boxes select (every row while both are empty; NUTRIC fills
    ''' 住院号 before showing) and loads the print template from the SOFA resource into the hidden
    ''' grid once. It then recounts with 统计, whose count replaces the visible row count set above.
    ''' </summary>
    Private Sub FrmAddClass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGV1.DataSource = LoadClass1()
        DGV1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        DGV1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        ZsLB.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)

        ' The Using block closes the resource stream once ReoGrid has read it.
        Using ms As New MemoryStream(My.Resources.SOFA)
            grid.Load(ms, unvell.ReoGrid.IO.FileFormat.ReoGridFormat)
        End Using
        统计()
    End Sub
    'sql语句
    Function LoadClass() As DataTable
        ' Unlike LoadClass1, this unfiltered loader also forces the grid read-only. Delete,
        ' restore, import and edit reload through it, so after them the grid shows every row
        ' regardless of the search boxes.
        DGV1.ReadOnly = True
        Dim strSql = "SELECT * FROM SOFA评分"
        Dim dt = DBOperate(strSql)
        Return dt
    End Function
    ''' <summary>
    ''' Chooses one of four queries according to which search boxes are filled. Each term is matched
    ''' anywhere in its column with LIKE '%…%', and single quotes are doubled first, so typing ab'c
    ''' searches for '%ab''c%'.
    ''' </summary>
    Function LoadClass1() As DataTable
        Dim strSql = ""
        Dim xm As String = XmTB.Text.Replace("'", "''")
        Dim zyh As String = ZyhTB.Text.Replace("'", "''")
        If XmTB.Text <> "" And ZyhTB.Text = "" Then
            strSql = "select * from SOFA评分 where 姓名 like" & " '%" & xm & "%'"
        End If
        If XmTB.Text = "" And ZyhTB.Text <> "" Then
            strSql = "select * from SOFA评分 where 住院号 like" & " '%" & zyh & "%'"
        End If
        If XmTB.Text <> "" And ZyhTB.Text <> "" Then
            strSql = "select * from SOFA评分 where 姓名 like" & " '%" & xm & "%'and 住院号 like" & " '%" & zyh & "%'"
        End If
        ' Exactly one of the four tests is true for any pair of box values, so strSql always ends
        ' up holding a query.
        If XmTB.Text = "" And ZyhTB.Text = "" Then
            strSql = "SELECT * FROM SOFA评分"
        End If
        Dim dt = DBOperate(strSql)
        Return dt
    End Function
    ''' <summary>
    ''' Counts rows whose column 11 is zero or more and writes that number to ZsLB. Callers run it
    ''' after setting the visible-row count, so its number is the one shown; three rows with column
    ''' 11 values 4, 0 and 7 give 3.
    ''' </summary>
    Private Sub 统计()
        Dim k As Double = 0
        Dim a As Integer = 0
        For a = 0 To DGV1.Rows.Count - 1
            If DGV1.Rows(a).Cells(11).Value >= 0 Then
                k = k + 1
            End If
        Next
        If k = 0 Then
            ZsLB.Text = 0
        Else
            ZsLB.Text = k
        End If
    End Sub
    ''' <summary>
    ''' Rebinding drops the old selection, so RowIndex goes back to the first row.
    ''' </summary>
    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        DGV1.DataSource = LoadClass1()
        RowIndex = 0
        ZsLB.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
    End Sub

    ''' <summary>
    ''' Deletes the row at RowIndex, matched only by its 时间戳 value, so every row sharing that value
    ''' is removed with it.
    ''' </summary>
    Private Sub ScButton_Click(sender As Object, e As EventArgs) Handles ScButton.Click
        If RowIndex >= 0 And DGV1.Rows.Count > 0 Then
            If DGV1.Rows(RowIndex).Cells("用户名").Value = yhm Or qx = "管理员" Then
                Dim strSql As String
                strSql = "DELETE FROM SOFA评分 WHERE 时间戳= '" & Convert.ToString(DGV1.Rows(RowIndex).Cells("时间戳").Value).Replace("'", "''") & "' "
                DBOperate(strSql)
                RowIndex = 0 '清除选中行号
                DGV1.DataSource = LoadClass()
                ShowSuccessTip("成功删除", 1000)
                ZsLB.Text = DGV1.Rows.GetRowCount(DataGridViewElementStates.Visible)
                统计()
            Else
                ShowWarningTip("仅能删除自己录入的数据！", 1000)
                Exit Sub
            End If
        Else
            ShowWarningTip("无数据！")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Records the clicked row only when some row is selected. The loop stops at the first selected
    ''' row by pushing i past the end, but it stores e.RowIndex, the clicked row, rather than i. A
    ''' header click gives -1, which the RowIndex &gt;= 0 guards in delete, edit and print reject.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGV1.CellClick
        Dim i As Integer = DGV1.Rows.Count '获取要删除项的数目  
        For i = 0 To DGV1.Rows.Count - 1   '遍历脚本表格中所有行  —— 起始 i = 0；  终止 DGV1.Rows.Count - 1
            If DGV1.Rows(i).Selected = True Then    '判断第i行是否被选中   
                i = DGV1.Rows.Count + 1 '设置便跳出循环的条件  
                RowIndex = e.RowIndex   '获取选中行的行标
            End If
        Next
    End Sub

    ''' <summary>
    ''' Every keystroke reruns the query through CxButton, then focus is put back on this box so
    ''' typing can continue.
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
    ''' Enter reruns the same query even when the text hasn't changed.
    ''' </summary>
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

#Region "数据备份"
    ''' <summary>
    ''' Restores by copying the backup SOFA.mdb from the documents folder over the program's
    ''' database\SOFA.mdb. Nothing is copied unless the backup exists and the user confirms after
    ''' seeing its last write time.
    ''' </summary>
    Private Sub HfButton_Click(sender As Object, e As EventArgs)
        Dim DataPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\ICU质控软件数据备份\" ' 指定用户目录下的文件夹路径
        Dim DataPath1 As New DirectoryInfo(DataPath)
        Dim Example1 As String = Application.StartupPath & "\database\SOFA.mdb" ' 第1参数指定复制的源文件路径，第2参数指定目的地文件路径
        Dim Example2 As String = DataPath & "SOFA.mdb" ' 第1参数指定复制的源文件路径，第2参数指定目的地文件路径
        Dim File1 As New System.IO.FileInfo(Example1)
        Dim File2 As New System.IO.FileInfo(Example2)
        If File2.Exists = False Then
            ShowWarningDialog("没有在 我的文档\ICU质控软件数据备份\ 中发现可以恢复的数据库！")
            Exit Sub
        End If
        If ShowAskDialog("数据库备份地址：我的文档\ICU质控软件数据备份\" & vbCrLf &
"数据库备份文件名：sofa.mdb" & vbCrLf &
"待恢复的数据库备份时间:" & File2.LastWriteTime & vbCrLf & vbCrLf &
"恢复数据库会丢失最近的数据，确定要恢复备份文件吗？") Then
            FileIO.FileSystem.CopyFile _
          (Example2, Example1, overwrite:=True)
            ShowSuccessTip("成功恢复数据库！", 1000)
            ' The grid is reloaded from the restored file and recounted.
            DGV1.DataSource = LoadClass()
            统计()
        End If
    End Sub

    ''' <summary>
    ''' Backs up in the opposite direction, creating the backup folder first if it is absent. An
    ''' existing backup is replaced only after the user confirms, and declining leaves it untouched.
    ''' </summary>
    Private Sub BfButton_Click(sender As Object, e As EventArgs)
        Dim DataPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\ICU质控软件数据备份\" ' 指定用户目录下的文件夹路径
        Dim DataPath1 As New DirectoryInfo(DataPath)
        If DataPath1.Exists = False Then
            FileIO.FileSystem.CreateDirectory(DataPath)
        End If
        Dim Example1 As String = Application.StartupPath & "\database\SOFA.mdb" ' 第1参数指定复制的源文件路径，第2参数指定目的地文件路径
        Dim Example2 As String = DataPath & "SOFA.mdb" ' 第1参数指定复制的源文件路径，第2参数指定目的地文件路径
        Dim File1 As New System.IO.FileInfo(Example1)
        Dim File2 As New System.IO.FileInfo(Example2)
        If File2.Exists = True Then
            If ShowAskDialog("数据库备份文件已经存在" & vbCrLf &
"数据库备份地址：我的文档\ICU质控软件数据备份\" & vbCrLf &
"数据库备份文件名：sofa.mdb" & vbCrLf &
"备份时间:" & File2.LastWriteTime & vbCrLf &
"是否替换？") = True Then
            Else
                Exit Sub
            End If
        End If
        FileIO.FileSystem.CopyFile _
          (Example1, Example2, overwrite:=True)
        ShowSuccessTip("数据库备份成功！", 1000)
    End Sub

    ''' <summary>
    ''' Merges a database placed at c:/SOFA.mdb into the program's own SOFA评分 table, then collapses
    ''' rows that are identical in every column into one.
    ''' </summary>
    Private Sub DrButton_Click(sender As Object, e As EventArgs)
        Dim DataPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\ICU质控软件数据备份\" ' 指定用户目录下的文件夹路径
        Dim Example1 As String = "c:/SOFA.mdb" ' 第1参数指定复制的源文件路径，第2参数指定目的地文件路径
        Dim File1 As New System.IO.FileInfo(Example1)
        If File1.Exists = False Then
            ShowWarningDialog("没有发现可以导入的数据库！" & vbCrLf &
                         "请复制其它数据库文件(sofa.mdb)并放在C盘根目录下！")
            Exit Sub
        End If
        If ShowAskDialog("导入后会以添加的形式加入现有的数据中？" & vbCrLf &
"需导入的数据库最后修改时间:" & File1.LastWriteTime & vbCrLf &
 "确定要导入到新的数据库中吗？") = True Then
            Dim strsql As String
            ' Step one appends all imported rows, duplicates included.
            strsql = "insert into .\database\SOFA.mdb.SOFA评分 Select * From C:\SOFA.mdb.SOFA评分"
            DBOperate(strsql)
            Dim strsql2 As String
            ' The distinct copy must be taken before the delete below, because it is the only copy
            ' of the data until the table is refilled. For example, an existing row R plus
            ' imported R and S give R, R, S, which SELECT DISTINCT reduces to R and S.
            strsql2 = "Select distinct * into .\database\SOFA.mdb.临时表 from .\database\SOFA.mdb.SOFA评分"
            DBOperate(strsql2)
            Dim strsql4 As String
            strsql4 = "delete from .\database\SOFA.mdb.SOFA评分"
            DBOperate(strsql4)
            Dim strsql3 As String
            strsql3 = "insert into .\database\SOFA.mdb.SOFA评分 Select * From .\database\SOFA.mdb.临时表"
            DBOperate(strsql3)
            Dim strsql5 As String
            ' Dropping 临时表 lets the next import create it again with SELECT INTO.
            strsql5 = "DROP TABLE .\database\SOFA.mdb.临时表"
            DBOperate(strsql5)
            DGV1.DataSource = LoadClass()
            ShowSuccessTip("成功导入数据库,已自动删除完全重复的数据记录！", 1000)
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Checks ownership as delete does, then shows the SOFA form. It clears the name, number, age
    ''' and date fields, all thirty option buttons and TB1 to TB6, so nothing from an earlier entry
    ''' remains before the row is copied in.
    ''' </summary>
    Private Sub XgButton_Click(sender As Object, e As EventArgs) Handles XgButton.Click
        If RowIndex >= 0 And DGV1.Rows.Count > 0 Then
            If DGV1.Rows(RowIndex).Cells("用户名").Value = yhm Or qx = "管理员" Then
                If SOFA Is Nothing Then SOFA = New SOFA()
                SOFA.Show()
                SOFA.XmTB.Text = ""
                SOFA.ZyhTB.Text = ""
                SOFA.NlTB.Text = ""
                SOFA.PgrqDTP.Value = Now
                SOFA.RB1a.Checked = False
                SOFA.RB1b.Checked = False
                SOFA.RB1c.Checked = False
                SOFA.RB1d.Checked = False
                SOFA.RB1e.Checked = False
                SOFA.RB2a.Checked = False
                SOFA.RB2b.Checked = False
                SOFA.RB2c.Checked = False
                SOFA.RB2d.Checked = False
                SOFA.RB2e.Checked = False
                SOFA.RB3a.Checked = False
                SOFA.RB3b.Checked = False
                SOFA.RB3c.Checked = False
                SOFA.RB3d.Checked = False
                SOFA.RB3e.Checked = False
                SOFA.RB4a.Checked = False
                SOFA.RB4b.Checked = False
                SOFA.RB4c.Checked = False
                SOFA.RB4d.Checked = False
                SOFA.RB4e.Checked = False
                SOFA.RB5a.Checked = False
                SOFA.RB5b.Checked = False
                SOFA.RB5c.Checked = False
                SOFA.RB5d.Checked = False
                SOFA.RB5e.Checked = False
                SOFA.RB6a.Checked = False
                SOFA.RB6b.Checked = False
                SOFA.RB6c.Checked = False
                SOFA.RB6d.Checked = False
                SOFA.RB6e.Checked = False
                SOFA.TB1.Text = ""
                SOFA.TB2.Text = ""
                SOFA.TB3.Text = ""
                SOFA.TB4.Text = ""
                SOFA.TB5.Text = ""
                SOFA.TB6.Text = ""
                ' The save button is relabelled for updating, and the return button is shown as
                ' cancel.
                SOFA.BcButton.Text = "更新"
                SOFA.FhButton.Visible = True
                SOFA.FhButton.Text = "取消"
                SOFA.XmTB.Text = DGV1.Rows(RowIndex).Cells(0).Value.ToString
                SOFA.ZyhTB.Text = DGV1.Rows(RowIndex).Cells(1).Value.ToString
                SOFA.NlTB.Text = DGV1.Rows(RowIndex).Cells(2).Value.ToString
                SOFA.ChTB.Text = DGV1.Rows(RowIndex).Cells(3).Value.ToString
                ' The date column's text is converted implicitly to the picker's date value.
                SOFA.PgrqDTP.Value = DGV1.Rows(RowIndex).Cells(4).Value.ToString
                SOFA.ZfTB.Text = ""
                ' Columns 5 to 10 feed the button groups in the order RB1, RB4, RB2, RB5, RB3,
                ' RB6. Each text value is compared numerically, so 0 to 4 check buttons a to e,
                ' and any other value leaves that group unchecked.
                If DGV1.Rows(RowIndex).Cells(5).Value.ToString = 0 Then
                    SOFA.RB1a.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(5).Value.ToString = 1 Then
                    SOFA.RB1b.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(5).Value.ToString = 2 Then
                    SOFA.RB1c.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(5).Value.ToString = 3 Then
                    SOFA.RB1d.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(5).Value.ToString = 4 Then
                    SOFA.RB1e.Checked = True
                End If
                If DGV1.Rows(RowIndex).Cells(6).Value.ToString = 0 Then
                    SOFA.RB4a.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(6).Value.ToString = 1 Then
                    SOFA.RB4b.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(6).Value.ToString = 2 Then
                    SOFA.RB4c.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(6).Value.ToString = 3 Then
                    SOFA.RB4d.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(6).Value.ToString = 4 Then
                    SOFA.RB4e.Checked = True
                End If
                If DGV1.Rows(RowIndex).Cells(7).Value.ToString = 0 Then
                    SOFA.RB2a.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(7).Value.ToString = 1 Then
                    SOFA.RB2b.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(7).Value.ToString = 2 Then
                    SOFA.RB2c.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(7).Value.ToString = 3 Then
                    SOFA.RB2d.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(7).Value.ToString = 4 Then
                    SOFA.RB2e.Checked = True
                End If
                If DGV1.Rows(RowIndex).Cells(8).Value.ToString = 0 Then
                    SOFA.RB5a.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(8).Value.ToString = 1 Then
                    SOFA.RB5b.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(8).Value.ToString = 2 Then
                    SOFA.RB5c.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(8).Value.ToString = 3 Then
                    SOFA.RB5d.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(8).Value.ToString = 4 Then
                    SOFA.RB5e.Checked = True
                End If
                If DGV1.Rows(RowIndex).Cells(9).Value.ToString = 0 Then
                    SOFA.RB3a.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(9).Value.ToString = 1 Then
                    SOFA.RB3b.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(9).Value.ToString = 2 Then
                    SOFA.RB3c.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(9).Value.ToString = 3 Then
                    SOFA.RB3d.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(9).Value.ToString = 4 Then
                    SOFA.RB3e.Checked = True
                End If
                If DGV1.Rows(RowIndex).Cells(10).Value.ToString = 0 Then
                    SOFA.RB6a.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(10).Value.ToString = 1 Then
                    SOFA.RB6b.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(10).Value.ToString = 2 Then
                    SOFA.RB6c.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(10).Value.ToString = 3 Then
                    SOFA.RB6d.Checked = True
                ElseIf DGV1.Rows(RowIndex).Cells(10).Value.ToString = 4 Then
                    SOFA.RB6e.Checked = True
                End If
                ' An empty 时间戳 gets a fresh one built from the current time, down to
                ' ten-thousandths of a second.
                If DGV1.Rows(RowIndex).Cells("时间戳").Value.ToString <> "" Then
                    SOFA.HC3TB.Text = DGV1.Rows(RowIndex).Cells("时间戳").Value.ToString '只用更新时不会重复保存同一条时间戳记录。
                Else
                    SOFA.HC3TB.Text = Now.ToString("yyyyMMddHHmmssffff")
                End If
                ' The grid is reloaded before this screen closes, which leaves the SOFA form to
                ' finish the edit.
                DGV1.DataSource = LoadClass()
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
    ''' Fills the SOFA template sheet from the selected row and opens a print preview. Each organ
    ''' has a five-row block: HX at D6, NX at I6, GZ at D14, XH at I14, ZS at D22, SZ at I22. Column
    ''' 11 goes to C28, column 4 to G30, and A1 takes the hospital name as saved when printing.
    ''' </summary>
    Private Sub DyButton_Click(sender As Object, e As EventArgs) Handles DyButton.Click
        '检测系统是否已安装打印机
        If PrinterSettings.InstalledPrinters.Count <= 0 Then
            ShowWarningDialog("当前系统未安装打印，无法使用打印功能")
            Return
        End If
        ' Each print starts from the blank template, so no earlier print's option cells stay.
        Using ms As New MemoryStream(My.Resources.SOFA)
            grid.Load(ms, unvell.ReoGrid.IO.FileFormat.ReoGridFormat)
        End Using
        Dim sheet As Worksheet = grid.CurrentWorksheet
        ' Without a usable row, the blank template is still previewed.
        If RowIndex >= 0 And DGV1.Rows.Count > 0 Then '查询
            sheet.SetCellData(New CellPosition("A1"), New Home().YyTB.Text)
            ' B3, E3 and I3 take columns 0, 1 and 3 as they are, while G3 gets column 2 with 岁
            ' appended.
            sheet.SetCellData(New CellPosition("B3"), DGV1.Rows(RowIndex).Cells(0).Value)
            sheet.SetCellData(New CellPosition("E3"), DGV1.Rows(RowIndex).Cells(1).Value)
            sheet.SetCellData(New CellPosition("G3"), DGV1.Rows(RowIndex).Cells(2).Value & "岁")
            sheet.SetCellData(New CellPosition("I3"), DGV1.Rows(RowIndex).Cells(3).Value)


            ' Val turns the cell into a number and back into text, and the string is then compared
            ' numerically. A score of 3 therefore lands in D9, the fourth row of its block, and
            ' any value other than 1 to 4, including 0, goes to the block's first row, D6.
            HX = Val(DGV1.Rows(RowIndex).Cells(5).Value).ToString
            If HX = 1 Then
                sheet.SetCellData(New CellPosition("D7"), HX) 'SetCellData(row, column, value)方法设置表格的值。
            ElseIf HX = 2 Then
                sheet.SetCellData(New CellPosition("D8"), HX)
            ElseIf HX = 3 Then
                sheet.SetCellData(New CellPosition("D9"), HX)
            ElseIf HX = 4 Then
                sheet.SetCellData(New CellPosition("D10"), HX)
            Else
                sheet.SetCellData(New CellPosition("D6"), HX)
            End If

            NX = Val(DGV1.Rows(RowIndex).Cells(6).Value).ToString
            If NX = 1 Then
                sheet.SetCellData(New CellPosition("I7"), NX)
            ElseIf NX = 2 Then
                sheet.SetCellData(New CellPosition("I8"), NX)
            ElseIf NX = 3 Then
                sheet.SetCellData(New CellPosition("I9"), NX)
            ElseIf NX = 4 Then
                sheet.SetCellData(New CellPosition("I10"), NX)
            Else
                sheet.SetCellData(New CellPosition("I6"), NX)
            End If

            GZ = Val(DGV1.Rows(RowIndex).Cells(7).Value).ToString
            If GZ = 1 Then
                sheet.SetCellData(New CellPosition("D15"), GZ)
            ElseIf GZ = 2 Then
                sheet.SetCellData(New CellPosition("D16"), GZ)
            ElseIf GZ = 3 Then
                sheet.SetCellData(New CellPosition("D17"), GZ)
            ElseIf GZ = 4 Then
                sheet.SetCellData(New CellPosition("D18"), GZ)
            Else
                sheet.SetCellData(New CellPosition("D14"), GZ)
            End If

            XH = Val(DGV1.Rows(RowIndex).Cells(8).Value).ToString
            If XH = 1 Then
                sheet.SetCellData(New CellPosition("I15"), XH)
            ElseIf XH = 2 Then
                sheet.SetCellData(New CellPosition("I16"), XH)
            ElseIf XH = 3 Then
                sheet.SetCellData(New CellPosition("I17"), XH)
            ElseIf XH = 4 Then
                sheet.SetCellData(New CellPosition("I18"), XH)
            Else
                sheet.SetCellData(New CellPosition("I14"), XH)
            End If

            ZS = Val(DGV1.Rows(RowIndex).Cells(9).Value).ToString
            If ZS = 1 Then
                sheet.SetCellData(New CellPosition("D23"), ZS)
            ElseIf ZS = 2 Then
                sheet.SetCellData(New CellPosition("D24"), ZS)
            ElseIf ZS = 3 Then
                sheet.SetCellData(New CellPosition("D25"), ZS)
            ElseIf ZS = 4 Then
                sheet.SetCellData(New CellPosition("D26"), ZS)
            Else
                sheet.SetCellData(New CellPosition("D22"), ZS)
            End If

            SZ = Val(DGV1.Rows(RowIndex).Cells(10).Value).ToString
            If SZ = 1 Then
                sheet.SetCellData(New CellPosition("I23"), SZ)
            ElseIf SZ = 2 Then
                sheet.SetCellData(New CellPosition("I24"), SZ)
            ElseIf SZ = 3 Then
                sheet.SetCellData(New CellPosition("I25"), SZ)
            ElseIf SZ = 4 Then
                sheet.SetCellData(New CellPosition("I26"), SZ)
            Else
                sheet.SetCellData(New CellPosition("I22"), SZ)
            End If

            sheet.SetCellData(New CellPosition("C28"), DGV1.Rows(RowIndex).Cells(11).Value)
            sheet.SetCellData(New CellPosition("G30"), DGV1.Rows(RowIndex).Cells(4).Value)
        End If

        ' The printable range is set to the cells that the template and the filled data use.
        Dim session As PrintSession = sheet.CreatePrintSession()

        ' 定义打印预览对话框，显示对应的打印文档
        Dim priview As New PrintPreviewDialog

        ' 定义需要打印的表格范围
        sheet.PrintableRange = sheet.UsedRange

        ' 指定打印会话实例下的打印文档
        priview.Document = session.PrintDocument

        ' The preview opens at the screen's top-left, 680 by 880 pixels, at 100% zoom, and is
        ' disposed once the modal dialog closes.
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
    ''' On Error Resume Next covers the whole handler, so a failed CreateObject only sets Err, and
    ''' that is how a missing Excel is detected. The probe instance is quit at once, and a second
    ''' instance does the export.
    ''' </summary>
    Private Sub DcButton_Click(sender As Object, e As EventArgs) Handles DcButton.Click
        On Error Resume Next
        Dim ojbExcel As Object
        ojbExcel = CreateObject("Excel.Application")
        If Err.Number <> 0 Then
            Err.Clear()
            ShowWarningDialog("本机没有安装Excel，如想使用Excel相关功能，需安装有Microsoft Excel才行！")
            ojbExcel = Nothing
            Exit Sub
        End If
        ojbExcel.Quit()
        ' An empty grid stops here, before any workbook is created.
        If DGV1.Rows.Count <= 0 Then
            ShowWarningTip("无数据，无需导出！", 1000)
            Exit Sub
        End If

        Dim objExcel, objWorkBook, objWorkSheet
        Dim iColCount, x, y As Integer
        objExcel = CreateObject("Excel.Application")
        objWorkBook = objExcel.workbooks.add
        objWorkSheet = objWorkBook.worksheets(1)

        '添加Excel标题   
        For iColCount = 1 To DGV1.Columns.Count
            ' Row 1 takes the column headers. Excel cells count from 1 and grid columns from 0,
            ' hence iColCount - 1.
            objWorkSheet.cells(1, iColCount) = DGV1.Columns(iColCount - 1).HeaderCell.Value
        Next

        '定义一个数组ExcelArr()用于存放要导出到excel的数据  
        Dim ExcelArr(DGV1.Rows.Count - 1, DGV1.Columns.Count - 1)
        ' Data goes into a 0-based array, with Guid values as text, so it can be written in one
        ' range assignment. For 3 rows and 12 columns, ExcelArr is (2, 11), and A2 resized to 3 by
        ' 12 covers A2:L4.
        For x = 1 To DGV1.Rows.Count '导出Gridview的数据
            For y = 1 To DGV1.Columns.Count
                If DGV1(y - 1, x - 1).Value.GetType().ToString() <> "System.Guid" Then
                    ExcelArr(x - 1, y - 1) = DGV1(y - 1, x - 1).Value
                Else
                    ExcelArr(x - 1, y - 1) = DGV1(y - 1, x - 1).Value.ToString()
                End If
            Next
        Next

        objWorkSheet.range("A2").Resize(DGV1.Rows.Count, DGV1.Columns.Count).Value = ExcelArr

        '设置列宽自适应  
        objWorkSheet.Cells.EntireColumn.AutoFit()
        ' The sheet is named after the SOFA form's PgrqDTP date, written as eight digits: year,
        ' month, day.
        objWorkSheet.Name = SOFA.PgrqDTP.Value.ToString("yyyyMMdd") ' 'work工作表命名excel表名  
        ' Excel is left open and visible for the user; only the references held here are released.
        objExcel.visible = True
        objWorkSheet = Nothing
        objExcel = Nothing

    End Sub
#End Region
End Class
End Namespace
