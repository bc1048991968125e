' Provides the query window over the APACHE评分 table: it loads records into DataGridView1, filters
' them by name or hospital number, and can delete, edit, print, export, back up, restore and
' import them. RowIndex is set by a grid click and acts as the shared cursor for delete, edit and
' print. Delete and edit act only when RowIndex is zero or more, and print fills the sheet only
' then. The statistics routine re-reads every grid row to count patients in score bands and
' average their predicted death rate, so it must run after the grid has been reloaded. Printing
' fills a ReoGrid template loaded from an embedded resource at form load, turning raw values into
' per-parameter points before a print preview opens.
Imports RGS = unvell.ReoGrid

Namespace ICU质控软件
Public Class APACHE_II评分查询
    ''' <summary>
    ''' Index of the grid row last clicked. A new search sets it to -1, meaning no row is chosen,
    ''' and delete, edit and the print fill-in each check for zero or more before using it.
    ''' </summary>
    Dim RowIndex As Integer
    Dim nl As String
    ''' <summary>
    ''' T through GCSM are used only by the print handler. Each first holds the cell's numeric text
    ''' from Val, then is overwritten with its points, or with an empty string when the cell is
    ''' blank, before being written to the sheet. They are Strings, so the range checks compare them
    ''' with numbers through Visual Basic's implicit string-to-number conversion.
    ''' </summary>
    Dim T As String
    Dim SBP As String
    Dim DBP As String
    Dim MAP As String
    Dim P As String
    Dim R As String
    Dim PH As String
    Dim HCO3 As String
    Dim PaO2 As String
    Dim DO2 As String
    Dim Na As String
    Dim K As String
    Dim Cr As String
    Dim WBC As String
    Dim HCT As String
    Dim APS As String
    Dim GCSE As String
    Dim GCSV As String
    Dim GCSM As String

    ''' <summary>
    ''' Fills the grid with every record and shows the visible row count. It also loads the print
    ''' template once from the embedded resource, so every print reuses the same worksheet. The band
    ''' statistics are filled only when Form1's BBCheckBox is checked; otherwise Label11 is shown
    ''' and the statistic boxes are left untouched.
    ''' </summary>
    Private Sub FrmAddClass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = LoadClass()

        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells '自动设置列宽
        DataGridView1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing '设置列头宽度黏住上边
        Label5.Text = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Visible) '显示总数
        Using stream As System.IO.MemoryStream = New System.IO.MemoryStream(My.Resources.DYtemplate)
            grid.Load(stream, unvell.ReoGrid.IO.FileFormat.ReoGridFormat)
        End Using
        If Form1.BBCheckBox.Checked = False Then
            Label11.Visible = True
        Else
            Call 统计()
        End If
    End Sub
    ''' <summary>
    ''' Returns the whole APACHE评分 table through DBOperation2.DBOperate. It also makes the grid
    ''' read-only, so every reload through this method re-applies that setting.
    ''' </summary>
    Public Function LoadClass() As DataTable
        DataGridView1.ReadOnly = True '不可写入数据
        Dim StrSQL As String
        StrSQL = "SELECT * FROM APACHE评分"
        Dim Dt As DataTable = DBOperation2.DBOperate(StrSQL)
        Return Dt
    End Function
    ''' <summary>
    ''' Builds the filtered query from the two search boxes: name only, hospital number only, both
    ''' joined with AND, or neither, which falls back to the whole table. The four conditions cover
    ''' every combination, so StrSQL is always replaced. Each text is matched anywhere in its column
    ''' with LIKE '%text%', and single quotes are doubled before going into the SQL, so typing a'b
    ''' searches for the literal a'b.
    ''' </summary>
    Public Function LoadClass1() As DataTable
        Dim StrSQL As String = ""
        If (XmTB.Text <> "" And ZyhTB.Text = "") Then
            StrSQL = "select * from APACHE评分 where 姓名 like '%" & Replace(XmTB.Text, "'", "''") & "%'"
        End If
        If (XmTB.Text = "" And ZyhTB.Text <> "") Then
            StrSQL = "select * from APACHE评分 where 住院号 like '%" & Replace(ZyhTB.Text, "'", "''") & "%'"
        End If

        If (XmTB.Text <> "" And ZyhTB.Text <> "") Then
            StrSQL = "select * from APACHE评分 where 姓名 like '%" & Replace(XmTB.Text, "'", "''") & "%'and 住院号 like '%" & Replace(ZyhTB.Text, "'", "''") & "%'"
        End If
        If (XmTB.Text = "" And ZyhTB.Text = "") Then
            StrSQL = "SELECT * FROM APACHE评分"
        End If
        Dim Dt As DataTable = DBOperation2.DBOperate(StrSQL)
        Return Dt
    End Function
    ''' <summary>
    ''' Walks every grid row, reading the score from column 8 and the predicted death rate from
    ''' column 9. For each band it counts patients and sums their rates, then writes count, share of
    ''' all scored patients and mean rate to the band boxes. F counts every score of 15 or more, so
    ''' a score of 17 adds to A, F and E at once, while W, D, E, K and Z split the range at 10, 15,
    ''' 20 and 25.
    ''' </summary>
    Private Sub 统计()
        Dim A As Double = 0
        Dim F As Double = 0
        Dim W As Double = 0
        Dim D As Double = 0 '统计人数
        Dim E As Double = 0
        Dim K As Double = 0
        Dim Z As Double = 0 '合计
        ' S and the other S-prefixed sums have no explicit initial value; Visual Basic starts
        ' local Doubles at zero, so they accumulate from 0.
        Dim S As Double '死亡总数
        Dim SF As Double
        Dim SW As Double
        Dim SD As Double
        Dim SE As Double
        Dim SK As Double
        Dim SZ As Double

        Dim i As Integer
        i = 0
        Do While i <= DataGridView1.Rows.Count - 1

            ' Only rows whose score compares as 0 or higher count toward the total A, which is the
            ' denominator for every band percentage below.
            If (DataGridView1.Rows(i).Cells(8).Value >= 0) Then
                A = A + 1
                S = S + CDec(DataGridView1.Rows(i).Cells(9).Value)

            End If
            If (DataGridView1.Rows(i).Cells(8).Value >= 15) Then
                F = F + 1
                SF = SF + CDec(DataGridView1.Rows(i).Cells(9).Value)

            End If
            ' Each row is tested against every band with separate If blocks rather than ElseIf,
            ' which is what lets F and E both take a score from 15 to 19.
            If (DataGridView1.Rows(i).Cells(8).Value < 10) Then
                W = W + 1
                SW = SW + CDec(DataGridView1.Rows(i).Cells(9).Value)

            End If
            If (DataGridView1.Rows(i).Cells(8).Value >= 10 And DataGridView1.Rows(i).Cells(8).Value < 15) Then
                D = D + 1
                SD = SD + CDec(DataGridView1.Rows(i).Cells(9).Value)

            End If
            If (DataGridView1.Rows(i).Cells(8).Value >= 15 And DataGridView1.Rows(i).Cells(8).Value < 20) Then
                E = E + 1
                SE = SE + CDec(DataGridView1.Rows(i).Cells(9).Value)

            End If
            If (DataGridView1.Rows(i).Cells(8).Value >= 20 And DataGridView1.Rows(i).Cells(8).Value < 25) Then
                K = K + 1
                SK = SK + CDec(DataGridView1.Rows(i).Cells(9).Value)

            End If
            If (DataGridView1.Rows(i).Cells(8).Value >= 25) Then
                Z = Z + 1
                SZ = SZ + CDec(DataGridView1.Rows(i).Cells(9).Value)

            End If
            i = i + 1
        Loop

        ' With no scored rows, both labels are set to 0 instead of dividing S by zero. Otherwise
        ' RLabel shows the mean predicted death rate: rates 10, 20 and 40 over three rows give 70
        ' / 3 = 23.333, shown as 23.33 by the #.## format.
        If A = 0 Then
            Label5.Text = 0 '总数0强制为零
            RLabel.Text = 0 '总数0强制为零
        Else
            Label5.Text = A
            RLabel.Text = Format(S / A, "#.##").ToString
        End If
        If F = 0 Then
            Pf15aTB.Text = 0
            Pf15bTB.Text = 0
            Pf15cTB.Text = 0
        Else
            Pf15aTB.Text = F
            ' The percentage divides the band count by Label5, which was set to A just above, so
            ' this block must stay after the total is written. With A = 40 and F = 10 the box
            ' shows 10 / 40 × 100 = 25.
            Pf15bTB.Text = Format((CDbl(Pf15aTB.Text) / CDbl(Label5.Text)) * 100, "#.##").ToString
            Pf15cTB.Text = Format(SF / F, "#.##").ToString
        End If
        ' The remaining bands repeat the pattern. A zero count writes 0 to all three boxes,
        ' avoiding division by zero; otherwise the boxes get the count, its percentage of Label5
        ' and the band's mean death rate.
        If W = 0 Then
            Pf010aTB.Text = 0
            Pf010bTB.Text = 0
            Pf010cTB.Text = 0

        Else
            Pf010aTB.Text = W
            Pf010bTB.Text = Format((CDbl(Pf010aTB.Text) / CDbl(Label5.Text)) * 100, "#.##").ToString
            Pf010cTB.Text = Format(SW / W, "#.##").ToString

        End If
        If D = 0 Then
            Pf1015aTB.Text = 0
            Pf1015bTB.Text = 0
            Pf1015cTB.Text = 0
        Else
            Pf1015aTB.Text = D
            Pf1015bTB.Text = Format((CDbl(Pf1015aTB.Text) / CDbl(Label5.Text)) * 100, "#.##").ToString
            Pf1015cTB.Text = Format(SD / D, "#.##").ToString

        End If
        If E = 0 Then
            Pf1520aTB.Text = 0
            Pf1520bTB.Text = 0
            Pf1520cTB.Text = 0
        Else
            Pf1520aTB.Text = E
            Pf1520bTB.Text = Format((CDbl(Pf1520aTB.Text) / CDbl(Label5.Text)) * 100, "#.##").ToString
            Pf1520cTB.Text = Format(SE / E, "#.##").ToString
        End If
        If K = 0 Then
            Pf2025aTB.Text = 0
            Pf2025bTB.Text = 0
            Pf2025cTB.Text = 0
        Else
            Pf2025aTB.Text = K
            Pf2025bTB.Text = Format((CDbl(Pf2025aTB.Text) / CDbl(Label5.Text)) * 100, "#.##").ToString
            Pf2025cTB.Text = Format(SK / K, "#.##").ToString
        End If
        If Z = 0 Then
            Pf25aTB.Text = 0
            Pf25bTB.Text = 0
            Pf25cTB.Text = 0
        Else
            Pf25aTB.Text = Z
            Pf25bTB.Text = Format((CDbl(Pf25aTB.Text) / CDbl(Label5.Text)) * 100, "#.##").ToString
            Pf25cTB.Text = Format(SZ / Z, "#.##").ToString
        End If

    End Sub
    ''' <summary>
    ''' Reloads the grid with the filtered query and resets RowIndex to -1, since row positions from
    ''' the previous result no longer refer to the same records.
    ''' </summary>
    Private Sub CxButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CxButton.Click
        DataGridView1.DataSource = LoadClass1()
        RowIndex = -1
        Label5.Text = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Visible) '显示总数
    End Sub
    ''' <summary>
    ''' Deletes by hospital number, so every row sharing that number is removed, not only the
    ''' clicked one. The success message and the True result come directly after the DBOperate call.
    ''' </summary>
    Public Function Del_Record(ByVal str As String) As Boolean
        Dim StrSQL As String
        StrSQL = "DELETE FROM APACHE评分 WHERE 住院号='" & Replace(str, "'", "''") & "'"
        DBOperation2.DBOperate(StrSQL)
        MsgBox("成功删除", MsgBoxStyle.Exclamation, "消息框")
        Return True
    End Function

    ''' <summary>
    ''' Deletes the record whose hospital number is in column 1 of the chosen row, then reloads the
    ''' whole table and recomputes the statistics.
    ''' </summary>
    Private Sub ScButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScButton.Click
        If RowIndex >= 0 And DataGridView1.Rows.Count > 0 Then

            Dim Zyh As String
            Zyh = Trim(DataGridView1.Rows(RowIndex).Cells(1).Value)
            Del_Record(Zyh)
            ' If ZyhTB held text, clearing it fires its TextChanged handler, which runs the search
            ' and sets RowIndex to -1. The full reload and RowIndex = 0 that follow override that,
            ' so the first row becomes the target of the next delete, edit or print without a new
            ' click.
            ZyhTB.Text = ""
            DataGridView1.DataSource = LoadClass()
            RowIndex = 0
            Label5.Text = DataGridView1.Rows.GetRowCount(DataGridViewElementStates.Visible) '显示总数
            Call 统计()
        End If
    End Sub

    ''' <summary>
    ''' Records the clicked row only if some grid row is selected. The loop stops at the first
    ''' selected row by pushing i past the end. Clicking a column header gives e.RowIndex = -1,
    ''' which then makes delete, edit and the print fill-in skip their work.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim i As Integer = DataGridView1.Rows.Count
        Dim j As Integer
        j = DataGridView1.Rows.Count - 1
        i = 0
        Do While i <= j
            If DataGridView1.Rows(i).Selected = True Then
                i = DataGridView1.Rows.Count + 1
                RowIndex = e.RowIndex
            End If
            i = i + 1
        Loop
    End Sub

    ''' <summary>
    ''' Handles both search boxes, so every character typed or removed re-runs the database query
    ''' through CxButton.
    ''' </summary>
    Private Sub XmTB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XmTB.TextChanged, ZyhTB.TextChanged
        CxButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Enter in either box runs the search again, in addition to the run TextChanged already
    ''' triggered.
    ''' </summary>
    Private Sub XmTB_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles XmTB.KeyDown, ZyhTB.KeyDown
        If e.KeyCode = Keys.Enter Then
            CxButton.PerformClick()
        End If

    End Sub

    Private Sub BzButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BzButton.Click
        ' Opens the APACHE帮助 form without blocking this one.
        APACHE帮助.Show()
    End Sub

    ''' <summary>
    ''' Restores the live database by copying apache.mdb from the backup folder under My Documents
    ''' over StartupPath\database\apache.mdb. The dialog shows the backup's last write time, and a
    ''' MsgBox result of 6 (Yes) is the only path that copies. Afterwards the grid and statistics
    ''' are reloaded from the restored file.
    ''' </summary>
    Private Sub HfButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HfButton.Click
        Dim SourcePath As String
        SourcePath = System.Environment.GetFolderPath( _
        System.Environment.SpecialFolder.Personal) & "\ICU质控软件数据备份\"

        Dim ThisFolder As New IO.DirectoryInfo(SourcePath)
        Dim FromFile = System.Windows.Forms.Application.StartupPath + "\database\apache.mdb"
        Dim ToFile As String = SourcePath & "apache.mdb"
        Dim FileDB As New IO.FileInfo(FromFile)
        Dim FileBF As New IO.FileInfo(ToFile)
        If Not FileBF.Exists Then
            MsgBox("没有在 我的文档\ICU质控软件数据备份\ 中发现可以恢复的数据库！", MsgBoxStyle.Critical, "提示")
        Else
            Dim r = MsgBox("数据库备份地址：我的文档\ICU质控软件数据备份\" & vbCrLf & "数据库备份文件名：apache.mdb" & vbCrLf & "待恢复的数据库备份时间:" & FileBF.LastWriteTime & vbCrLf & vbCrLf & "恢复数据库会丢失最近的数据，确定要恢复备份文件吗？", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "确认")
            If r = 6 Then
                FileIO.FileSystem.CopyFile(ToFile, FromFile, True)
                MsgBox("成功恢复数据库！", MsgBoxStyle.Information, "提示")
                DataGridView1.DataSource = LoadClass()
                Call 统计()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies the live database into the backup folder under My Documents, creating the folder
    ''' first if needed. If a backup already exists the user is asked whether to replace it; a
    ''' result of 7 (No) leaves the old backup untouched, and otherwise CopyFile overwrites it.
    ''' </summary>
    Private Sub BfButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BfButton.Click

        Dim SourcePath As String
        SourcePath = System.Environment.GetFolderPath( _
        System.Environment.SpecialFolder.Personal) & "\ICU质控软件数据备份\"

        Dim ThisFolder As New IO.DirectoryInfo(SourcePath)
        If Not ThisFolder.Exists Then
            FileIO.FileSystem.CreateDirectory(SourcePath)
        End If
        Dim FromFile = System.Windows.Forms.Application.StartupPath + "\database\apache.mdb"
        Dim ToFile As String = SourcePath & "apache.mdb"
        Dim FileDB As New IO.FileInfo(FromFile)

        Dim FileBF As New IO.FileInfo(ToFile)

        ' The empty Then branch sends a missing backup straight to the copy with no prompt.
        If Not FileBF.Exists Then
        Else
            Dim r = MsgBox("数据库备份文件已经存在" & vbCrLf & "数据库备份地址：我的文档\ICU质控软件数据备份\" & vbCrLf & "数据库备份文件名：apache.mdb" & vbCrLf & "备份时间:" & FileBF.LastWriteTime & vbCrLf & "是否替换？", MsgBoxStyle.YesNo, "警告")
            If r = 7 Then
                Exit Sub
            End If
        End If

        FileIO.FileSystem.CopyFile(FromFile, ToFile, True)
        MsgBox("数据库备份成功")

    End Sub

    ''' <summary>
    ''' Imports records from C:\apache.mdb and stops with a message when that file is absent. After
    ''' Yes (6), five statements run in order: append the imported rows, copy the distinct rows into
    ''' 临时表, empty the main table, put the distinct rows back, and drop 临时表. Emptying the main table
    ''' before the distinct copy exists would lose every record, and dropping 临时表 before the
    ''' reinsert would do the same.
    ''' </summary>
    Private Sub DrButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrButton.Click

        Dim SourcePath As String
        SourcePath = System.Environment.GetFolderPath( _
        System.Environment.SpecialFolder.Personal) & "\ICU质控软件数据备份\"

        Dim FromFile As String
        FromFile = "c:/apache.mdb"
        Dim FileDB As New IO.FileInfo(FromFile)
        If Not FileDB.Exists Then
            MsgBox("没有发现可以导入的数据库！" & vbCrLf & "请复制其它数据库文件(apahce.mdb)并放在C盘根目录下！", MsgBoxStyle.Critical, "提示")
            Exit Sub
        End If

        Dim ret = MsgBox("导入后会以添加的形式加入现有的数据中？" & vbCrLf & "需导入的数据库最后修改时间:" & FileDB.LastWriteTime & vbCrLf & "确定要导入到新的数据库中吗？", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "确认")
        If ret = 6 Then
            Dim StrSQL As String
            ' The bracketed paths let one Access SQL statement address tables in two .mdb files.
            ' SELECT * matches columns by position, so both tables need the same column layout.
            StrSQL = "insert into [.\database\apache.mdb].apache评分 Select * From [C:\apache.mdb].apache评分"
            DBOperation2.DBOperate(StrSQL)

            Dim StrSQL1 As String
            ' DISTINCT compares whole rows, so only records identical in every column collapse
            ' into one; two entries for the same patient that differ anywhere are both kept.
            StrSQL1 = "Select distinct * into [.\database\apache.mdb].临时表 from [.\database\apache.mdb].apache评分" '插入临时表
            DBOperation2.DBOperate(StrSQL1)

            Dim StrSQL2 As String
            StrSQL2 = "delete from [.\database\apache.mdb].apache评分"      '删除主表
            DBOperation2.DBOperate(StrSQL2)

            Dim StrSQL3 As String
            StrSQL3 = "insert into [.\database\apache.mdb].apache评分 Select * From [.\database\apache.mdb].临时表"      '把临时表插入主表
            DBOperation2.DBOperate(StrSQL3)

            Dim StrSQL4 As String
            StrSQL4 = "DROP TABLE [.\database\apache.mdb].临时表"      '删除临时表
            DBOperation2.DBOperate(StrSQL4)

            ' The grid is reloaded but 统计 is not called here, so the band boxes keep their
            ' pre-import values until another action recomputes them.
            DataGridView1.DataSource = LoadClass()
            MsgBox("成功导入数据库,已自动删除完全重复的数据记录！", MsgBoxStyle.Information, "提示")
        End If

    End Sub

    ''' <summary>
    ''' Fills the print template from the chosen row and opens a print preview. Each measured value
    ''' goes to column C, and its points from the ElseIf ladders below go to column D of the same
    ''' sheet row; a blank cell gives an empty score instead of points. When no row is chosen the
    ''' preview still opens, showing the sheet as it stands.
    ''' </summary>
    Private Sub DyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DyButton.Click
        If Not (System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count > 0) Then
            MsgBox("当前系统未安装打印，无法使用打印功能", MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End If

        ' The template sheet is loaded once at form load, so cells not written below keep whatever
        ' an earlier print on this form put there. The disease and surgery lines at F10–F17 are
        ' cleared before each row's flags are written.
        Dim sheet = grid.CurrentWorksheet
        If RowIndex >= 0 And DataGridView1.Rows.Count > 0 Then
            sheet.SetCellData(New RGS.CellPosition("A1"), APACHE评分.YyTB.Text)
            sheet.SetCellData(New RGS.CellPosition("B3"), DataGridView1.Rows(RowIndex).Cells(0).Value) '姓名
            sheet.SetCellData(New RGS.CellPosition("E3"), DataGridView1.Rows(RowIndex).Cells(1).Value) '住院号
            sheet.SetCellData(New RGS.CellPosition("G3"), DataGridView1.Rows(RowIndex).Cells(2).Value & "岁") '年龄
            sheet.SetCellData(New RGS.CellPosition("I3"), DataGridView1.Rows(RowIndex).Cells(3).Value) '床号
            sheet.SetCellData(New RGS.CellPosition("C6"), DataGridView1.Rows(RowIndex).Cells(10).Value) 'T值
            T = Val(DataGridView1.Rows(RowIndex).Cells(10).Value).ToString
            ' Val keeps only the leading number of the text, and the bands are tried in order with
            ' the first match winning: T of 37.5 gives 0, 39.5 gives 3 and 29 falls to the Else
            ' and gives 4.
            If DataGridView1.Rows(RowIndex).Cells(10).Value = "" Then
                T = "" '等于空就取消评分
            ElseIf T >= 36 And T <= 38.4 Then
                T = 0
            ElseIf (T >= 34 And 35.9 >= T) Or (T >= 38.5 And T <= 38.9) Then
                T = 1
            ElseIf (T >= 32 And T <= 33.9) Then
                T = 2
            ElseIf (T >= 30 And T <= 31.9) Or (T >= 39 And T <= 40.9) Then
                T = 3
            Else
                T = 4
            End If
            sheet.SetCellData(New RGS.CellPosition("D6"), T)

            sheet.SetCellData(New RGS.CellPosition("C7"), DataGridView1.Rows(RowIndex).Cells(13).Value) 'A值
            MAP = Val(DataGridView1.Rows(RowIndex).Cells(13).Value).ToString
            ' MAP uses half-open bands: 70 up to but not 110 gives 0, 50 to below 70 and 110 to
            ' below 130 give 2, and 130 to below 160 gives 3. Anything else, such as 45 or 170,
            ' gives 4.
            If DataGridView1.Rows(RowIndex).Cells(13).Value = "" Then
                MAP = ""
            ElseIf MAP >= 70 And MAP < 110 Then
                MAP = 0
            ElseIf (MAP >= 50 And MAP < 70) Or (MAP >= 110 And MAP < 130) Then
                MAP = 2
            ElseIf MAP >= 130 And MAP < 160 Then
                MAP = 3
            Else
                MAP = 4
            End If
            sheet.SetCellData(New RGS.CellPosition("D7"), MAP)

            sheet.SetCellData(New RGS.CellPosition("C8"), DataGridView1.Rows(RowIndex).Cells(14).Value) 'P值
            P = Val(DataGridView1.Rows(RowIndex).Cells(14).Value).ToString
            ' P bands are inclusive whole numbers: 85 gives 0, 120 gives 2, 150 gives 3, and 35 or
            ' 185 give 4.
            If DataGridView1.Rows(RowIndex).Cells(14).Value = "" Then
                P = ""
            ElseIf P >= 70 And P <= 109 Then
                P = 0
            ElseIf (P >= 55 And P <= 69) Or (P >= 110 And P <= 139) Then
                P = 2
            ElseIf (P >= 40 And P <= 54) Or (P >= 140 And P <= 179) Then
                P = 3
            Else
                P = 4
            End If
            sheet.SetCellData(New RGS.CellPosition("D8"), P)

            sheet.SetCellData(New RGS.CellPosition("C9"), DataGridView1.Rows(RowIndex).Cells(15).Value) 'R值
            R = Val(DataGridView1.Rows(RowIndex).Cells(15).Value).ToString
            ' R: 12–24 gives 0, 10–11 and 25–34 give 1, 6–9 gives 2, and 35–49 gives 3. Values
            ' such as 5 or 50 land in the Else and give 4.
            If DataGridView1.Rows(RowIndex).Cells(15).Value = "" Then
                R = ""
            ElseIf R >= 12 And R <= 24 Then
                R = 0
            ElseIf (R >= 25 And R <= 34) Or (R >= 10 And R <= 11) Then
                R = 1
            ElseIf R >= 6 And R <= 9 Then
                R = 2
            ElseIf R >= 35 And R <= 49 Then
                R = 3
            Else
                R = 4
            End If
            sheet.SetCellData(New RGS.CellPosition("D9"), R)

            sheet.SetCellData(New RGS.CellPosition("C10"), DataGridView1.Rows(RowIndex).Cells(16).Value) 'PH值
            PH = Val(DataGridView1.Rows(RowIndex).Cells(16).Value).ToString
            ' PH: 7.40 gives 0, 7.55 gives 1, 7.30 gives 2, 7.20 or 7.65 give 3, and 7.10 or 7.75
            ' give 4.
            If DataGridView1.Rows(RowIndex).Cells(16).Value = "" Then
                PH = ""
            ElseIf PH >= 7.33 And PH < 7.5 Then
                PH = 0
            ElseIf PH >= 7.5 And PH < 7.6 Then
                PH = 1
            ElseIf PH >= 7.25 And PH < 7.33 Then
                PH = 2
            ElseIf (PH >= 7.15 And PH < 7.25) Or (PH >= 7.6 And PH < 7.7) Then
                PH = 3
            Else
                PH = 4
            End If
            sheet.SetCellData(New RGS.CellPosition("D10"), PH)

            sheet.SetCellData(New RGS.CellPosition("C11"), DataGridView1.Rows(RowIndex).Cells(17).Value) 'HCO3值
            HCO3 = Val(DataGridView1.Rows(RowIndex).Cells(17).Value).ToString
            ' HCO3: 22 to below 32 gives 0, 32 to below 41 gives 1, 18 to below 22 gives 2, and 15
            ' to below 18 or 41 to below 52 give 3. Anything else gives 4, so 35 scores 1 and 12
            ' scores 4.
            If DataGridView1.Rows(RowIndex).Cells(17).Value = "" Then
                HCO3 = ""
            ElseIf HCO3 >= 22 And HCO3 < 32 Then
                HCO3 = 0
            ElseIf HCO3 >= 32 And HCO3 < 41 Then
                HCO3 = 1
            ElseIf HCO3 >= 18 And HCO3 < 22 Then
                HCO3 = 2
            ElseIf (HCO3 >= 15 And HCO3 < 18) Or (HCO3 >= 41 And HCO3 < 52) Then
                HCO3 = 3
            Else
                HCO3 = 4
            End If
            sheet.SetCellData(New RGS.CellPosition("D11"), HCO3)

            sheet.SetCellData(New RGS.CellPosition("C12"), DataGridView1.Rows(RowIndex).Cells(18).Value) 'PaO2
            PaO2 = Val(DataGridView1.Rows(RowIndex).Cells(18).Value).ToString
            ' PaO2: above 70 gives 0, 61–70 gives 1, 55 up to 61 gives 3, and below 55 gives 4, so
            ' 65 scores 1 and 50 scores 4.
            If DataGridView1.Rows(RowIndex).Cells(18).Value = "" Then
                PaO2 = ""
            ElseIf PaO2 > 70 Then
                PaO2 = 0
            ElseIf PaO2 >= 61 And PaO2 <= 70 Then
                PaO2 = 1
            ElseIf PaO2 >= 55 And PaO2 < 61 Then
                PaO2 = 3
            Else
                PaO2 = 4
            End If
            sheet.SetCellData(New RGS.CellPosition("D12"), PaO2)

            sheet.SetCellData(New RGS.CellPosition("C13"), DataGridView1.Rows(RowIndex).Cells(19).Value) 'DO2 
            DO2 = Val(DataGridView1.Rows(RowIndex).Cells(19).Value).ToString
            ' DO2: below 200 gives 0, 200 to below 350 gives 2, 350 to below 500 gives 3, and 500
            ' or more gives 4, so 420 scores 3.
            If DataGridView1.Rows(RowIndex).Cells(19).Value = "" Then
                DO2 = ""
            ElseIf DO2 < 200 Then
                DO2 = 0
            ElseIf DO2 >= 200 And DO2 < 350 Then
                DO2 = 2
            ElseIf DO2 >= 350 And DO2 < 500 Then
                DO2 = 3
            Else
                DO2 = 4
            End If
            sheet.SetCellData(New RGS.CellPosition("D13"), DO2)

            sheet.SetCellData(New RGS.CellPosition("C14"), DataGridView1.Rows(RowIndex).Cells(20).Value) 'Na
            Na = Val(DataGridView1.Rows(RowIndex).Cells(20).Value).ToString
            ' Na: 140 gives 0, 152 gives 1, 125 or 157 give 2, 115 or 170 give 3, and 110 or 185
            ' give 4.
            If DataGridView1.Rows(RowIndex).Cells(20).Value = "" Then
                Na = ""
            ElseIf Na >= 130 And Na < 150 Then
                Na = 0
            ElseIf Na >= 150 And Na < 155 Then
                Na = 1
            ElseIf (Na >= 155 And Na < 160) Or (Na >= 120 And Na < 130) Then
                Na = 2
            ElseIf (Na >= 160 And Na < 180) Or (Na >= 111 And Na < 120) Then
                Na = 3
            Else
                Na = 4
            End If
            sheet.SetCellData(New RGS.CellPosition("D14"), Na)

            sheet.SetCellData(New RGS.CellPosition("C15"), DataGridView1.Rows(RowIndex).Cells(21).Value) 'K
            ' K: 3.5 to below 5.5 gives 0, 3 to below 3.5 and 5.5 to below 6 give 1, 2.5 to below
            ' 3 gives 2, 6 to below 7 gives 3, and values such as 2.4 or 7 give 4.
            K = Val(DataGridView1.Rows(RowIndex).Cells(21).Value).ToString
            If DataGridView1.Rows(RowIndex).Cells(21).Value = "" Then
                K = ""
            ElseIf K >= 3.5 And K < 5.5 Then
                K = 0
            ElseIf (K >= 3 And K < 3.5) Or (K >= 5.5 And K < 6) Then
                K = 1
            ElseIf K >= 2.5 And K < 3 Then
                K = 2
            ElseIf K >= 6 And K < 7 Then
                K = 3
            Else
                K = 4
            End If
            sheet.SetCellData(New RGS.CellPosition("D15"), K)

            sheet.SetCellData(New RGS.CellPosition("C16"), DataGridView1.Rows(RowIndex).Cells(22).Value) 'Cr
            Cr = Val(DataGridView1.Rows(RowIndex).Cells(22).Value).ToString
            ' Column 23 decides how Cr is laid out. When it holds text, that text goes to C17 and
            ' the Cr points go to D17 as well as D16. When it is empty, C17 gets the empty value
            ' and D17 is blanked, so only D16 carries the points. Both branches use the same
            ' ladder: 53 to below 128 gives 0, below 53 or 128 to below 172 gives 2, 172 to below
            ' 305 gives 3, and 305 or more gives 4.
            If DataGridView1.Rows(RowIndex).Cells(23).Value <> "" Then
                If DataGridView1.Rows(RowIndex).Cells(22).Value = "" Then
                    Cr = ""
                ElseIf Cr >= 53 And Cr < 128 Then
                    Cr = 0
                ElseIf Cr < 53 Or (Cr >= 128 And Cr < 172) Then
                    Cr = 2
                ElseIf Cr >= 172 And Cr < 305 Then
                    Cr = 3
                Else
                    Cr = 4
                End If

                sheet.SetCellData(New RGS.CellPosition("C17"), DataGridView1.Rows(RowIndex).Cells(23).Value) 'ARF
                sheet.SetCellData(New RGS.CellPosition("D17"), Cr)
            Else
                If DataGridView1.Rows(RowIndex).Cells(23).Value = "" Then
                    If DataGridView1.Rows(RowIndex).Cells(22).Value = "" Then
                        Cr = ""
                    ElseIf Cr >= 53 And Cr < 128 Then
                        Cr = 0
                    ElseIf Cr < 53 Or (Cr >= 128 And Cr < 172) Then
                        Cr = 2
                    ElseIf Cr >= 172 And Cr < 305 Then
                        Cr = 3
                    Else
                        Cr = 4
                    End If

                    sheet.SetCellData(New RGS.CellPosition("C17"), DataGridView1.Rows(RowIndex).Cells(23).Value) 'ARF
                    sheet.SetCellData(New RGS.CellPosition("D17"), "")
                End If
            End If
            sheet.SetCellData(New RGS.CellPosition("D16"), Cr)

            sheet.SetCellData(New RGS.CellPosition("C18"), DataGridView1.Rows(RowIndex).Cells(24).Value) 'Wbc
            ' WBC: 3 to below 15 gives 0, 15 to below 20 gives 1, and 1 to below 3 or 20 to below
            ' 40 give 2. There is no 3-point band, so 0.5 or 45 go straight to 4.
            WBC = Val(DataGridView1.Rows(RowIndex).Cells(24).Value).ToString
            If DataGridView1.Rows(RowIndex).Cells(24).Value = "" Then
                WBC = ""
            ElseIf WBC >= 3 And WBC < 15 Then
                WBC = 0
            ElseIf WBC >= 15 And WBC < 20 Then
                WBC = 1
            ElseIf (WBC >= 20 And WBC < 40) Or (WBC >= 1 And WBC < 3) Then
                WBC = 2
            Else
                WBC = 4
            End If
            sheet.SetCellData(New RGS.CellPosition("D18"), WBC)

            sheet.SetCellData(New RGS.CellPosition("C19"), DataGridView1.Rows(RowIndex).Cells(25).Value) 'HCT
            ' HCT has the same shape: 30 to below 46 gives 0, 46 to below 50 gives 1, and 20 to
            ' below 30 or 50 to below 60 give 2. Anything else, such as 18 or 62, gives 4.
            HCT = Val(DataGridView1.Rows(RowIndex).Cells(25).Value).ToString
            If DataGridView1.Rows(RowIndex).Cells(25).Value = "" Then
                HCT = ""
            ElseIf HCT >= 30 And HCT < 46 Then
                HCT = 0
            ElseIf HCT >= 46 And HCT < 50 Then
                HCT = 1
            ElseIf (HCT >= 20 And HCT < 30) Or (HCT >= 50 And HCT < 60) Then
                HCT = 2
            Else
                HCT = 4
            End If
            sheet.SetCellData(New RGS.CellPosition("D19"), HCT)

            sheet.SetCellData(New RGS.CellPosition("C20"), DataGridView1.Rows(RowIndex).Cells(26).Value) 'GCS-E
            GCSE = Val(DataGridView1.Rows(RowIndex).Cells(26).Value).ToString
            ' The GCS parts are stored as text labels, so their points come from exact string
            ' matches, and any other text, including an empty cell, leaves the score empty. GCSE
            ' maps four labels to 1–4, GCSV five labels to 1–5 and GCSM six labels to 1–6.
            If DataGridView1.Rows(RowIndex).Cells(26).Value = "不能睁眼" Then
                GCSE = 1
            ElseIf DataGridView1.Rows(RowIndex).Cells(26).Value = "刺痛睁眼" Then
                GCSE = 2
            ElseIf DataGridView1.Rows(RowIndex).Cells(26).Value = "呼之睁眼" Then
                GCSE = 3
            ElseIf DataGridView1.Rows(RowIndex).Cells(26).Value = "自行睁眼" Then
                GCSE = 4
            Else
                GCSE = ""
            End If
            sheet.SetCellData(New RGS.CellPosition("D20"), GCSE)

            sheet.SetCellData(New RGS.CellPosition("C21"), DataGridView1.Rows(RowIndex).Cells(27).Value) 'GCS-V
            GCSV = Val(DataGridView1.Rows(RowIndex).Cells(27).Value).ToString
            If DataGridView1.Rows(RowIndex).Cells(27).Value = "不能发音" Then
                GCSV = 1
            ElseIf DataGridView1.Rows(RowIndex).Cells(27).Value = "有音无语" Then
                GCSV = 2
            ElseIf DataGridView1.Rows(RowIndex).Cells(27).Value = "答非所问" Then
                GCSV = 3
            ElseIf DataGridView1.Rows(RowIndex).Cells(27).Value = "回答不切题" Then
                GCSV = 4
            ElseIf DataGridView1.Rows(RowIndex).Cells(27).Value = "回答切题" Then
                GCSV = 5
            Else
                GCSV = ""
            End If
            sheet.SetCellData(New RGS.CellPosition("D21"), GCSV)

            sheet.SetCellData(New RGS.CellPosition("C22"), DataGridView1.Rows(RowIndex).Cells(28).Value) 'GCS-M
            GCSM = Val(DataGridView1.Rows(RowIndex).Cells(28).Value).ToString
            If DataGridView1.Rows(RowIndex).Cells(28).Value = "刺痛无反应" Then
                GCSM = 1
            ElseIf DataGridView1.Rows(RowIndex).Cells(28).Value = "刺痛过伸" Then
                GCSM = 2
            ElseIf DataGridView1.Rows(RowIndex).Cells(28).Value = "刺痛屈曲" Then
                GCSM = 3
            ElseIf DataGridView1.Rows(RowIndex).Cells(28).Value = "刺痛回缩" Then
                GCSM = 4
            ElseIf DataGridView1.Rows(RowIndex).Cells(28).Value = "定位准确" Then
                GCSM = 5
            ElseIf DataGridView1.Rows(RowIndex).Cells(28).Value = "遵令动作" Then
                GCSM = 6
            Else
                GCSM = ""
            End If
            sheet.SetCellData(New RGS.CellPosition("D22"), GCSM)

            sheet.SetCellData(New RGS.CellPosition("F6"), DataGridView1.Rows(RowIndex).Cells(2).Value) '年龄 得分
            sheet.SetCellData(New RGS.CellPosition("G6"), DataGridView1.Rows(RowIndex).Cells(5).Value) 'APS 得分
            sheet.SetCellData(New RGS.CellPosition("F10"), "")
            sheet.SetCellData(New RGS.CellPosition("F11"), "")
            sheet.SetCellData(New RGS.CellPosition("F12"), "")
            sheet.SetCellData(New RGS.CellPosition("F13"), "")
            sheet.SetCellData(New RGS.CellPosition("F14"), "")
            sheet.SetCellData(New RGS.CellPosition("F16"), "")
            sheet.SetCellData(New RGS.CellPosition("F17"), "")

            ' Columns 29 to 35 hold 是 for a set flag. Each set flag writes its label into the
            ' matching F cell, and any other value leaves that cell blank. F15 is not written
            ' here, so it keeps whatever it already holds.
            If DataGridView1.Rows(RowIndex).Cells(29).Value = "是" Then
                sheet.SetCellData(New RGS.CellPosition("F10"), "严重心血管系统疾病")
            End If
            If DataGridView1.Rows(RowIndex).Cells(30).Value = "是" Then
                sheet.SetCellData(New RGS.CellPosition("F11"), "严重呼吸系统疾病")
            End If
            If DataGridView1.Rows(RowIndex).Cells(31).Value = "是" Then
                sheet.SetCellData(New RGS.CellPosition("F12"), "严重肝脏疾病")
            End If
            If DataGridView1.Rows(RowIndex).Cells(32).Value = "是" Then
                sheet.SetCellData(New RGS.CellPosition("F13"), "严重肾脏疾病")
            End If
            If DataGridView1.Rows(RowIndex).Cells(33).Value = "是" Then
                sheet.SetCellData(New RGS.CellPosition("F14"), "严重免疫功能障碍")
            End If
            If DataGridView1.Rows(RowIndex).Cells(34).Value = "是" Then
                sheet.SetCellData(New RGS.CellPosition("F16"), "择期手术后")
            End If
            If DataGridView1.Rows(RowIndex).Cells(35).Value = "是" Then
                sheet.SetCellData(New RGS.CellPosition("F17"), "未行手术或择期手术后")
            End If
            ' H10 and C26 both receive column 7, and E25 repeats the column 5 value already in G6,
            ' so the sheet shows those scores in two places.
            sheet.SetCellData(New RGS.CellPosition("H10"), DataGridView1.Rows(RowIndex).Cells(7).Value) 'A值得分

            sheet.SetCellData(New RGS.CellPosition("F20"), DataGridView1.Rows(RowIndex).Cells(36).Value) '急诊下生存机率
            sheet.SetCellData(New RGS.CellPosition("F21"), DataGridView1.Rows(RowIndex).Cells(37).Value) '非急诊下生存机率

            sheet.SetCellData(New RGS.CellPosition("C25"), DataGridView1.Rows(RowIndex).Cells(6).Value) '急慢诊
            sheet.SetCellData(New RGS.CellPosition("E25"), DataGridView1.Rows(RowIndex).Cells(5).Value) 'APS（得分）
            sheet.SetCellData(New RGS.CellPosition("C26"), DataGridView1.Rows(RowIndex).Cells(7).Value) 'A值（得分）
            sheet.SetCellData(New RGS.CellPosition("G25"), DataGridView1.Rows(RowIndex).Cells(8).Value) 'APHCEEII（得分）
            sheet.SetCellData(New RGS.CellPosition("G26"), DataGridView1.Rows(RowIndex).Cells(9).Value) '预计死亡率%
            sheet.SetCellData(New RGS.CellPosition("G28"), DataGridView1.Rows(RowIndex).Cells(4).Value) '评分时间
        End If

        ' The printable range covers 29 rows and 29 columns from A1, which includes every cell
        ' written above down to G28. The preview dialog is sized 1024 by 1080 at 100% zoom and
        ' disposed once it closes.
        Dim PrintSession = sheet.CreatePrintSession()
        Dim printDlg = New PrintPreviewDialog()
        sheet.PrintableRange = New RGS.RangePosition(0, 0, 29, 29)

        printDlg.Document = PrintSession.PrintDocument
        printDlg.SetBounds(0, 0, 1024, 1080)
        printDlg.PrintPreviewControl.Zoom = 1
        printDlg.ShowDialog(Me)
        printDlg.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the APACHE评分 entry form in update mode for the chosen row: every field is reset, then
    ''' refilled from the row, and the save button is relabelled 更新. The reset matters because the
    ''' check boxes are only ever set to True below, so a flag left checked from an earlier record
    ''' would otherwise carry over. This query form closes afterwards whether or not a row was
    ''' chosen.
    ''' </summary>
    Private Sub XgButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XgButton.Click
        If RowIndex >= 0 And DataGridView1.Rows.Count > 0 Then
            APACHE评分.Show()
            APACHE评分.XmTB.Text = ""
            APACHE评分.ZyhTB.Text = ""
            APACHE评分.NlTB.Text = ""
            APACHE评分.ChTB.Text = ""
            APACHE评分.DateTimePicker1.Value = Now
            APACHE评分.NlfTB.Text = ""
            APACHE评分.ApsTB.Text = ""
            APACHE评分.ChsTB.Text = ""
            APACHE评分.TextBox1.Text = ""
            APACHE评分.TextBox2.Text = ""
            APACHE评分.TextBox3.Text = ""
            APACHE评分.TextBox4.Text = ""
            APACHE评分.TextBox5.Text = ""

            APACHE评分.TTB.Text = ""
            APACHE评分.SbpTB.Text = ""
            APACHE评分.DbpTB.Text = ""
            APACHE评分.MapTB.Text = ""
            APACHE评分.PTB.Text = ""
            APACHE评分.RTB.Text = ""
            APACHE评分.PhTB.Text = ""
            APACHE评分.Hco3TB.Text = ""
            APACHE评分.Pao2TB.Text = ""
            APACHE评分.Do2TB.Text = ""
            APACHE评分.NaTB.Text = ""
            APACHE评分.KTB.Text = ""
            APACHE评分.CrTB.Text = ""
            ' ArfCB, Ss1CB and Ss2CB are disabled here, but their checked state is still restored
            ' from the row below.
            APACHE评分.ArfCB.Enabled = False
            APACHE评分.ArfCB.Checked = False
            APACHE评分.WbcTB.Text = ""
            APACHE评分.HCTTB.Text = ""

            APACHE评分.GCS1ComboBox.SelectedItem = ""
            APACHE评分.GCS2ComboBox.SelectedItem = ""
            APACHE评分.GCS3ComboBox.SelectedItem = ""
            APACHE评分.Mxb1CB.Checked = False
            APACHE评分.Mxb2CB.Checked = False
            APACHE评分.Mxb3CB.Checked = False
            APACHE评分.Mxb4CB.Checked = False
            APACHE评分.Mxb5CB.Checked = False

            APACHE评分.Ss1CB.Checked = False
            APACHE评分.Ss1CB.Enabled = False
            APACHE评分.Ss2CB.Checked = False
            APACHE评分.Ss2CB.Enabled = False

            APACHE评分.BcButton.Text = "更新"

            APACHE评分.XmTB.Text = DataGridView1.Rows(RowIndex).Cells(0).Value
            APACHE评分.ZyhTB.Text = DataGridView1.Rows(RowIndex).Cells(1).Value
            APACHE评分.NlTB.Text = DataGridView1.Rows(RowIndex).Cells(2).Value
            APACHE评分.ChTB.Text = DataGridView1.Rows(RowIndex).Cells(3).Value
            ' Column 4 is assigned straight to the picker's Value, so it must hold a date.
            APACHE评分.DateTimePicker1.Value = DataGridView1.Rows(RowIndex).Cells(4).Value

            APACHE评分.TTB.Text = DataGridView1.Rows(RowIndex).Cells(10).Value
            APACHE评分.SbpTB.Text = DataGridView1.Rows(RowIndex).Cells(11).Value
            APACHE评分.DbpTB.Text = DataGridView1.Rows(RowIndex).Cells(12).Value

            APACHE评分.PTB.Text = DataGridView1.Rows(RowIndex).Cells(14).Value
            APACHE评分.RTB.Text = DataGridView1.Rows(RowIndex).Cells(15).Value
            APACHE评分.PhTB.Text = DataGridView1.Rows(RowIndex).Cells(16).Value
            APACHE评分.Hco3TB.Text = DataGridView1.Rows(RowIndex).Cells(17).Value
            APACHE评分.Pao2TB.Text = DataGridView1.Rows(RowIndex).Cells(18).Value
            APACHE评分.Do2TB.Text = DataGridView1.Rows(RowIndex).Cells(19).Value
            APACHE评分.NaTB.Text = DataGridView1.Rows(RowIndex).Cells(20).Value
            APACHE评分.KTB.Text = DataGridView1.Rows(RowIndex).Cells(21).Value
            APACHE评分.CrTB.Text = DataGridView1.Rows(RowIndex).Cells(22).Value

            If DataGridView1.Rows(RowIndex).Cells(23).Value = "是" Then
                APACHE评分.ArfCB.Checked = True
            End If
            APACHE评分.WbcTB.Text = DataGridView1.Rows(RowIndex).Cells(24).Value
            APACHE评分.HCTTB.Text = DataGridView1.Rows(RowIndex).Cells(25).Value

            APACHE评分.GCS1ComboBox.SelectedItem = DataGridView1.Rows(RowIndex).Cells(26).Value
            APACHE评分.GCS2ComboBox.SelectedItem = DataGridView1.Rows(RowIndex).Cells(27).Value
            APACHE评分.GCS3ComboBox.SelectedItem = DataGridView1.Rows(RowIndex).Cells(28).Value


            If DataGridView1.Rows(RowIndex).Cells(29).Value = "是" Then
                APACHE评分.Mxb1CB.Checked = True
            End If
            If DataGridView1.Rows(RowIndex).Cells(30).Value = "是" Then
                APACHE评分.Mxb2CB.Checked = True
            End If
            If DataGridView1.Rows(RowIndex).Cells(31).Value = "是" Then
                APACHE评分.Mxb3CB.Checked = True
            End If
            If DataGridView1.Rows(RowIndex).Cells(32).Value = "是" Then
                APACHE评分.Mxb4CB.Checked = True
            End If
            If DataGridView1.Rows(RowIndex).Cells(33).Value = "是" Then
                APACHE评分.Mxb5CB.Checked = True
            End If

            If DataGridView1.Rows(RowIndex).Cells(34).Value = "是" Then
                APACHE评分.Ss1CB.Checked = True
            End If
            If DataGridView1.Rows(RowIndex).Cells(35).Value = "是" Then
                APACHE评分.Ss2CB.Checked = True
            End If

            ' TextBox3 and TextBox4 are made visible to show the stored survival figures from
            ' columns 36 and 37.
            APACHE评分.TextBox3.Visible = True
            APACHE评分.TextBox3.Text = DataGridView1.Rows(RowIndex).Cells(36).Value '急诊下生存机率
            APACHE评分.TextBox4.Visible = True
            APACHE评分.TextBox4.Text = DataGridView1.Rows(RowIndex).Cells(37).Value '非急诊下生存机率

        End If

        Me.Close()
    End Sub


    ''' <summary>
    ''' Exports the grid to a new Excel workbook through late-bound COM. On Error Resume Next covers
    ''' the whole handler, so after it any failing statement is skipped and the next one runs
    ''' without a message. A first Excel instance is created only to test that Excel is installed
    ''' and is quit at once; a second instance receives the data.
    ''' </summary>
    Private Sub DcButton_Click(sender As System.Object, e As System.EventArgs) Handles DcButton.Click 'Excel
        On Error Resume Next
        Dim ExcelBook As Object
        ExcelBook = CreateObject("Excel.Application") '对象赋值

        If Err.Number <> 0 Then '未安装Excel出错
            Err.Clear() '清除错误代码
            MsgBox("本机没有安装Excel，如想使用Excel相关功能，需安装有Microsoft Excel才行！", vbInformation, "提示") '返回信息
            ExcelBook = Nothing '卸载空间
            Exit Sub '退出运行

        End If
        ExcelBook.Quit()
        If DataGridView1.Rows.Count <= 0 Then
            MessageBox.Show("没有可以导出的数据", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Exit Sub
        End If

        Dim ExcelObj As Object
        Dim xlBook As Object
        Dim xlSheet As Object
        ExcelObj = CreateObject("Excel.Application")
        xlBook = ExcelObj.workbooks.add
        xlSheet = xlBook.worksheets(1)
        Dim i As Integer
        Dim j As Integer
        Dim intCols As Integer
        Dim intRows As Integer
        Dim saveCells(,) As Object
        ' Row 1 receives the column headers. Excel cells are 1-based while grid columns are
        ' 0-based, hence i - 1.
        intCols = DataGridView1.Columns.Count '获得datagridview列数
        For i = 1 To intCols
            xlSheet.cells(1, i) = DataGridView1.Columns.Item(i - 1).HeaderCell.Value '顺序写入表头
        Next i

        '二维数组循环赋值添加数据到表中
        intRows = DataGridView1.Rows.Count '获取DataGridView行数
        ' All values are gathered into a two-dimensional array sized rows by columns and written
        ' to the sheet in one Range assignment starting at A2, rather than one COM call per cell.
        ' Guid values are turned into strings first; other values go in as they are.
        ReDim saveCells(intRows - 1, intCols - 1)
        i = 1
        Do While i <= intRows
            j = 1
            Do While j <= intCols
                If DataGridView1.Item(j - 1, i - 1).Value.GetType().ToString() <> "System.Guid" Then
                    saveCells(i - 1, j - 1) = DataGridView1.Item(j - 1, i - 1).Value
                Else
                    saveCells(i - 1, j - 1) = DataGridView1.Item(j - 1, i - 1).Value.ToString()
                End If
                j = j + 1
            Loop
            i = i + 1
        Loop

        '写入table第二行开始的单元格数据
        xlSheet.range("A2").Resize(DataGridView1.Rows.Count, DataGridView1.Columns.Count).Value = saveCells

        xlSheet.Cells.EntireColumn.AutoFit() '自动调整列宽
        ' The sheet is named after the date in the APACHE评分 form's DateTimePicker, formatted as
        ' yyyyMMdd, not after any grid row.
        xlSheet.Name = APACHE评分.DateTimePicker1.Value.ToString("yyyyMMdd")
        ' Excel is left visible with the workbook open for the user to save, and only this
        ' handler's references to it are dropped.
        ExcelObj.visible = True
        xlSheet = Nothing
        xlBook = Nothing
        ExcelObj = Nothing

    End Sub

End Class
End Namespace
