' Scores six categories from 0 to 4 with radio buttons and sums them into a total. The total can
' be saved as a row of the SOFA评分 table, handed back to the 数据录入 form, or printed through a
' ReoGrid template. On load, the patient's identity is copied from 数据录入 and Form1, and any stored
' row with the same 住院号 is copied into the score boxes. Each radio handler writes its fixed score
' into one of TextBox1–TextBox6 and then calls xj, which recomputes TextBox7. Saving and returning
' both refuse while any of the six boxes is empty. Printing uses the radio states to choose the
' template row for each score.
Imports System.Drawing.Printing
Namespace ICU质控软件
Public Class SOFA评分

    ''' <summary>
    ''' The order matters here: ZyhTB must be filled from 数据录入 before xianshi runs, because xianshi
    ''' matches rows against it. TextBox7 is cleared first, so it stays empty unless xianshi finds a
    ''' stored row. If no name came from 数据录入, FhButton is hidden, because there is no caller to
    ''' return a total to.
    ''' </summary>
    Private Sub FrmAddClass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox7.Text = ""

        ' Builds the title from the fixed name, the title set in the designer and the text of
        ' Form1.YyTB. For example, a designer title "SOFA评分" becomes "ICU质控软件 — SOFA评分  ~  "
        ' followed by that text.
        Me.Text = "ICU质控软件" + " — " + Me.Text + "  ~  " + Form1.YyTB.Text
        XmTB.Text = 数据录入.TextBox1.Text
        ZyhTB.Text = 数据录入.TextBox2.Text
        NlTB.Text = 数据录入.TextBox3.Text
        YyTB.Text = Form1.YyTB.Text
        If XmTB.Text = "" Then
            FhButton.Visible = False
        End If

        ' The grid must be bound before xianshi runs, because xianshi reads its rows rather than
        ' querying the database again.
        Me.DataGridView2.DataSource = LoadClass2()
        xianshi()

        ' Loads the print template from the embedded resource SOFA in ReoGrid's own format. The
        ' Using block releases the memory stream once Load has read it.
        Using fs As New IO.MemoryStream(My.Resources.SOFA)
            Grid.Load(fs, unvell.ReoGrid.IO.FileFormat.ReoGridFormat)
        End Using

        BtLabel.Text = YyTB.Text + "   " + "SOFA评分软件"
        ' Centres the label horizontally at a fixed top offset of 18. For example, a form 800 wide
        ' and a label 200 wide give x = 400 − 100 = 300.
        Dim center As Double
        center = Me.Width / 2 - BtLabel.Width / 2
        BtLabel.Location = New System.Drawing.Point(CInt(center), 18)

        ' Label1 is shown when BBCheckBox is unchecked; the same flag turns on the 10-record limit
        ' in Yanzheng.
        If Form1.BBCheckBox.Checked = False Then
            Label1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Returns every row of SOFA评分 through DBOperation3. It also sets the grid to read-only as a
    ''' side effect.
    ''' </summary>
    Public Function LoadClass2() As DataTable
        DataGridView2.ReadOnly = True '只读于DataGridView控件
        Dim strsql As String = "SELECT * FROM SOFA评分"
        Dim blldt As DataTable = DBOperation3.DBOperate(strsql)
        Return blldt
    End Function
    ''' <summary>
    ''' Scans the bound rows and compares column 1 with ZyhTB. On a match it copies column 4 into
    ''' the date picker, columns 5–10 into TextBox1–TextBox6 and column 11 into TextBox7. Each match
    ''' overwrites the previous one, so the last matching row wins; with no rows, b is −1 and the
    ''' loop never runs. These cell indexes are positional and must stay in step with the table's
    ''' column order.
    ''' </summary>
    Private Sub xianshi()
        Dim a As Integer = DataGridView2.Rows.Count
        Dim b As Integer = DataGridView2.Rows.Count - 1
        Dim i As Integer = 0
        Do While i <= b
            If DataGridView2.Rows(i).Cells(1).Value = ZyhTB.Text Then
                DateTimePicker1.Value = DataGridView2.Rows(i).Cells(4).Value '将符合条件的记录内容放入Textbox控件   

                TextBox1.Text = DataGridView2.Rows(i).Cells(5).Value
                TextBox2.Text = DataGridView2.Rows(i).Cells(6).Value
                TextBox3.Text = DataGridView2.Rows(i).Cells(7).Value
                TextBox4.Text = DataGridView2.Rows(i).Cells(8).Value
                TextBox5.Text = DataGridView2.Rows(i).Cells(9).Value
                TextBox6.Text = DataGridView2.Rows(i).Cells(10).Value
                TextBox7.Text = DataGridView2.Rows(i).Cells(11).Value
            End If
            i = i + 1
        Loop
    End Sub

    ''' <summary>
    ''' The first check stops the save only when both name and 住院号 are empty. Then all six category
    ''' boxes must hold a value. Only a button reading "保存" goes on to Yanzheng, and its Boolean
    ''' result is not used here.
    ''' </summary>
    Private Sub BcButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BcButton.Click
        If XmTB.Text = "" And ZyhTB.Text = "" Then
            MsgBox("请输入姓名、住院号!", MsgBoxStyle.Exclamation, "消息框")
            Exit Sub
        End If
        If TextBox1.Text = "" Or TextBox2.Text = "" Or TextBox3.Text = "" Or TextBox4.Text = "" Or TextBox5.Text = "" Or TextBox6.Text = "" Then
            MsgBox("存在未评估的项目", MsgBoxStyle.Exclamation, "消息框")
            Exit Sub
        End If
        If BcButton.Text = "保存" Then
            Dim chaxunzyh As String = ZyhTB.Text
            Yanzheng(chaxunzyh)
        Else
        End If
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a '...' SQL literal. For example,
    ''' O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlText(ByVal s As String) As String
        Return Replace(s, "'", "''")
    End Function

    ''' <summary>
    ''' Runs two gates in order, the record limit and then the duplicate 住院号 check, before
    ''' inserting. It returns True only on the insert path.
    ''' </summary>
    Public Function Yanzheng(ByVal str As String) As Boolean
        Dim strsql2 As String
        Dim blldt2 As DataTable

        strsql2 = "SELECT * FROM 基本信息 "
        blldt2 = DBOperation.DBOperate(strsql2)
        ' The limit counts rows in 基本信息 through DBOperation, not rows in SOFA评分. So with 10 or
        ' more 基本信息 rows and BBCheckBox unchecked, no SOFA record can be saved at all.
        If blldt2.Rows.Count >= 10 And Form1.BBCheckBox.Checked = False Then
            MsgBox("未注册版本，无法保存超过10条记录", MsgBoxStyle.Exclamation, "消息框")
            Return False
        End If

        ' Any existing row with this 住院号 blocks the save. This method only ever inserts and never
        ' updates an existing row.
        strsql2 = "SELECT * FROM SOFA评分 WHERE 住院号='" + SqlText(str) + "'"
        blldt2 = DBOperation3.DBOperate(strsql2)

        If blldt2.Rows.Count >= 1 Then
            MsgBox("你输入的住院号已经存在，如果该患者多次住院，建议住院号后+02标示为第2次住院", MsgBoxStyle.Exclamation, "消息框")
            Return False
        Else
            Dim strsql As String
            Dim blldt As DataTable
            ' The values follow the listed column order. The date is written as yyyy/MM/dd text,
            ' and TextBox7 supplies 总分.
            strsql = "INSERT INTO SOFA评分(姓名,住院号,年龄,床号,评估日期,呼吸系统,肝脏,中枢神经系统,凝血系统,循环系统,肾脏,总分) VALUES('" + SqlText(XmTB.Text) + "','" + SqlText(str) + "'," + vbCrLf + _
            "'" + SqlText(NlTB.Text) + "','" + SqlText(ChTB.Text) + "','" + DateTimePicker1.Value.ToString("yyyy/MM/dd") + "', '" + TextBox1.Text + "','" + TextBox2.Text + "','" + TextBox3.Text + "'," + vbCrLf + _
            "'" + TextBox4.Text + "','" + TextBox5.Text + "','" + TextBox6.Text + "','" + SqlText(TextBox7.Text) + "')"
            blldt = DBOperation3.DBOperate(strsql)
            MsgBox("保存成功", MsgBoxStyle.Exclamation, "消息框")
            Return True
        End If
    End Function

    ''' <summary>
    ''' Stops before touching the worksheet when the system reports no installed printers.
    ''' </summary>
    Private Sub DyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DyButton.Click

        If PrinterSettings.InstalledPrinters.Count <= 0 Then
            MsgBox("当前系统未安装打印，无法使用打印功能", MsgBoxStyle.Exclamation, "提示")
            Exit Sub
        End If

        ' Writes into the template loaded at startup: the header text goes to A1, and the name,
        ' 住院号, age and bed go to row 3.
        Dim Worksheet As unvell.ReoGrid.Worksheet = Grid.CurrentWorksheet

        Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("A1"), YyTB.Text)
        Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("B3"), XmTB.Text)

        Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("E3"), ZyhTB.Text)
        ' Age is printed with the 岁 suffix, so "65" appears as "65岁".
        Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("G3"), NlTB.Text + "岁")

        Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I3"), ChTB.Text)
        For Each bandCell As String In New String() {"D6", "D7", "D8", "D9", "D10", "I6", "I7", "I8", "I9", "I10", "D14", "D15", "D16", "D17", "D18", "I14", "I15", "I16", "I17", "I18", "D22", "D23", "D24", "D25", "D26", "I22", "I23", "I24", "I25", "I26"}
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition(bandCell), Nothing)
        Next
        ' Each radio puts its category score into the row for its level, with the first button of
        ' a group at the band's top row. For example, RadioButton3 is worth 2, so TextBox1 goes
        ' into D8. If no radio in a group is checked, that category prints nothing.
        If RadioButton1.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D6"), TextBox1.Text)
        End If
        If RadioButton2.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D7"), TextBox1.Text)
        End If
        If RadioButton3.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D8"), TextBox1.Text)
        End If
        If RadioButton4.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D9"), TextBox1.Text)
        End If
        If RadioButton5.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D10"), TextBox1.Text)
        End If

        If RadioButton11.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I6"), TextBox2.Text)
        End If
        If RadioButton12.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I7"), TextBox2.Text)
        End If
        If RadioButton13.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I8"), TextBox2.Text)
        End If
        If RadioButton14.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I9"), TextBox2.Text)
        End If
        If RadioButton15.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I10"), TextBox2.Text)
        End If

        ' TextBox3 goes to column D in the second band, rows 14–18.
        If RadioButton21.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D14"), TextBox3.Text)
        End If
        If RadioButton22.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D15"), TextBox3.Text)
        End If
        If RadioButton23.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D16"), TextBox3.Text)
        End If
        If RadioButton24.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D17"), TextBox3.Text)
        End If
        If RadioButton25.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D18"), TextBox3.Text)
        End If

        If RadioButton31.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I14"), TextBox4.Text)
        End If
        If RadioButton32.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I15"), TextBox4.Text)
        End If
        If RadioButton33.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I16"), TextBox4.Text)
        End If
        If RadioButton34.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I17"), TextBox4.Text)
        End If
        If RadioButton35.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I18"), TextBox4.Text)
        End If

        ' TextBox5 goes to column D in the third band, rows 22–26.
        If RadioButton41.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D22"), TextBox5.Text)
        End If
        If RadioButton42.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D23"), TextBox5.Text)
        End If
        If RadioButton43.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D24"), TextBox5.Text)
        End If
        If RadioButton44.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D25"), TextBox5.Text)
        End If
        If RadioButton45.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("D26"), TextBox5.Text)
        End If

        If RadioButton51.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I22"), TextBox6.Text)
        End If
        If RadioButton52.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I23"), TextBox6.Text)
        End If
        If RadioButton53.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I24"), TextBox6.Text)
        End If
        If RadioButton54.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I25"), TextBox6.Text)
        End If
        If RadioButton55.Checked = True Then
            Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("I26"), TextBox6.Text)
        End If
        ' The total goes to C28 and the assessment date to G30, using the same format as the saved
        ' record.
        Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("C28"), TextBox7.Text)

        Worksheet.SetCellData(New unvell.ReoGrid.CellPosition("G30"), DateTimePicker1.Value.ToString("yyyy/MM/dd"))


        ' Creates the print session, then limits the printable range to a block that starts at A1
        ' and is given as row, column, row count and column count.
        Dim PrintSession As unvell.ReoGrid.Print.PrintSession = Worksheet.CreatePrintSession()
        Dim PreviewDialog As New PrintPreviewDialog
        Worksheet.PrintableRange = New unvell.ReoGrid.RangePosition(0, 0, 29, 29)
        PreviewDialog.Document = PrintSession.PrintDocument
        ' The preview opens at the screen's top-left corner at 1024×1080 and 100% zoom. ShowDialog
        ' is modal, so Dispose runs only after the user closes the preview.
        PreviewDialog.SetBounds(0, 0, 1024, 1080)
        PreviewDialog.PrintPreviewControl.Zoom = 1.0
        PreviewDialog.ShowDialog(Me)
        PreviewDialog.Dispose()

    End Sub

    ''' <summary>
    ''' Val reads the leading number of each box and treats an empty box as 0. For example, 2, 1, 0,
    ''' 3, 4 and 1 sum to 11, and that Double is shown in TextBox7 as "11".
    ''' </summary>
    Private Sub xj()
        TextBox7.Text = Val(TextBox1.Text) + Val(TextBox2.Text) + Val(TextBox3.Text) + Val(TextBox4.Text) + Val(TextBox5.Text) + Val(TextBox6.Text)
    End Sub

    ''' <summary>
    ''' RadioButton1 to RadioButton5 write 0 to 4 into TextBox1. The integer becomes the box's text,
    ''' and xj then refreshes the total.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        TextBox1.Text = 0
        xj()
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        TextBox1.Text = 1
        xj()
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        TextBox1.Text = 2
        xj()
    End Sub
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        TextBox1.Text = 3
        xj()
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        TextBox1.Text = 4
        xj()
    End Sub
    ''' <summary>
    ''' RadioButton11 to RadioButton15 score TextBox2 from 0 to 4.
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        TextBox2.Text = 0
        xj()
    End Sub
    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        TextBox2.Text = 1
        xj()
    End Sub

    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        TextBox2.Text = 2
        xj()
    End Sub

    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        TextBox2.Text = 3
        xj()
    End Sub
    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        TextBox2.Text = 4
        xj()
    End Sub
    ''' <summary>
    ''' RadioButton21 to RadioButton25 score TextBox3 from 0 to 4.
    ''' </summary>
    Private Sub RadioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.CheckedChanged
        TextBox3.Text = 0
        xj()
    End Sub
    Private Sub RadioButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        TextBox3.Text = 1
        xj()
    End Sub

    Private Sub RadioButton23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton23.CheckedChanged
        TextBox3.Text = 2
        xj()
    End Sub

    Private Sub RadioButton24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton24.CheckedChanged
        TextBox3.Text = 3
        xj()
    End Sub
    Private Sub RadioButton25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton25.CheckedChanged
        TextBox3.Text = 4
        xj()
    End Sub
    ''' <summary>
    ''' RadioButton31 to RadioButton35 score TextBox4 from 0 to 4.
    ''' </summary>
    Private Sub RadioButton31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton31.CheckedChanged
        TextBox4.Text = 0
        xj()
    End Sub

    Private Sub RadioButton32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton32.CheckedChanged
        TextBox4.Text = 1
        xj()
    End Sub

    Private Sub RadioButton33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton33.CheckedChanged
        TextBox4.Text = 2
        xj()
    End Sub
    Private Sub RadioButton34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton34.CheckedChanged
        TextBox4.Text = 3
        xj()
    End Sub

    Private Sub RadioButton35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton35.CheckedChanged
        TextBox4.Text = 4
        xj()
    End Sub
    ''' <summary>
    ''' RadioButton41 to RadioButton45 score TextBox5 from 0 to 4.
    ''' </summary>
    Private Sub RadioButton41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton41.CheckedChanged
        TextBox5.Text = 0
        xj()
    End Sub

    Private Sub RadioButton42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton42.CheckedChanged
        TextBox5.Text = 1
        xj()
    End Sub

    Private Sub RadioButton43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton43.CheckedChanged
        TextBox5.Text = 2
        xj()
    End Sub

    Private Sub RadioButton44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton44.CheckedChanged
        TextBox5.Text = 3
        xj()
    End Sub
    Private Sub RadioButton45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton45.CheckedChanged
        TextBox5.Text = 4
        xj()
    End Sub

    Private Sub RadioButton51_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton51.CheckedChanged
        TextBox6.Text = 0
        xj()
    End Sub

    Private Sub RadioButton52_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton52.CheckedChanged
        TextBox6.Text = 1
        xj()
    End Sub

    Private Sub RadioButton53_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton53.CheckedChanged
        TextBox6.Text = 2
        xj()
    End Sub

    Private Sub RadioButton54_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton54.CheckedChanged
        TextBox6.Text = 3
        xj()
    End Sub
    Private Sub RadioButton55_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton55.CheckedChanged
        TextBox6.Text = 4
        xj()
    End Sub

    ''' <summary>
    ''' Applies the same completeness check as saving, then hands the total to 数据录入.TextBox8 and
    ''' closes. Nothing is written to the database on this path.
    ''' </summary>
    Private Sub FhButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FhButton.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Or TextBox3.Text = "" Or TextBox4.Text = "" Or TextBox5.Text = "" Or TextBox6.Text = "" Then
            MsgBox("存在未评估的项目", MsgBoxStyle.Exclamation, "消息框")
            Exit Sub
        End If
        数据录入.TextBox8.Text = TextBox7.Text
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens the SOFA评分查询 form without blocking this one, so both stay usable.
    ''' </summary>
    Private Sub CxButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CxButton.Click
        SOFA评分查询.Show()
    End Sub

End Class
End Namespace
