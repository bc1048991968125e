' Collects a six-item score on a form, where each row of five radio buttons writes 0 to 4 into its
' item box and recomputes the sum in ZfTB. On load the form binds DGV1 to the whole SOFA评分 table,
' copies the row whose second column matches ZyhTB into the controls, and loads a print template
' from resources into Grid. The save button inserts a new row keyed by a time-based stamp when its
' caption is 保存; otherwise it updates the row whose stamp is in HC3TB. Printing reloads the
' template and fills it from the controls, and FhButton either cancels update mode or hands the
' total back to the 录入 form that opened this one.
Imports System.Drawing.Printing
Imports System.IO
Imports unvell.ReoGrid
Imports unvell.ReoGrid.IO
Imports unvell.ReoGrid.Print

Namespace Sunny.UI.Demo
Public Class SOFA
    ''' <summary>
    ''' Created once with this form passed in and kept for the form's lifetime; the query, update
    ''' and cancel paths all reopen this same instance with ShowDialog.
    ''' </summary>
    Private S2 As New Forms.S2(Me)
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub
    ''' <summary>
    ''' Used when a 录入 form opens this one; via keeps that form so FhButton_Click can write the
    ''' total into its SofaTB. With the parameterless constructor via stays Nothing.
    ''' </summary>
    Public Sub New(ByVal form As 录入)
        InitializeComponent()
        via = form
    End Sub

    Dim via As 录入
    ''' <summary>
    ''' The order matters: the total is cleared first, and DGV1 is filled before Xianshi scans it.
    ''' YyTB is read from a newly constructed Home instance, so it gets whatever that instance holds
    ''' right after construction.
    ''' </summary>
    Private Sub FrmAddClass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PgrqDTP.Value = Now
        ZfTB.Text = ""

        Dim [myclass] As New Home
        YyTB.Text = [myclass].YyTB.Text

        DGV1.DataSource = LoadClass2() '要比较的表

        Xianshi()

        ' The stream wraps the embedded template bytes and is disposed once Grid has read them.
        Using SaveFile As New MemoryStream(My.Resources.SOFA)
            Grid.Load(SaveFile, FileFormat.ReoGridFormat)
        End Using

    End Sub

    ''' <summary>
    ''' Returns every row of SOFA评分 from DBOperate; as a side effect it makes DGV1 read-only.
    ''' </summary>
    Public Function LoadClass2() As DataTable

        DGV1.ReadOnly = True
        Dim strSQL As String
        strSQL = "SELECT * FROM SOFA评分"
        Dim dt As DataTable
        dt = DBOperate(strSQL)
        Return dt

    End Function
    ''' <summary>
    ''' Compares column 1 of each grid row with ZyhTB and, on a match, copies columns 4 to 11 into
    ''' the date, the six item boxes and the total, in the same order the INSERT writes them. The
    ''' loop never exits early, so if rows 3 and 7 both match, row 7's values are the ones left.
    ''' Only text boxes are set; no radio button gets checked.
    ''' </summary>
    Private Sub Xianshi()
        '显示相同数据
        Dim iRowCount As Integer
        Dim iCurRow As Integer
        iRowCount = DGV1.Rows.Count
        For iCurRow = 0 To DGV1.Rows.Count - 1
            If DGV1.Rows(iCurRow).Cells(1).Value = ZyhTB.Text Then
                PgrqDTP.Value = DGV1.Rows(iCurRow).Cells(4).Value
                TB1.Text = DGV1.Rows(iCurRow).Cells(5).Value
                TB4.Text = DGV1.Rows(iCurRow).Cells(6).Value
                TB2.Text = DGV1.Rows(iCurRow).Cells(7).Value
                TB5.Text = DGV1.Rows(iCurRow).Cells(8).Value
                TB3.Text = DGV1.Rows(iCurRow).Cells(9).Value
                TB6.Text = DGV1.Rows(iCurRow).Cells(10).Value
                ZfTB.Text = DGV1.Rows(iCurRow).Cells(11).Value
            End If
        Next
    End Sub

    'SQL 文本转义
    Private Function SqlText(ByVal value As String) As String
        ' Nothing becomes an empty string; any other value has each single quote doubled, so a'b
        ' becomes a''b inside the quoted SQL literal.
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    '保存
    Private Sub BcButton_Click(sender As Object, e As EventArgs) Handles BcButton.Click
        ' Because the test uses And, the message shows only when both name and hospital number are
        ' empty; one filled field lets the save go on. Every item box must be non-empty, though,
        ' and a 0 counts as filled.
        If XmTB.Text = "" And ZyhTB.Text = "" Then
            UIMessageDialog.ShowMessageDialog("请输入姓名、住院号!", UILocalize.InfoTitle, False, Style, True)
        ElseIf TB1.Text = "" Or TB4.Text = "" Or TB2.Text = "" Or
            TB5.Text = "" Or TB3.Text = "" Or TB6.Text = "" Then
            UIMessageDialog.ShowMessageDialog("存在未评估的项目!", UILocalize.InfoTitle, False, Style, True)
        Else
            ' The caption selects the mode: 保存 inserts through Yanzheng, any other caption updates
            ' through GX. The stamp is SOFA followed by 14 digits from year to second, so two
            ' saves within the same second give the same stamp and the second one is rejected at
            ' the duplicate check.
            If BcButton.Text = "保存" Then
                Dim strDate As String
                strDate = "SOFA" & Now.ToString("yyyyMMddHHmmss")
                Yanzheng(strDate)
            Else
                GX()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns False when the row limit or a duplicate stamp stops the save, and True once the
    ''' INSERT has been sent.
    ''' </summary>
    Public Function Yanzheng(ByVal str As String) As Boolean
        Dim strSQL As String
        strSQL = "SELECT * FROM 基本信息 "

        Dim dt As DataTable
        dt = DBOperate(strSQL)

        Dim a As New Home
        ' The count comes from 基本信息, not SOFA评分; at 10 or more rows, with BBCheckBox unchecked on
        ' a new Home instance, nothing is saved.
        If dt.Rows.Count >= 10 And a.BBCheckBox.Checked = False Then
            ShowWarningDialog("未注册版本，无法保存超过10条记录", True)
            Return False
        End If

        ' Any existing row with the same stamp blocks the insert, and the message points the user
        ' to the query and update path instead.
        strSQL = "SELECT * FROM SOFA评分 WHERE 时间戳='" & SqlText(str) & "'"

        Dim dtds As DataTable
        dtds = DBOperate(strSQL)
        If dtds.Rows.Count >= 1 Then
            ShowErrorDialog("该时间点已有评估数据，如需修改，请点击查询，找到数据后，再点击修改", True)
            Return False
        End If

        ' Values follow the column list one for one; the date is written as yyyy-MM-dd and yhm
        ' fills the user-name column.
        strSQL = "INSERT INTO SOFA评分(姓名,住院号,年龄,床号,评估日期,呼吸系统,凝血系统,肝脏,循环系统,中枢神经系统,肾脏,总分,时间戳,用户名) " _
            & "VALUES('" & SqlText(XmTB.Text) & "','" & SqlText(ZyhTB.Text) & "',
