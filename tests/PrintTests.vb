Imports System.Drawing.Printing
Imports System.IO
Imports ClosedXML.Excel
Imports ICU质控软件

''' <summary>
''' Printing and Excel export: 打印 fills the report template in the page's hidden grid and previews it
''' on the installed printer (the CUPS PDF queue); 导至EXCEL hands the history grid to Excel, which
''' saves it in Documents under the sheet's name.
''' </summary>
Public Class PrintTests
    Inherits FrameTest

    ''' <summary>
    ''' Formatted as yyyy-MM-dd because the reports' date cells are compared with it as text. It is
    ''' taken once, when the test instance is built.
    ''' </summary>
    Private ReadOnly today As String = Date.Today.ToString("yyyy-MM-dd")

    ''' <summary>The page of node 评分 › (i), as a click in the menu shows it.</summary>
    Private Function Menu(i As Integer) As Control
        ' Node 4 of the header is the 评分 group. Clicking a child makes its page the selected tab,
        ' and that page is the tab's first control.
        frame.Header.ClickNode(frame.Header.Nodes(4).Nodes(i))
        Return frame.MainTabControl.SelectedTab.Controls(0)
    End Function

    ''' <summary>Once a form of type T shows, act drives it from the message loop.</summary>
    Private Shared Sub WhenShown(Of T As Form)(act As Action(Of T))
        ' Polling is needed because the click that opens the form blocks in that form's message
        ' loop until it closes. Timer ticks are still raised inside that loop, so act can drive
        ' the form from there.
        Dim tm As New Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                ' Only a visible form counts, so an instance that is built but not
                                ' yet shown is passed over until a later tick.
                                Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                If f Is Nothing Then Return
                                ' The timer is disposed before act runs, so no second tick can
                                ' call act again while act is itself pumping messages, for example
                                ' through a preview dialog.
                                tm.Dispose()
                                act(f)
                            End Sub
        tm.Start()
    End Sub

    ''' <summary>The history form that 查询 on the page opens, with its first row clicked; act drives it.</summary>
    Private Shared Sub History(Of T As Form)(page As Control, act As Action(Of T))
        ' The handler is armed before the click at the end, since that click only returns once the
        ' handler has closed the history form.
        WhenShown(Of T)(Sub(f)
                            Dim grid As DataGridView = C(f, "DGV1")
                            ' Selecting the first row gives 打印 and 导至EXCEL a current row to work
                            ' on.
                            ClickRow(grid, 0)
                            act(f)
                            ' Closing here lets the blocked 查询 click return to the test.
                            f.Close()
                        End Sub)
        C(page, "CxButton").PerformClick()
    End Sub

    ''' <summary>Presses 打印 on owner and renders its preview. Returns the cells of the report
    ''' in the grid (saved as .xlsx and read back), by address.</summary>
    Private Shared Function Print(owner As Control, grid As String) As Dictionary(Of String, String)
        ' A PreviewPrintController makes Print render the pages to memory, so the document's page
        ' handlers run without a job reaching the printer. Closing the dialog then lets the 打印
        ' click return.
        WhenShown(Of PrintPreviewDialog)(Sub(dlg)
                                             Dim preview As New PreviewPrintController
                                             dlg.Document.PrintController = preview
                                             dlg.Document.Print()
                                             dlg.Close()
                                         End Sub)
        C(owner, "DyButton").PerformClick()
        ' Every call overwrites the same temp file.
        Dim file = Path.Combine(Path.GetTempPath(), "report.xlsx")
        ' The grid is saved after printing, so its cells hold what 打印 wrote into the template.
        CType(C(owner, grid), unvell.ReoGrid.ReoGridControl).Save(file, unvell.ReoGrid.IO.FileFormat.Excel2007)
        Using book As New XLWorkbook(file)
            ' CellsUsed skips empty cells, so a blank report cell has no key. Keys are relative
            ' addresses such as "B3".
            Return book.Worksheet(1).CellsUsed().ToDictionary(Function(x) x.Address.ToStringRelative(), Function(x) x.GetString())
        End Using
    End Function

    ''' <summary>
    ''' Values come back in the order of the addresses. An address with no key gives "", which is
    ''' how the tests assert that a cell is blank.
    ''' </summary>
    Private Shared Function Cells(report As Dictionary(Of String, String), ParamArray addresses() As String) As String()
        Return addresses.Select(Function(a) If(report.ContainsKey(a), report(a), "")).ToArray()
    End Function

    ''' <summary>
    ''' Arguments alternate control name and text, as in "NlTB", "60". An odd count throws when
    ''' pairs(i + 1) is read.
    ''' </summary>
    Private Shared Sub Fill(page As Control, ParamArray pairs() As String)
        For i = 0 To pairs.Length - 1 Step 2
            C(page, pairs(i)).Text = pairs(i + 1)
        Next
    End Sub

    <Fact>
    Public Sub SofaPrintsThePatientTheSixOrganScoresTheTotalAndTheDate()
        Dim page = Menu(1)
        ' The age is typed as a bare number; the report shows it with 岁 appended, so "60" becomes
        ' "60岁".
        Fill(page, "XmTB", "张三", "ZyhTB", "A001", "NlTB", "60", "ChTB", "5")
        ' One radio button per organ. The asserts expect the points 2, 1, 0, 3, 4 and 1, which sum
        ' to the total 11 at C28.
        For Each rb In {"RB1c", "RB4b", "RB2a", "RB5d", "RB3e", "RB6b"}
            C(page, rb).Checked = True
        Next
        Dim report = Print(page, "Grid")
        Assert.Equal({"张三", "A001", "60岁", "5"}, Cells(report, "B3", "E3", "G3", "I3"))
        Assert.Equal({"2", "1", "0", "3", "4", "1"}, Cells(report, "D8", "I7", "D14", "I17", "D26", "I23"))
        Assert.Equal({"SOFA总分", "11", "评估日期", today}, Cells(report, "B28", "C28", "F30", "G30"))
    End Sub

    <Fact>
    Public Sub ApachePrintsOnlyTheOptionsOfThePatientPrintedLast()
        Dim page = Menu(0)
        Fill(page, "XmTB", "张三")
        C(page, "Mxb1CB").Checked = True
        C(page, "Ss2CB").Checked = True
        ' The result of this first print is discarded; it only leaves the first patient's options
        ' in the template.
        Print(page, "Grid")
        Fill(page, "XmTB", "李四")
        C(page, "Mxb1CB").Checked = False
        C(page, "Mxb4CB").Checked = True
        C(page, "Ss1CB").Checked = True
        Dim report = Print(page, "Grid")
        ' F10 and F17 must come back blank after the second print, so nothing from the first print
        ' may remain.
        Assert.Equal({"李四", "", "严重肾脏疾病", "择期手术后", ""}, Cells(report, "B3", "F10", "F13", "F16", "F17"))
    End Sub

    ''' <summary>The hospital name is saved after the SOFA page and its S2 were built.</summary>
    <Fact>
    Public Sub S2PrintsTheChosenSavedRow()
        ' The six values after the assessment date are the organ scores 3, 0, 1, 2, 0 and 4. They
        ' sum to the stored total 10.
        DBOperate("INSERT INTO SOFA评分 VALUES('李四','A002','70','8','2024-05-06','3','0','1','2','0','4','10','2024-05-06 10:00','admin')")
        Dim page = Menu(1)
        Dim report As Dictionary(Of String, String) = Nothing
        ' SaveHospital returns the previous name, and the Finally puts it back for later tests.
        Dim before = Ui.SaveHospital("测试人民医院")
        Try
            History(Of Forms.S2)(page, Sub(s2) report = Print(s2, "grid"))
        Finally
            Ui.SaveHospital(before)
        End Try
        ' A1 holds the hospital name, which is read when 打印 runs, after the form was built.
        Assert.Equal({"测试人民医院", "李四", "A002", "70岁", "8"}, Cells(report, "A1", "B3", "E3", "G3", "I3"))
        ' Set against the SOFA page test, each score sits in the row of its value. Respiratory is
        ' at D6 plus the score, so 3 gives D9 where 2 gave D8. Liver is at D14 plus the score. The
        ' right-hand organs follow the same rule in column I, so kidney 4 gives I26.
        Assert.Equal({"3", "0", "1", "2", "0", "4"}, Cells(report, "D9", "I6", "D15", "I16", "D22", "I26"))
        Assert.Equal({"10", "2024-05-06"}, Cells(report, "C28", "G30"))
    End Sub

    <Fact>
    Public Sub S2PrintsOnlyTheScoresOfTheRowPrintedLast()
        DBOperate("INSERT INTO SOFA评分 VALUES('赵六','A006','70','8','2024-05-06','2','0','0','0','0','0','2','2024-05-06 10:00','admin')")
        DBOperate("INSERT INTO SOFA评分 VALUES('孙七','A007','60','9','2024-05-07','4','0','2','0','0','0','6','2024-05-07 10:00','admin')")
        Dim report As Dictionary(Of String, String) = Nothing
        ' The first row is printed, then the second, and the report must hold only the second.
        History(Of Forms.S2)(Menu(1), Sub(s2)
                                          Print(s2, "grid")
                                          ClickRow(C(s2, "DGV1"), 1)
                                          report = Print(s2, "grid")
                                      End Sub)
        ' By the row-of-value rule, the second row's respiratory 4 and liver 2 land in D10 and
        ' D16. D8 and D14, where the first row's 2 and 0 went, must be blank.
        Assert.Equal({"孙七", "", "4", "", "2"}, Cells(report, "B3", "D8", "D10", "D14", "D16"))
    End Sub

    <Fact>
    Public Sub NutricPrintsTheItemsTheirPointsAndTheTotal()
        Dim page = Menu(5)
        ' Age 80, APACHE 22 and SOFA 7 give 2, 2 and 1 points. With nothing else filled, the total
        ' is 5.
        Fill(page, "XmTB", "王五", "ZyhTB", "A003", "NlTB", "80", "ChTB", "9", "Z2TB", "22", "Z3TB", "7")
        Dim report = Print(page, "Grid")
        Assert.Equal({"王五", "A003", "80岁", "9"}, Cells(report, "B3", "D3", "H3", "J3"))
        Assert.Equal({"80", "2", "22", "2", "7", "1"}, Cells(report, "C7", "D7", "C8", "D8", "C9", "D9"))
        Assert.Equal({"NUTRIC总分", "5", today}, Cells(report, "B21", "C21", "G24"))
        ' Ten rows bring the table to the trial limit, so the save below is refused.
        For i = 1 To 10
            DBOperate("INSERT INTO NUTRIC评分(姓名,时间戳) VALUES('p" & i & "','N" & i & "')")
        Next
        Fill(page, "Z5TB", "0")
        C(page, "Hbz1CB").Checked = True
        C(page, "Hbz3CB").Checked = True
        Assert.Equal({"未注册版本，无法保存超过10条记录"}, Ui.Answering(True, Sub() C(page, "BcButton").PerformClick()))
        ' After the refused save the page still prints. B16 lists the two ticked comorbidities
        ' once each, each followed by a full-width semicolon.
        Assert.Equal({"心肌梗塞；心绞痛；"}, Cells(Print(page, "Grid"), "B16"))
    End Sub

    <Fact>
    Public Sub Nutric2PrintsTheChosenSavedRow()
        DBOperate("INSERT INTO NUTRIC评分 VALUES('2024-05-07','赵六','A004','女','76','3','7','2','25','2','11','2','0','0','','2','1','','0','2024-05-07 09:00','admin')")
        Dim report As Dictionary(Of String, String) = Nothing
        History(Of Forms.NUTRIC2)(Menu(5), Sub(n2) report = Print(n2, "grid"))
        Assert.Equal({"赵六", "A004", "女", "76岁", "3"}, Cells(report, "B3", "D3", "F3", "H3", "J3"))
        Assert.Equal({"25", "2", "11", "2", "2", "1"}, Cells(report, "C8", "D8", "C9", "D9", "C11", "D11"))
        Assert.Equal({"7", "2024-05-07"}, Cells(report, "C21", "G24"))
    End Sub

    ''' <summary>Presses 导至EXCEL in the history form of the page; returns the grid's column headers.</summary>
    Private Shared Function Export(Of T As Form)(page As Control) As String()
        ' Headers are read inside the handler because the form is closed before Export returns.
        Dim headers As String() = Nothing
        History(Of T)(page, Sub(f)
                                Dim grid As DataGridView = C(f, "DGV1")
                                headers = grid.Columns.Cast(Of DataGridViewColumn)().Select(Function(x) x.HeaderText).ToArray()
                                ' The file is read as soon as this click returns, so the export
                                ' must be complete by then.
                                C(f, "DcButton").PerformClick()
                            End Sub)
        Return headers
    End Function

    <Fact>
    Public Sub TheFourHistoryFormsExportTheirGridToExcel()
        ' The export writes to Documents under today's date as yyyyMMdd. A file already there is
        ' moved aside and restored in the Finally.
        Dim file = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), Date.Today.ToString("yyyyMMdd") & ".xlsx")
        Dim kept = IO.File.Exists(file)
        If kept Then IO.File.Move(file, file & ".kept")
        ' One row per table, so each exported sheet should have a header row, one data row and
        ' nothing below.
        DBOperate("INSERT INTO SOFA评分 VALUES('李四','A002','70','8','2024-05-06','3','0','1','2','0','4','10','2024-05-06 10:00','admin')")
        DBOperate("INSERT INTO NUTRIC评分 VALUES('2024-05-07','赵六','A004','女','76','3','7','2','25','2','11','2','0','0','','2','1','','0','2024-05-07 09:00','admin')")
        DBOperate("INSERT INTO 意识评估 VALUES('孙七','A005','男','50','1','2024-05-08 08:00','9','2','3','4','','','','','','2024-05-08 08:00','admin')")
        DBOperate("INSERT INTO 镇痛镇静评分 VALUES('周八','A006','男','45','2','2024-05-09 08:00','3','1','1','1','0','','','','','','','4','-1','','2024-05-09 08:00','admin')")
        Try
            ' The lambdas defer the menu clicks and exports, so each page is opened only in its
            ' turn of the loop.
            Dim exports As (Run As Func(Of String()), Name As String)() = {
                (Function() Export(Of Forms.S2)(Menu(1)), "李四"), (Function() Export(Of Forms.NUTRIC2)(Menu(5)), "赵六"),
                (Function() Export(Of Forms.意识评估2)(Menu(4)), "孙七"), (Function() Export(Of Forms.镇痛镇静2)(Menu(3)), "周八")}
            For Each e In exports
                Dim headers = e.Run()
                Using book As New XLWorkbook(file)
                    Dim sheet = book.Worksheet(1)
                    Assert.Equal(Date.Today.ToString("yyyyMMdd"), sheet.Name)
                    ' Row 1 must repeat the grid's headers, in order, across as many cells as the
                    ' grid has columns.
                    Assert.Equal(headers, sheet.Row(1).Cells(1, headers.Length).Select(Function(x) x.GetString()).ToArray())
                    Assert.Contains(e.Name, sheet.Row(2).Cells(1, headers.Length).Select(Function(x) x.GetString()))
                    Assert.True(sheet.Row(3).IsEmpty())
                End Using
                ' Deleting the file makes each export write a new one, and leaves the path free
                ' for the kept file.
                IO.File.Delete(file)
            Next
        Finally
            If kept Then IO.File.Move(file & ".kept", file)
        End Try
    End Sub

    <Fact>
    Public Sub WithNoPrinterInstalledPrintShowsTheMessage()
        ' The page is opened while the printer still exists.
        Dim page = Menu(1)
        ' lpadmin -x deletes the CUPS queue named PDF. The next line checks that it was the only
        ' installed printer.
        Process.Start("lpadmin", "-x PDF").WaitForExit()
        Try
            Assert.Equal(0, PrinterSettings.InstalledPrinters.Count)
            ' No handler waits for a preview here; the click is expected to show only the message.
            Dim seen = Ui.Answering(True, Sub() C(page, "DyButton").PerformClick())
            Assert.Equal({"当前系统未安装打印，无法使用打印功能"}, seen)
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is PrintPreviewDialog)
        Finally
            ' The queue is recreated with the cups-pdf backend and its PPD, enabled by -E, and the
            ' next line makes it the default again for later tests.
            Process.Start("lpadmin", "-p PDF -E -v cups-pdf:/ -P /usr/share/ppd/cups-pdf/CUPS-PDF_opt.ppd").WaitForExit()
            Process.Start("lpadmin", "-d PDF").WaitForExit()
        End Try
    End Sub
End Class
