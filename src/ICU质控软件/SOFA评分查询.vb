' Lists the rows of the SOFA评分 table in DataGridView1 and works on them: it filters by name or
' 住院号, deletes by 住院号, backs up, restores and imports the SOFA.mdb file, prints one row onto a
' ReoGrid template, and exports the grid to Excel. Every database action passes a SQL string to
' DBOperation3.DBOperate and rebinds the DataTable it returns. RowIndex is the state shared
' between handlers. Cell clicks set it, and searches and deletes reset it. Delete and print both
' read it to pick their row. Label5 is refreshed with a record count after each reload.
Imports System.IO
Imports System.IO.File
Imports System.Drawing.Printing
Imports System.Data
Imports System.Data.OleDb

Namespace ICU质控软件
Public Class SOFA评分查询
    ''' <summary>
    ''' Starts at 0, because that is the Integer default, so delete and print act on the first row
    ''' before any click. A search sets it to -1, which blocks both until a row is clicked again.
    ''' </summary>
    Dim RowIndex As Integer             '定义DataGridView1行的数字变量()
    ''' <summary>
    ''' Only DyButton_Click uses these. It fills them with the Val of grid columns 5 to 10 in turn,
    ''' and each value then picks a template cell.
    ''' </summary>
    Dim HX, NX, GZ, XH, ZS, SZ As String '血小板数（-999，停用，9999,漏填）
    ''' <summary>
    ''' Loads every record and shows the visible row count. It then fills the grid control from the
    ''' SOFA template resource. If Form1.BBCheckBox is checked, 统计 replaces Label5 with a filtered
    ''' count; otherwise Label11 is shown instead.
    ''' </summary>
    Private Sub FrmAddClass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = LoadClass()                  '加载数据到DataGridView；1
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells                 '自动调整所有列为内部数据决定
        DataGridView1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing             '默认为EnableResizing,设置为DisableResizing使行高定死

        ' The Integer row count is converted implicitly to the label's text.
        Label5.Text = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Visible)           '“查询到的记录总数量”

        Using ms As New MemoryStream(My.Resources.SOFA)
            grid.Load(ms, unvell.ReoGrid.IO.FileFormat.ReoGridFormat)
        End Using
        If Form1.BBCheckBox.Checked = False Then
            Label11.Visible = True
        Else
            统计()
        End If
    End Sub
    ''' <summary>
    ''' Besides returning the full table, this also sets the grid to read-only, so every full reload
    ''' reapplies that setting.
    ''' </summary>
    Public Function LoadClass() As DataTable                    '加载所有数据
        DataGridView1.ReadOnly = True                           '禁止编辑DataGridView
        Dim sql As String = "SELECT * FROM SOFA评分"
        Dim ds As DataTable = DBOperation3.DBOperate(sql)
        Return ds
    End Function
    ''' <summary>
    ''' The four conditions cover the four empty/non-empty combinations of the two boxes and exclude
    ''' each other, so exactly one assignment of sql runs. Doubling single quotes keeps a typed
    ''' apostrophe inside the SQL literal. For example, XmTB "张" with an empty ZyhTB gives 姓名 like
    ''' '%张%'.
    ''' </summary>
    Public Function LoadClass1() As DataTable               '加载指定查询数据
        Dim sql As String = ""
        If XmTB.Text <> "" And ZyhTB.Text = "" Then          '按姓名查找
            sql = "select * from SOFA评分 where 姓名 like '%" & XmTB.Text.Replace("'", "''") & "%'"
        End If
        If XmTB.Text = "" And ZyhTB.Text <> "" Then          '住院号查找
            sql = "select * from SOFA评分 where 住院号 like '%" & ZyhTB.Text.Replace("'", "''") & "%'"
        End If
        If XmTB.Text <> "" And ZyhTB.Text <> "" Then        '姓名和住院号模糊查找
            sql = "select * from SOFA评分 where 姓名 like '%" & XmTB.Text.Replace("'", "''") & "%'and 住院号 like '%" & ZyhTB.Text.Replace("'", "''") & "%'"
        End If
        If XmTB.Text = "" And ZyhTB.Text = "" Then          '两个都为空
            sql = "SELECT * FROM SOFA评分"
        End If

        Dim ds As DataTable = DBOperation3.DBOperate(sql)
        Return ds
    End Function
    ''' <summary>
    ''' Counts only the rows whose column 11 value is 0 or more. Following the field note above, a
    ''' row holding -999 is left out, while 9999 is still counted. The result overwrites the plain
    ''' row count in Label5.
    ''' </summary>
    Private Sub 统计()
        Dim qy As Double = 0.0
        Dim i As Integer = 0
        For i = 0 To DataGridView1.Rows.Count - 1          '计算数据行总数
            If DataGridView1.Rows(i).Cells(11).Value >= 0 Then
                qy += 1
            End If
        Next i
        If qy = 0 Then  '若查询到结果数量 = 0，即查询结果为空！
            Label5.Text = 0
        Else
            Label5.Text = qy
        End If
    End Sub
    ''' <summary>
    ''' RowIndex is reset here so that an index from the previous result set cannot point at a
    ''' different row of the new one.
    ''' </summary>
    Private Sub CxButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CxButton.Click
        DataGridView1.DataSource = LoadClass1()                    '加载查询数据
        RowIndex = -1
        Label5.Text = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Visible)           '“查询到的记录总数量”
    End Sub
    ''' <summary>
    ''' Deletes every row carrying this 住院号, not just the clicked one. It shows the success message
    ''' and returns True without checking the result of DBOperate.
    ''' </summary>
    Public Function Del_Record(ByVal str As String) As Boolean                  '删除记录
        Dim sql As String = "DELETE FROM SOFA评分 WHERE 住院号='" & str.Replace("'", "''") & "'"
        DBOperation3.DBOperate(sql)
        MsgBox("成功删除", MsgBoxStyle.Exclamation, "消息框")
        Return True
    End Function
    Private Sub ScButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScButton.Click
        ' Both conditions are evaluated, because And does not short-circuit. A RowIndex of -1
        ' after a search skips the whole delete.
        If RowIndex >= 0 And DataGridView1.Rows.Count > 0 Then '如果有数据才删除，防止报错
            Dim ZYNo As String                          '读取住院号。PatientNo
            ' Column 1 holds the 住院号, the same cell that printing writes to E3. It is trimmed
            ' before being used as the delete key.
            ZYNo = Trim(DataGridView1.Rows(RowIndex).Cells(1).Value)
            Del_Record(ZYNo)                             '删除该住院号的记录
            ' Clearing ZyhTB raises TextChanged, which runs a filtered search and sets RowIndex to
            ' -1. The next line then reloads all rows, even if XmTB still holds text.
            ZyhTB.Text = ""                          '删除后清空PatientNo，否则联动有BUG
            DataGridView1.DataSource = LoadClass()                        '加载全部数据
            ' After the reload the first row becomes the target, so a second delete or print
            ' without a click acts on row 0.
            RowIndex = 0                        '刚删除时DataGridView1第一行为0，（后续需要+1）
            Label5.Text = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Visible)           '“查询到的记录总数量”
            统计()
        End If
    End Sub
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim I As Integer
        I = DataGridView1.Rows.Count
        For I = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(I).Selected Then
                I = DataGridView1.Rows.Count + 1
                RowIndex = e.RowIndex
            End If
        Next
    End Sub
    ''' <summary>
    ''' Shared by both boxes, so every keystroke in either one reruns the search.
    ''' </summary>
    Private Sub XmTB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XmTB.TextChanged, ZyhTB.TextChanged
        CxButton.PerformClick()
    End Sub
    Private Sub XmTB_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles XmTB.KeyDown, ZyhTB.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            CxButton.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Restoring copies the backup from Documents\ICU质控软件数据备份\SOFA.mdb over the application's
    ''' database\SOFA.mdb, with overwrite on. This discards the current data, which is why the user
    ''' must confirm with Yes first.
    ''' </summary>
    Private Sub HfButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HfButton.Click
        Dim directoryName As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\ICU质控软件数据备份\"
        Dim directoryInfo1 As New DirectoryInfo(directoryName)
        Dim sourceFileName As String = Application.StartupPath() & "\database\SOFA.mdb"
        Dim destFileName As String = directoryName & "SOFA.mdb"
        Dim fiA As New IO.FileInfo(sourceFileName)
        Dim fiB As New IO.FileInfo(destFileName)
        If fiB.Exists = False Then
            Call MsgBox("没有在 我的文档\ICU质控软件数据备份\ 中发现可以恢复的数据库！", vbCritical + vbOKOnly, "提示")
        Else
            Dim result1 As Integer = MsgBox("数据库备份地址：我的文档\" & "ICU质控软件数据备份\" & vbNewLine & "数据库备份文件名：SOFA.mdb" & vbNewLine & "待恢复的数据库备份时间:" & fiB.LastWriteTime & vbNewLine & vbNewLine & "恢复数据库会丢失最近的数据，确定要恢复备份文件吗？", vbQuestion + vbYesNo, "确认")
            If result1 = vbYes Then
                FileIO.FileSystem.CopyFile(destFileName, sourceFileName, True)
                Call MsgBox("成功恢复数据库！", vbInformation + vbOKOnly, "提示")
                DataGridView1.DataSource = LoadClass()                        '加载全部数据
                统计()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Creates the backup folder if it is missing. It asks before replacing an existing backup, and
    ''' answering No leaves the old file untouched.
    ''' </summary>
    Private Sub BfButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BfButton.Click
        Dim directoryName As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\ICU质控软件数据备份\"
        Dim directoryInfo1 As New DirectoryInfo(directoryName)
        If directoryInfo1.Exists = False Then
            FileIO.FileSystem.CreateDirectory(directoryName) '创建文件夹
        End If

        '定义源文件和目标文件
        Dim sourceFileName As String = Application.StartupPath() & "\database\SOFA.mdb"
        Dim destFileName As String = directoryName & "SOFA.mdb"
        Dim fiA As New IO.FileInfo(sourceFileName)
        Dim fiB As New IO.FileInfo(destFileName)
        If fiB.Exists = True Then
            Dim result1 As Integer = MsgBox("数据库备份文件已经存在" & vbNewLine & "数据库备份地址：我的文档\" & "ICU质控软件数据备份\" & vbNewLine & "数据库备份文件名：SOFA.mdb" & vbNewLine & "备份时间:" & fiB.LastWriteTime & vbNewLine & "是否替换？", MsgBoxStyle.YesNo, "警告")
            If result1 = vbNo Then Exit Sub
        End If

        ' Overwrite is passed as True, because reaching this line with an existing file means the
        ' user already agreed to replace it.
        FileIO.FileSystem.CopyFile(sourceFileName, destFileName, True)
        Call MsgBox("数据库备份成功")
    End Sub
    ''' <summary>
    ''' Importing requires the file C:\SOFA.mdb. Its SOFA评分 rows are appended, and the table is then
    ''' deduplicated through a temporary table.
    ''' </summary>
    Private Sub DrButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrButton.Click
        Dim directoryName As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\ICU质控软件数据备份\"
        '定义待导入的数据库路径
        Dim sourceFileName As String = "c:/SOFA.mdb"
        Dim fiC As New IO.FileInfo(sourceFileName)
        If fiC.Exists = False Then
            Call MsgBox("没有发现可以导入的数据库！" & vbNewLine & "请复制其它数据库文件(sofa.mdb)并放在C盘根目录下！", vbCritical + vbOKOnly, "提示")
        Else
            Dim result1 As Integer = MsgBox("导入后会以添加的形式加入现有的数据中？" & vbNewLine & "需导入的数据库最后修改时间:" & fiC.LastWriteTime & vbNewLine & "确定要导入到新的数据库中吗？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "确认")
            If result1 = vbYes Then
                '导入数据库SOFA评分内容
                Dim sql, sql1, sql2, sql3, sql4 As String
                ' Appends every imported row. A record present in both databases now appears
                ' twice.
                sql = "insert into [.\database\SOFA.mdb].SOFA评分 Select * From [C:\SOFA.mdb].SOFA评分"

                DBOperation3.DBOperate(sql)
                ' SELECT DISTINCT copies one instance of each set of rows identical in every
                ' column into 临时表. Rows that differ in any field, even with the same 住院号, all
                ' survive. Duplicates that existed before the import collapse too.
                sql1 = "Select distinct * into [.\database\SOFA.mdb].临时表 from [.\database\SOFA.mdb].SOFA评分"
                DBOperation3.DBOperate(sql1)
                sql2 = "delete from [.\database\SOFA.mdb].SOFA评分"
                DBOperation3.DBOperate(sql2)
                sql3 = "insert into [.\database\SOFA.mdb].SOFA评分 Select * From [.\database\SOFA.mdb].临时表"
                DBOperation3.DBOperate(sql3)
                ' Dropping 临时表 lets the next import's SELECT INTO create it again, since that
                ' statement needs the table not to exist.
                sql4 = "DROP TABLE [.\database\SOFA.mdb].临时表"
                DBOperation3.DBOperate(sql4)
                DataGridView1.DataSource = LoadClass()                        '加载全部数据
                Call MsgBox("成功导入数据库,已自动删除完全重复的数据记录！", vbInformation + vbOKOnly, "提示")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reloading the template first clears any values written by an earlier print. It only fills
    ''' the sheet when a row is chosen; otherwise the blank template is previewed.
    ''' </summary>
    Private Sub DyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DyButton.Click
        If PrinterSettings.InstalledPrinters.Count <= 0 Then
            MsgBox("当前系统未安装打印，无法使用打印功能", MsgBoxStyle.Exclamation, "提示")
            Return
        End If
        Using ms As New MemoryStream(My.Resources.SOFA)
            grid.Load(ms, unvell.ReoGrid.IO.FileFormat.ReoGridFormat)
        End Using
        Dim sh As unvell.ReoGrid.Worksheet = grid.CurrentWorksheet
        If RowIndex >= 0 And DataGridView1.Rows.Count > 0 Then
            ' Reads the hospital name from the default instance of the SOFA评分 form.
            sh.SetCellData(New unvell.ReoGrid.CellPosition("A1"), [SOFA评分].YyTB.Text)
            sh.SetCellData(New unvell.ReoGrid.CellPosition("B3"), DataGridView1.Rows(RowIndex).Cells(0).Value)
            sh.SetCellData(New unvell.ReoGrid.CellPosition("E3"), DataGridView1.Rows(RowIndex).Cells(1).Value)
            sh.SetCellData(New unvell.ReoGrid.CellPosition("G3"), DataGridView1.Rows(RowIndex).Cells(2).Value & "岁")
            sh.SetCellData(New unvell.ReoGrid.CellPosition("I3"), DataGridView1.Rows(RowIndex).Cells(3).Value)
            ' Each organ score goes into one of five stacked cells in its block. Values 1 to 4 map
            ' to the first four rows, and anything else lands in the fifth. For example, HX 3 goes
            ' to D8, while 0, an empty cell (Val gives 0) or -999 all go to D10.
            HX = Val(DataGridView1.Rows(RowIndex).Cells(5).Value).ToString()
            If CType(HX, Double) = 1 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D6"), HX)
            ElseIf CType(HX, Double) = 2 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D7"), HX)
            ElseIf CType(HX, Double) = 3 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D8"), HX)
            ElseIf CType(HX, Double) = 4 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D9"), HX)
            Else
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D10"), HX)
            End If
            ' Same five-way placement, in column I, rows 6 to 10.
            NX = Val(DataGridView1.Rows(RowIndex).Cells(6).Value).ToString()
            If CType(NX, Double) = 1 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I6"), NX)
            ElseIf CType(NX, Double) = 2 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I7"), NX)
            ElseIf CType(NX, Double) = 3 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I8"), NX)
            ElseIf CType(NX, Double) = 4 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I9"), NX)
            Else
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I10"), NX)
            End If
            ' Same placement, in column D, rows 14 to 18.
            GZ = Val(DataGridView1.Rows(RowIndex).Cells(7).Value).ToString()
            If CType(GZ, Double) = 1 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D14"), GZ)
            ElseIf CType(GZ, Double) = 2 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D15"), GZ)
            ElseIf CType(GZ, Double) = 3 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D16"), GZ)
            ElseIf CType(GZ, Double) = 4 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D17"), GZ)
            Else
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D18"), GZ)
            End If
            ' Same placement, in column I, rows 14 to 18.
            XH = Val(DataGridView1.Rows(RowIndex).Cells(8).Value).ToString()
            If CType(XH, Double) = 1 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I14"), XH)
            ElseIf CType(XH, Double) = 2 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I15"), XH)
            ElseIf CType(XH, Double) = 3 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I16"), XH)
            ElseIf CType(XH, Double) = 4 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I17"), XH)
            Else
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I18"), XH)
            End If
            ' Same placement, in column D, rows 22 to 26.
            ZS = Val(DataGridView1.Rows(RowIndex).Cells(9).Value).ToString()
            If CType(ZS, Double) = 1 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D22"), ZS)
            ElseIf CType(ZS, Double) = 2 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D23"), ZS)
            ElseIf CType(ZS, Double) = 3 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D24"), ZS)
            ElseIf CType(ZS, Double) = 4 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D25"), ZS)
            Else
                sh.SetCellData(New unvell.ReoGrid.CellPosition("D26"), ZS)
            End If
            ' Same placement, in column I, rows 22 to 26.
            SZ = Val(DataGridView1.Rows(RowIndex).Cells(10).Value).ToString()
            If CType(SZ, Double) = 1 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I22"), SZ)
            ElseIf CType(SZ, Double) = 2 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I23"), SZ)
            ElseIf CType(SZ, Double) = 3 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I24"), SZ)
            ElseIf CType(SZ, Double) = 4 Then
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I25"), SZ)
            Else
                sh.SetCellData(New unvell.ReoGrid.CellPosition("I26"), SZ)
            End If
            ' Column 11 is the total score, the same column 统计 tests for being 0 or more.
            sh.SetCellData(New unvell.ReoGrid.CellPosition("C28"), DataGridView1.Rows(RowIndex).Cells(11).Value)
            sh.SetCellData(New unvell.ReoGrid.CellPosition("G30"), DataGridView1.Rows(RowIndex).Cells(4).Value)
        End If

        Dim print As unvell.ReoGrid.Print.PrintSession = sh.CreatePrintSession()      '定义打印
        Dim printDialog As New PrintPreviewDialog()
        ' Fixes the printable area from the top-left cell, so every cell filled above, down to
        ' G30, has to stay within it.
        sh.PrintableRange = New unvell.ReoGrid.RangePosition(0, 0, 29, 29)

        printDialog.Document = print.PrintDocument
        printDialog.SetBounds(0, 0, 1024, 1080)
        printDialog.PrintPreviewControl.Zoom = 1.0
        printDialog.ShowDialog(Me)
        ' The dialog is disposed only after the modal preview has closed.
        printDialog.Dispose()
    End Sub
    ''' <summary>
    ''' Starting Excel a first time only checks that it is installed, and that instance is quit at
    ''' once. Because of On Error Resume Next, any later failure in this handler is skipped
    ''' silently, not reported.
    ''' </summary>
    Private Sub DcButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DcButton.Click
        On Error Resume Next
        Dim xls
        xls = CreateObject("Excel.Application") '创建EXCEL对象

        If Err.Number <> 0 Then
            Err.Clear()
            MsgBox("本机没有安装Excel，如想使用Excel相关功能，需安装有Microsoft Excel才行！", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "提示")
            xls = Nothing
        Else
            xls.Quit()
            If DataGridView1.Rows.Count <= 0 Then
                MessageBox.Show("没有可以导出的数据", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            xls = CreateObject("Excel.Application")    '创建EXCEL对象
            Dim xlsbook     '表对象 
            xlsbook = xls.workbooks.add     '添加工作表 
            Dim xlssheet
            xlssheet = xlsbook.worksheets(1)       'sheet1 
            Dim i As Integer
            Dim j As Integer
            Dim iColCount As Integer

            iColCount = DataGridView1.Columns.Count

            '得到列头
            For i = 1 To iColCount
                ' Row 1 receives the column headers. Excel cells are 1-based, so header i comes
                ' from grid column i - 1.
                xlssheet.cells(1, i) = DataGridView1.Columns(i - 1).HeaderCell.Value
            Next
            ' The data is gathered into one 2-D array so it can be written to Excel in a single
            ' assignment, not cell by cell.
            Dim ExportArry(0 To DataGridView1.Rows.Count - 1, 0 To DataGridView1.Columns.Count - 1) As Object

            For i = 1 To DataGridView1.Rows.Count   '遍历所有行
                For j = 1 To DataGridView1.Columns.Count
                    ' Guid values are stored as their string form, while all other values go into
                    ' the array unchanged.
                    If DataGridView1.Item(j - 1, i - 1).Value.GetType.ToString() <> "System.Guid" Then  '第i行第j列不是"System.Guid"的类型
                        ExportArry(i - 1, j - 1) = DataGridView1.Item(j - 1, i - 1).Value
                    Else  '第i行第j列是"System.Guid"的类型
                        ExportArry(i - 1, j - 1) = DataGridView1.Item(j - 1, i - 1).Value.ToString
                    End If
                Next
            Next
            ' The target range starts at A2, below the headers, and is sized to the array. For
            ' example, 3 rows and 12 columns fill A2:L4.
            xlssheet.range("A2").Resize(DataGridView1.Rows.Count, DataGridView1.Columns.Count).Value() = ExportArry
            xlssheet.Cells.EntireColumn.AutoFit()    '自动调整列宽
            ' Names the sheet with the date from the SOFA评分 form's DateTimePicker1 in yyyyMMdd
            ' format.
            xlssheet.name = [SOFA评分].DateTimePicker1.Value.ToString("yyyyMMdd")     '以日期命名sheet1表
            ' Excel is left open and visible with an unsaved workbook. The references are then set
            ' to Nothing, so this form no longer holds the COM objects.
            xls.visible = True      '显示EXCEL表 
            xlssheet = Nothing
            xlsbook = Nothing
            xls = Nothing
        End If
    End Sub
End Class
End Namespace