'" & SqlText(NlTB.Text) & "','" & SqlText(ChTB.Text) & "','" & PgrqDTP.Value.ToString("yyyy-MM-dd") & "', '" & SqlText(TB1.Text) & "','" & SqlText(TB4.Text) & "','" & SqlText(TB2.Text) & "',
'" & SqlText(TB5.Text) & "','" & SqlText(TB3.Text) & "','" & SqlText(TB6.Text) & "','" & SqlText(ZfTB.Text) & "','" & SqlText(str) & "','" & SqlText(yhm) & "')"
        ' The tip is shown before the INSERT runs at the end of the method. The values are already
        ' captured in strSQL, so clearing the controls in fk does not change what is written.
        ShowSuccessTip("保存成功", 1000, True)

        ' When FhButton is visible and reads 返回, the entered values stay on screen so the total
        ' can still be returned; in every other case fk clears the form.
        If FhButton.Visible = True And FhButton.Text = "返回" Then
        Else
            fk()
        End If

        Dim dts As DataTable
        dts = DBOperate(strSQL)
        Return True
    End Function

    '更新
    Private Sub GX()
        Dim strSQL As String
        strSQL = "SELECT * FROM sofa评分"
        Dim dts As DataTable
        dts = DBOperate(strSQL)

        ' The stamp from HC3TB is both written and used in the WHERE clause, so the stamp of the
        ' edited row never changes; HC3TB has to hold the stamp of the row being edited.
        strSQL = "UPDATE SOFA评分 SET 姓名='" & SqlText(XmTB.Text) & "',住院号='" & SqlText(ZyhTB.Text) & "',年龄 ='" & SqlText(NlTB.Text) & "',床号 ='" & SqlText(ChTB.Text) & "',评估日期 ='" & PgrqDTP.Value.ToString("yyyy-MM-dd") & "',
呼吸系统 ='" & SqlText(TB1.Text) & "',凝血系统 ='" & SqlText(TB4.Text) & "',肝脏 ='" & SqlText(TB2.Text) & "',循环系统 ='" & SqlText(TB5.Text) & "',中枢神经系统 ='" & SqlText(TB3.Text) & "',肾脏 ='" & SqlText(TB6.Text) & "',总分 ='" & SqlText(ZfTB.Text) & "',
时间戳 ='" & SqlText(HC3TB.Text) & "',用户名='" & SqlText(yhm) & "' WHERE 时间戳='" & SqlText(HC3TB.Text) & "'"
        ShowSuccessTip("更新成功", 1000, True)
        Dim dt As DataTable
        dt = DBOperate(strSQL)
        ' After the update the form is cleared and put back into insert mode. S2 is then shown
        ' modally, and its grid is reloaded only after that dialog closes.
        fk()
        BcButton.Text = "保存"
        FhButton.Visible = False

        S2.ShowDialog()
        S2.DGV1.DataSource = S2.LoadClass()
        Visible = True
    End Sub

    '清空填入数据
    Public Sub fk()
        Dim RadioButtons(,) As UIRadioButton
        RadioButtons = {{RB1a, RB1b, RB1c, RB1d, RB1e}, {RB2a, RB2b, RB2c, RB2d, RB2e}, {RB3a, RB3b, RB3c, RB3d, RB3e}, {RB4a, RB4b, RB4c, RB4d, RB4e}, {RB5a, RB5b, RB5c, RB5d, RB5e}, {RB6a, RB6b, RB6c, RB6d, RB6e}}
        Dim I, J As Integer
        For I = 0 To RadioButtons.GetLength(0) - 1
            For J = 0 To RadioButtons.GetLength(1) - 1
                RadioButtons(I, J).Checked = False
            Next
        Next

        Dim tb() As UITextBox
        ' HC3TB is included, so clearing also drops the stamp that GX would use as its key.
        tb = {HC3TB, XmTB, ZyhTB, NlTB, ChTB, TB1, TB2, TB3, TB4, TB5, TB6, ZfTB}
        For Each P As UITextBox In tb
            P.Text = ""
        Next

        PgrqDTP.Value = Now
    End Sub

    '打印
    Private Sub DyButton_Click(sender As Object, e As EventArgs) Handles DyButton.Click
        ' Without any installed printer the method stops before touching the grid.
        If PrinterSettings.InstalledPrinters.Count <= 0 Then
            ShowWarningDialog("当前系统未安装打印，无法使用打印功能", True)
            Exit Sub
        End If
        ' Each print starts from the blank template, so no earlier print's option cells stay.
        Using ms As New MemoryStream(My.Resources.SOFA)
            ' Reloading also discards whatever an earlier print wrote into the header and total
            ' cells.
            Grid.Load(ms, FileFormat.ReoGridFormat)
        End Using
        Dim sheet As Worksheet = Grid.CurrentWorksheet

        ' Header cells: A1 gets YyTB, row 3 gets name, hospital number, age with 岁 appended, and
        ' bed.
        sheet.SetCellData(New CellPosition("A1"), YyTB.Text)
        sheet.SetCellData(New CellPosition("B3"), XmTB.Text)
        sheet.SetCellData(New CellPosition("E3"), ZyhTB.Text)
        sheet.SetCellData(New CellPosition("G3"), NlTB.Text & "岁")
        sheet.SetCellData(New CellPosition("I3"), ChTB.Text)

        ' Each item has five template rows, one per level, and only the checked radio's row
        ' receives the score. Items 1, 2 and 3 go in column D and items 4, 5 and 6 in column I, at
        ' rows 6 to 10, 14 to 18 and 22 to 26. For example, RB4c checked with TB4 holding 2 puts 2
        ' into I8; with no radio checked, that item's rows stay empty.
        If RB1a.Checked Then sheet.SetCellData(New CellPosition("D6"), TB1.Text) '1
        If RB1b.Checked Then sheet.SetCellData(New CellPosition("D7"), TB1.Text)
        If RB1c.Checked Then sheet.SetCellData(New CellPosition("D8"), TB1.Text)
        If RB1d.Checked Then sheet.SetCellData(New CellPosition("D9"), TB1.Text)
        If RB1e.Checked Then sheet.SetCellData(New CellPosition("D10"), TB1.Text)

        If RB4a.Checked Then sheet.SetCellData(New CellPosition("I6"), TB4.Text) '4
        If RB4b.Checked Then sheet.SetCellData(New CellPosition("I7"), TB4.Text)
        If RB4c.Checked Then sheet.SetCellData(New CellPosition("I8"), TB4.Text)
        If RB4d.Checked Then sheet.SetCellData(New CellPosition("I9"), TB4.Text)
        If RB4e.Checked Then sheet.SetCellData(New CellPosition("I10"), TB4.Text)

        If RB2a.Checked Then sheet.SetCellData(New CellPosition("D14"), TB2.Text)  '2
        If RB2b.Checked Then sheet.SetCellData(New CellPosition("D15"), TB2.Text)
        If RB2c.Checked Then sheet.SetCellData(New CellPosition("D16"), TB2.Text)
        If RB2d.Checked Then sheet.SetCellData(New CellPosition("D17"), TB2.Text)
        If RB2e.Checked Then sheet.SetCellData(New CellPosition("D18"), TB2.Text)

        If RB5a.Checked Then sheet.SetCellData(New CellPosition("I14"), TB5.Text)  '5
        If RB5b.Checked Then sheet.SetCellData(New CellPosition("I15"), TB5.Text)
        If RB5c.Checked Then sheet.SetCellData(New CellPosition("I16"), TB5.Text)
        If RB5d.Checked Then sheet.SetCellData(New CellPosition("I17"), TB5.Text)
        If RB5e.Checked Then sheet.SetCellData(New CellPosition("I18"), TB5.Text)

        If RB3a.Checked Then sheet.SetCellData(New CellPosition("D22"), TB3.Text)  '3
        If RB3b.Checked Then sheet.SetCellData(New CellPosition("D23"), TB3.Text)
        If RB3c.Checked Then sheet.SetCellData(New CellPosition("D24"), TB3.Text)
        If RB3d.Checked Then sheet.SetCellData(New CellPosition("D25"), TB3.Text)
        If RB3e.Checked Then sheet.SetCellData(New CellPosition("D26"), TB3.Text)

        If RB6a.Checked Then sheet.SetCellData(New CellPosition("I22"), TB6.Text)  '6
        If RB6b.Checked Then sheet.SetCellData(New CellPosition("I23"), TB6.Text)
        If RB6c.Checked Then sheet.SetCellData(New CellPosition("I24"), TB6.Text)
        If RB6d.Checked Then sheet.SetCellData(New CellPosition("I25"), TB6.Text)
        If RB6e.Checked Then sheet.SetCellData(New CellPosition("I26"), TB6.Text)

        ' The total goes to C28 and the assessment date to G30.
        sheet.SetCellData(New CellPosition("C28"), ZfTB.Text)

        sheet.SetCellData(New CellPosition("G30"), PgrqDTP.Value.ToString("yyyy-MM-dd"))

        ' The print session and preview dialog are both disposed after the modal preview closes.
        ' PrintableRange is set to UsedRange so only the filled area prints; the preview opens at
        ' 680 by 880 pixels at 100 percent zoom.
        Using ps As PrintSession = sheet.CreatePrintSession()

            Using ppd As New PrintPreviewDialog
                sheet.PrintableRange = sheet.UsedRange
                ppd.Document = ps.PrintDocument
                ppd.SetBounds(0, 0, 680, 880)
                ppd.PrintPreviewControl.Zoom = 1.0
                ppd.ShowDialog(Me)
            End Using
        End Using

    End Sub


    '获取评分
    Private Sub Xj()
        ' Val turns an empty or non-numeric box into 0, so a partial total still shows: TB1
        ' holding 2 and TB4 holding 3 with the rest empty gives 5. The Double sum is converted to
        ' text when assigned.
        ZfTB.Text = Val(TB1.Text) + Val(TB4.Text) + Val(TB2.Text) +
            Val(TB5.Text) + Val(TB3.Text) + Val(TB6.Text)
    End Sub

    '呼吸
    Private Sub RadioButton1_ValueChanged(sender As Object, e As Boolean) Handles RB1a.ValueChanged
        ' The handler ignores e, so it writes 0 whenever RB1a's value changes, whether it becomes
        ' checked or unchecked; the total is recomputed right after.
        TB1.Text = 0
        Xj()
    End Sub

    Private Sub RadioButton2_ValueChanged(sender As Object, e As Boolean) Handles RB1b.ValueChanged
        TB1.Text = 1
        Xj()
    End Sub

    Private Sub RadioButton3_ValueChanged(sender As Object, e As Boolean) Handles RB1c.ValueChanged
        TB1.Text = 2
        Xj()
    End Sub

    Private Sub RadioButton4_ValueChanged(sender As Object, e As Boolean) Handles RB1d.ValueChanged
        TB1.Text = 3
        Xj()
    End Sub

    Private Sub RadioButton5_ValueChanged(sender As Object, e As Boolean) Handles RB1e.ValueChanged
        TB1.Text = 4
        Xj()
    End Sub

    '凝血
    Private Sub RadioButton11_ValueChanged(sender As Object, e As Boolean) Handles RB4a.ValueChanged
        ' The RB4 row feeds TB4 with 0 to 4 the same way; the print routine puts that value in
        ' column I, rows 6 to 10.
        TB4.Text = 0
        Xj()
    End Sub

    Private Sub RadioButton12_ValueChanged(sender As Object, e As Boolean) Handles RB4b.ValueChanged
        TB4.Text = 1
        Xj()
    End Sub

    Private Sub RadioButton13_ValueChanged(sender As Object, e As Boolean) Handles RB4c.ValueChanged
        TB4.Text = 2
        Xj()
    End Sub

    Private Sub RadioButton14_ValueChanged(sender As Object, e As Boolean) Handles RB4d.ValueChanged
        TB4.Text = 3
        Xj()
    End Sub

    Private Sub RadioButton15_ValueChanged(sender As Object, e As Boolean) Handles RB4e.ValueChanged
        TB4.Text = 4
        Xj()
    End Sub

    '肝脏
    Private Sub RadioButton21_ValueChanged(sender As Object, e As Boolean) Handles RB2a.ValueChanged
        ' The RB2 row feeds TB2; printed in column D, rows 14 to 18.
        TB2.Text = 0
        Xj()
    End Sub

    Private Sub RadioButton22_ValueChanged(sender As Object, e As Boolean) Handles RB2b.ValueChanged
        TB2.Text = 1
        Xj()
    End Sub

    Private Sub RadioButton23_ValueChanged(sender As Object, e As Boolean) Handles RB2c.ValueChanged
        TB2.Text = 2
        Xj()
    End Sub

    Private Sub RadioButton24_ValueChanged(sender As Object, e As Boolean) Handles RB2d.ValueChanged
        TB2.Text = 3
        Xj()
    End Sub

    Private Sub RadioButton25_ValueChanged(sender As Object, e As Boolean) Handles RB2e.ValueChanged
        TB2.Text = 4
        Xj()
    End Sub

    '循环
    Private Sub RadioButton31_ValueChanged(sender As Object, e As Boolean) Handles RB5a.ValueChanged
        ' The RB5 row feeds TB5; printed in column I, rows 14 to 18.
        TB5.Text = 0
        Xj()
    End Sub

    Private Sub RadioButton32_ValueChanged(sender As Object, e As Boolean) Handles RB5b.ValueChanged
        TB5.Text = 1
        Xj()
    End Sub

    Private Sub RadioButton33_ValueChanged(sender As Object, e As Boolean) Handles RB5c.ValueChanged
        TB5.Text = 2
        Xj()
    End Sub

    Private Sub RadioButton34_ValueChanged(sender As Object, e As Boolean) Handles RB5d.ValueChanged
        TB5.Text = 3
        Xj()
    End Sub

    Private Sub RadioButton35_ValueChanged(sender As Object, e As Boolean) Handles RB5e.ValueChanged
        TB5.Text = 4
        Xj()
    End Sub

    '中枢
    Private Sub RadioButton41_ValueChanged(sender As Object, e As Boolean) Handles RB3a.ValueChanged
        ' The RB3 row feeds TB3; printed in column D, rows 22 to 26.
        TB3.Text = 0
        Xj()
    End Sub

    Private Sub RadioButton42_ValueChanged(sender As Object, e As Boolean) Handles RB3b.ValueChanged
        TB3.Text = 1
        Xj()
    End Sub

    Private Sub RadioButton43_ValueChanged(sender As Object, e As Boolean) Handles RB3c.ValueChanged
        TB3.Text = 2
        Xj()
    End Sub

    Private Sub RadioButton44_ValueChanged(sender As Object, e As Boolean) Handles RB3d.ValueChanged
        TB3.Text = 3
        Xj()
    End Sub

    Private Sub RadioButton45_ValueChanged(sender As Object, e As Boolean) Handles RB3e.ValueChanged
        TB3.Text = 4
        Xj()
    End Sub

    '肾脏
    Private Sub RadioButton51_ValueChanged(sender As Object, e As Boolean) Handles RB6a.ValueChanged
        ' The RB6 row feeds TB6; printed in column I, rows 22 to 26.
        TB6.Text = 0
        Xj()
    End Sub

    Private Sub RadioButton52_ValueChanged(sender As Object, e As Boolean) Handles RB6b.ValueChanged
        TB6.Text = 1
        Xj()
    End Sub

    Private Sub RadioButton53_ValueChanged(sender As Object, e As Boolean) Handles RB6c.ValueChanged
        TB6.Text = 2
        Xj()
    End Sub

    Private Sub RadioButton54_ValueChanged(sender As Object, e As Boolean) Handles RB6d.ValueChanged
        TB6.Text = 3
        Xj()
    End Sub

    Private Sub RadioButton55_ValueChanged(sender As Object, e As Boolean) Handles RB6e.ValueChanged
        TB6.Text = 4
        Xj()
    End Sub

    Private Sub FhButton_Click(sender As Object, e As EventArgs) Handles FhButton.Click
        ' 取消 leaves update mode without saving: the button goes back to insert, the form is
        ' cleared and S2 reopens.
        If FhButton.Text = "取消" Then
            BcButton.Text = "保存"
            FhButton.Visible = False
            fk()
            S2.ShowDialog()
            Exit Sub
        End If
        ' If any item is empty, the user is asked to confirm; on confirmation the form closes and
        ' nothing is written back to the opening form.
        If TB1.Text = "" Or TB4.Text = "" Or TB2.Text = "" Or
            TB5.Text = "" Or TB3.Text = "" Or TB6.Text = "" Then
            If ShowAskDialog("存在未评估的项目或评估不全，如确定此页关闭，不返回数据", True) Then
                Me.Close()
            End If

        Else
            ' Writes the total into the opening form's SofaTB, which needs via to be set, so this
            ' path works only for a form opened through the 录入 constructor.
            via.SofaTB.Text = ZfTB.Text
            Close()
        End If
    End Sub

    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        ' Shows the shared S2 instance modally; this form waits until it closes.
        S2.ShowDialog()
    End Sub
End Class
End Namespace
