' Drives the APACHE II page through the program's frame as a user would, by menu clicks, typed
' texts and button presses, and checks the page's texts, the table APACHE评分, and the cells that
' printing and exporting produce. Menu opens the page, Known types the known case, Score presses
' 评分 and then R值 and answers A2, Save confirms the save, and History opens A3. WhileOpen lets a
' test reach into a modal dialog while the click that opened it is still waiting. Row writes rows
' straight into the table, so the A3 tests do not go through the page's own save.
Imports System.IO
Imports System.Reflection
Imports ClosedXML.Excel
Imports ICU质控软件
Imports Sunny.UI.Demo.Forms

''' <summary>
''' The APACHE II page, from the menu 评分 › APACHE II and from 录入 by Space in ApacheTB, with R (A2)
''' and the history (A3). The known case, by the published tables: age 70 (5); T 39.5 (3); SBP 90
''' and DBP 50, MAP 63.33 (2); HR 130 (2); RR 36 (3); PaO2 58 at FiO2 under 50% (3); pH 7.28 (2);
''' Na 128 (2); K 3.2 (1); Cr 200 (3); WBC 18 (1); HCT 28 (2); GCS E3 V4 M5 = 12 (3): APS 27; severe
''' respiratory disease, not operated (5): total 37. Not operated, respiratory failure from
''' infection (weight 0): ln(R/(1-R)) = -3.517 + 0.146 × 37 = 1.885, R = 86.82%.
''' </summary>
Public Class ApacheTests
    Inherits FrameTest

    ''' <summary>The page of 评分 › APACHE II, as a click in the menu shows it.</summary>
    Private Function Menu() As Control
        ' Nodes(4).Nodes(0) is the first item under the fifth top node. The page is the first
        ' control of the tab that the click selects.
        frame.Header.ClickNode(frame.Header.Nodes(4).Nodes(0))
        Return frame.MainTabControl.SelectedTab.Controls(0)
    End Function

    ''' <summary>Runs act; the dialog of type T that it opens gets look, and is closed if still open.</summary>
    Private Shared Sub WhileOpen(Of T As Form)(look As Action(Of T), act As Action)
        ' ShowDialog does not return until its form closes, so act() blocks. The timer's Tick
        ' keeps firing every 50 ms inside the dialog's message loop, finds the visible modal form
        ' of type T, and stops itself so that look runs only once.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible AndAlso x.Modal)
                                   If f Is Nothing Then Return
                                   timer.Stop()
                                   look(f)
                                   ' look may already have closed the form itself, for example
                                   ' through A2's 确定. In that case it is left alone.
                                   If f.Visible Then f.Close()
                               End Sub
        timer.Start()
        Try
            act()
        Finally
            ' If act never opened a T, the started timer would keep ticking into later code and
            ' could close dialogs that belong to it, so it is disposed here whatever happens.
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>Enters the known case for that patient.</summary>
    Private Shared Sub Known(page As Control, Optional name As String = "张三", Optional zyh As String = "A001")
        C(page, "XmTB").Text = name
        C(page, "ZyhTB").Text = zyh
        ' Each entry is "box=text", split at "=" into the text box's name and the text typed into
        ' it.
        For Each pair In {"NlTB=70", "TTB=39.5", "SbpTB=90", "DbpTB=50", "PTB=130", "RTB=36", "Pao2TB=58", "PhTB=7.28", "NaTB=128", "KTB=3.2", "CrTB=200", "WbcTB=18", "HCTTB=28"}
            C(page, pair.Split("="c)(0)).Text = pair.Split("="c)(1)
        Next
        ' Index n in each GCS list scores n+1, so the indexes 2, 3 and 4 give E3 V4 M5 = 12.
        ' AgeGcsChronicHealthArfAndTheOxygenationPair relies on the same mapping.
        C(page, "GCS1CBB").SelectedIndex = 2
        C(page, "GCS2CBB").SelectedIndex = 3
        C(page, "GCS3CBB").SelectedIndex = 4
        ' This item gives the 5 chronic-health points, and the saved row shows it as 严重呼吸系统疾病 = 是.
        C(page, "Mxb2CB").Checked = True
    End Sub

    ''' <summary>评分, then R值 with the surgical status and the category chosen in A2.</summary>
    Private Shared Sub Score(page As Control, Optional status As String = "FssRB", Optional category As String = "呼吸衰竭：感染")
        ' 评分 must come first, because R值 without a score only answers "请先进行评分!".
        C(page, "PfButton").PerformClick()
        WhileOpen(Of A2)(Sub(f)
                             C(f, status).Checked = True
                             ' The category is chosen by its text, so the text must match one of
                             ' JbCBB's items exactly.
                             C(f, "JbCBB").SelectedItem = category
                             C(f, "QdButton").PerformClick()
                         End Sub, Sub() C(page, "RButton").PerformClick())
    End Sub

    Private Shared Sub Save(page As Control)
        ' The save asks for confirmation, and Answering(True, …) answers it with yes. Its return
        ' value, used in other tests, is the list of what was said.
        Ui.Answering(True, Sub() C(page, "BcButton").PerformClick())
    End Sub

    ''' <summary>Opens A3 by 查询 on the page; look gets its grid.</summary>
    Private Shared Sub History(page As Control, look As Action(Of A3, DataGridView))
        WhileOpen(Of A3)(Sub(f) look(f, C(f, "SJDGV")), Sub() C(page, "CxButton").PerformClick())
    End Sub

    ''' <summary>A row as the page saves it, put in by SQL.</summary>
    Private Shared Sub Row(name As String, zyh As String, Optional user As String = "admin")
        ' The values of this row are fixed: T 37, total 12, R 14.76, and 时间戳 is "APACHE" followed
        ' by the 住院号. CancelLeavesTheRowAsItWas and the export test read these values back.
        DBOperate("INSERT INTO APACHE评分(姓名,住院号,性别,年龄,床号,评估日期,年龄分,APS分,CHS分,评分,R值,T,ARF,睁眼反应,语言反应,肢体动作,严重心血管系统疾病,时间戳,用户名) " &
                  "VALUES('" & name & "','" & zyh & "','男','50','3','2024-03-05','2','10','0','12','14.76','37','','','','','','APACHE" & zyh & "','" & user & "')")
    End Sub

    Private Shared Function Rows() As DataTable
        ' Ordering by 住院号 gives the assertions a fixed row order, A001 before B002 before C003.
        Return DBOperate("SELECT * FROM APACHE评分 ORDER BY 住院号")
    End Function

    <Fact>
    Public Sub KnownCaseScoresThePublishedTotal()
        Dim page = Menu()
        Known(page)
        C(page, "PfButton").PerformClick()
        ' The expected values follow from the known case. MAP is (90 + 2×50)/3 = 63.33, and the
        ' total is age 5 + APS 27 + CHS 5 = 37.
        Assert.Equal({"5", "63.33", "27", "5", "37"}, Texts(page, "NlfTB", "MapTB", "ApsTB", "ChsTB", "ZfTB"))
    End Sub

    <Fact>
    Public Sub RValueFollowsTheStatusAndTheCategory()
        Dim page = Menu()
        Known(page)
        Score(page)
        ' HC1TB holds R rounded to two places, and RzTB holds it with a percent sign. For example,
        ' 1/(1 + e^-1.885) = 0.8682.
        Assert.Equal({"86.82", "86.82%", "非手术", "呼吸衰竭：感染"}, Texts(page, "HC1TB", "RzTB", "Jb1TB", "Jb2TB"))
        Assert.True(C(page, "Jb1TB").Visible And C(page, "Jb2TB").Visible)
        ' Post-operative GI bleeding weighs -0.617; emergency surgery adds 0.603.
        Score(page, "JzssRB", "消化道出血")
        ' With emergency surgery, -3.517 + 0.146×37 + 0.603 - 0.617 = 1.871, which gives 86.66.
        Assert.Equal({"86.66", "急诊手术后"}, Texts(page, "HC1TB", "Jb1TB"))
        Score(page, "ZqssRB", "消化道出血")
        ' Elective surgery adds nothing: -3.517 + 5.402 - 0.617 = 1.268, which gives 78.04.
        Assert.Equal({"78.04", "择期手术后"}, Texts(page, "HC1TB", "Jb1TB"))
    End Sub

    <Fact>
    Public Sub SaveInsertsTheRowThatA3Lists()
        Dim page = Menu()
        Known(page)
        Score(page)
        Save(page)
        Assert.Contains("保存成功", Ui.Tips())
        ' After a save, the page clears the name, the total and R.
        Assert.Equal({"", "", ""}, Texts(page, "XmTB", "ZfTB", "RzTB"))
        Dim seen As String() = Nothing
        History(page, Sub(f, grid) seen = {"姓名", "住院号", "年龄分", "APS分", "CHS分", "评分", "R值", "MAP", "PAO2", "睁眼反应", "严重呼吸系统疾病", "是否手术患者", "选择的疾病", "用户名"}.
                                               Select(Function(n) grid.Rows(0).Cells(n).Value.ToString()).Append(grid.Rows.Count.ToString()).ToArray())
        Assert.Equal({"张三", "A001", "5", "27", "5", "37", "86.82", "63.33", "58", "呼之睁眼", "是", "非手术", "呼吸衰竭：感染", "admin", "1"}, seen)
        Assert.StartsWith("APACHE", Rows().Rows(0)("时间戳").ToString())
    End Sub

    <Fact>
    Public Sub A3SearchesByNameAndNumberAndDeletesOwnRowsOnly()
        Ui.FreshDb("doctor", "医生")
        ' Through the user column, one row belongs to doctor and the other to other. Deleting B002
        ' is refused with the own-rows tip, while A001 is deleted.
        Row("张三", "A001", "doctor")
        Row("李四", "B002", "other")
        Dim page = Menu()
        Dim found As New List(Of Integer), tips As New List(Of String)
        ' found records the row count before any search, after the name search "李", and after the
        ' number search "A0".
        History(page, Sub(f, grid)
                          found.Add(grid.Rows.Count)
                          C(f, "XmTB").Text = "李"
                          found.Add(grid.Rows.Count)
                          C(f, "XmTB").Text = ""
                          C(f, "ZyhTB").Text = "A0"
                          found.Add(grid.Rows.Count)
                          C(f, "ZyhTB").Text = "B0"
                          C(f, "ScButton").PerformClick()
                          tips.AddRange(Ui.Tips())
                          C(f, "ZyhTB").Text = "A0"
                          C(f, "ScButton").PerformClick()
                          found.Add(grid.Rows.Count)
                      End Sub)
        Assert.Equal({2, 1, 1, 1}, found)
        Assert.Contains("仅能删除自己录入的数据！", tips)
        Assert.Equal({"B002"}, Rows().Rows.Cast(Of DataRow)().Select(Function(r) r("住院号").ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub A3ActsOnTheRowsLeftAfterASearch()
        Row("张三", "A001")
        Row("李四", "B002")
        Row("王五", "C003")
        Dim page = Menu()
        History(page, Sub(f, grid)
                          ' The delete acts on the row that is current after the search has
                          ' narrowed the list, not on the row clicked before it. That is why A001
                          ' goes and C003 stays.
                          ClickRow(grid, 2)
                          C(f, "XmTB").Text = "张"
                          C(f, "ScButton").PerformClick()
                      End Sub)
        Assert.Equal({"B002", "C003"}, Rows().Rows.Cast(Of DataRow)().Select(Function(r) r("住院号").ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub ChangeLoadsTheRowAndUpdateRewritesIt()
        Dim page = Menu()
        Known(page)
        Score(page)
        Save(page)
        ' 修改 loads the saved row into the page and switches it to update mode: the button reads 更新
        ' and a 取消 button appears.
        History(page, Sub(f, grid) C(f, "XgButton").PerformClick())
        Assert.Equal({"张三", "A001", "70", "5", "63.33", "27", "5", "更新", "取消", "非手术"},
                     Texts(page, "XmTB", "ZyhTB", "NlTB", "NlfTB", "MapTB", "ApsTB", "ChsTB", "BcButton", "FhButton", "Jb1TB"))
        C(page, "TTB").Text = "37" ' 3 points less: APS 24, total 34, R = 100 / (1 + e^-1.447) = 80.95
        Score(page)
        Dim reopened As Boolean
        ' Saving in update mode reopens A3.
        WhileOpen(Of A3)(Sub(f) reopened = True, Sub() Save(page))
        Assert.True(reopened)
        ' The count stays at 1, because the update rewrites the row instead of adding one.
        Assert.Equal({"1", "张三", "37", "24", "34", "80.95"}, {Rows().Rows.Count.ToString()}.Concat({"姓名", "T", "APS分", "评分", "R值"}.Select(Function(n) Rows().Rows(0)(n).ToString())).ToArray())
        Assert.Equal("保存", C(page, "BcButton").Text)
        Assert.False(C(page, "FhButton").Visible)
    End Sub

    <Fact>
    Public Sub CancelLeavesTheRowAsItWas()
        Row("张三", "A001")
        Dim page = Menu()
        History(page, Sub(f, grid) C(f, "XgButton").PerformClick())
        C(page, "TTB").Text = "41"
        Dim reopened As Boolean
        ' 取消 also reopens A3. It clears the page, and the row keeps T 37 as Row wrote it.
        WhileOpen(Of A3)(Sub(f) reopened = True, Sub() C(page, "FhButton").PerformClick())
        Assert.True(reopened)
        Assert.Equal({"", "", "保存"}, Texts(page, "XmTB", "TTB", "BcButton"))
        Assert.False(C(page, "FhButton").Visible)
        Assert.Equal("37", Rows().Rows(0)("T").ToString())
    End Sub

    ''' <summary>The sheet of the hidden grid that the print filled, read back through the grid's own save.</summary>
    Private Shared Function Printed(owner As Control, act As Action) As Func(Of String, String)
        Dim previewed As Boolean
        ' Printing opens a print preview. WhileOpen closes it, after which the hidden grid still
        ' holds the filled sheet.
        WhileOpen(Of PrintPreviewDialog)(Sub(f) previewed = True, act)
        Assert.True(previewed)
        ' Each call uses a new file name, and the file is deleted once its cells have been read.
        Dim file = Path.Combine(Path.GetTempPath(), "apache-" & Guid.NewGuid().ToString("N") & ".xlsx")
        ' The grid's Save writes its cells into the workbook it was loaded from, and ClosedXML
        ' then reads them back by address.
        C(owner, "Grid").Save(file, unvell.ReoGrid.IO.FileFormat.Excel2007)
        Dim cells As New Dictionary(Of String, String)
        Using book As New XLWorkbook(file)
            For Each cell In book.Worksheet(1).CellsUsed()
                cells(cell.Address.ToStringRelative()) = cell.GetString()
            Next
        End Using
        IO.File.Delete(file)
        ' Addresses with no cell read as "", so expected blanks compare equal.
        Return Function(a) If(cells.ContainsKey(a), cells(a), "")
    End Function

    <Fact>
    Public Sub PrintFillsTheReportFromThePageAndA3FromTheRow()
        Dim page = Menu()
        Known(page)
        ' ARF doubles the creatinine points from 3 to 6. This makes APS 30 and the total 40, and R
        ' = 1/(1 + e^-2.323) = 91.08%.
        C(page, "ArfCB").Checked = True
        Score(page)
        Dim cells = {"B3", "D3", "H3", "C6", "D6", "C7", "D7", "D12", "D16", "C17", "D17", "C20", "D20", "D21", "D22", "F11", "F6", "G6", "H10", "F20", "F21", "C25", "G25", "G26"}
        Dim expected = {"张三", "A001", "70岁", "39.5", "3", "63.33", "2", "3", "3", "ARF", "3", "呼之睁眼", "3", "4", "5", "严重呼吸系统疾病", "70", "5", "5", "非手术", "呼吸衰竭：感染", "30", "40", "91.08%"}
        Dim sheet = Printed(page, Sub() C(page, "DyButton").PerformClick())
        Assert.Equal(expected, cells.Select(sheet).ToArray())
        Save(page)
        Dim fromRow As Func(Of String, String) = Nothing
        ' A3's print of the saved row must fill exactly the cells that the page's print filled.
        History(page, Sub(f, grid) fromRow = Printed(f, Sub() C(f, "DyButton").PerformClick()))
        Assert.Equal(expected, cells.Select(fromRow).ToArray())
    End Sub

    <Fact>
    Public Sub A3ExportsItsRowsToExcel()
        Row("张三", "A001")
        Dim page = Menu()
        ' The Excel application saves each workbook under its first sheet's name in Documents when
        ' made visible, and A3 names its export sheet after today's date. The file is deleted
        ' first so that an older one cannot pass.
        Dim file = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), Now.ToString("yyyyMMdd") & ".xlsx")
        IO.File.Delete(file)
        History(page, Sub(f, grid) C(f, "DcButton").PerformClick())
        Using book As New XLWorkbook(file)
            ' Headers are in row 1 and data in row 2. Column AN, the fortieth, holds 时间戳.
            Assert.Equal({"姓名", "张三", "时间戳", "APACHEA001"}, {book.Worksheet(1).Cell("A1").GetString(), book.Worksheet(1).Cell("A2").GetString(), book.Worksheet(1).Cell("AN1").GetString(), book.Worksheet(1).Cell("AN2").GetString()})
        End Using
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub NutricShowsThatPatientsRows()
        Row("张三", "A001")
        Row("李四", "B002")
        ' This is the sixth item under the same node. That page's C1Button opens A3 filtered by
        ' the page's own ZyhTB.
        frame.Header.ClickNode(frame.Header.Nodes(4).Nodes(5))
        Dim nutric = frame.MainTabControl.SelectedTab.Controls(0)
        C(nutric, "ZyhTB").Text = "B002"
        Dim seen As String() = Nothing
        WhileOpen(Of A3)(Sub(f) seen = CType(C(f, "SJDGV"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells("姓名").Value.ToString()).ToArray(),
                         Sub() C(nutric, "C1Button").PerformClick())
        Assert.Equal({"李四"}, seen)
    End Sub

    <Fact>
    Public Sub ReturnHandsTheScoresTo录入()
        ' The second top node opens 录入.
        frame.Header.ClickNode(frame.Header.Nodes(1))
        Dim entry = frame.MainTabControl.SelectedTab.Controls(0)
        C(entry, "XmTB").Text = "张三"
        C(entry, "ZyhTB").Text = "A001"
        C(entry, "NlTB").Text = "70"
        WhileOpen(Of APACHE)(Sub(p)
                                 Known(p)
                                 Score(p)
                                 C(p, "FhButton").PerformClick()
                             End Sub, Sub() GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C(entry, "ApacheTB"), {New KeyEventArgs(Keys.Space)}))
        Assert.Equal({"37", "86.82", "12"}, Texts(entry, "ApacheTB", "RTB", "GCSTB"))
    End Sub

    <Fact>
    Public Sub TrialLabelShowsAndTheEleventhRecordIsRefused()
        Dim page = Menu()
        ' The trial label shows because the registration box is never checked.
        Assert.True(C(page, "SybLB").Visible)
        For i = 1 To 10
            ' The limit counts rows of 基本信息, not of APACHE评分, so ten rows there make the eleventh
            ' save refused.
            DBOperate("INSERT INTO 基本信息(姓名,唯一值) VALUES('p" & i & "','" & i & "')")
        Next
        Known(page)
        Score(page)
        Assert.Equal({"未注册版本，无法保存超过10条记录"}, Ui.Answering(True, Sub() C(page, "BcButton").PerformClick()))
        Assert.Equal(0, Rows().Rows.Count)
    End Sub

    <Fact>
    Public Sub MistakesGiveThePagesMessages()
        Dim page = Menu()
        Dim said As New List(Of String)
        ' These are, in order: 评分 on an empty page, R值 with no score, a save with no name, and a
        ' save with a name but no score.
        said.AddRange(Ui.Answering(True, Sub() C(page, "PfButton").PerformClick()))
        said.AddRange(Ui.Answering(True, Sub() C(page, "RButton").PerformClick()))
        said.AddRange(Ui.Answering(True, Sub() C(page, "BcButton").PerformClick()))
        C(page, "XmTB").Text = "张三"
        said.AddRange(Ui.Answering(True, Sub() C(page, "BcButton").PerformClick()))
        Known(page)
        C(page, "PfButton").PerformClick()
        ' 确定 in A2 with neither a surgical status nor a disease chosen is refused, and R stays
        ' blank.
        WhileOpen(Of A2)(Sub(f) said.AddRange(Ui.Answering(True, Sub() C(f, "QdButton").PerformClick())), Sub() C(page, "RButton").PerformClick())
        Assert.Equal({"请输入年龄 或/且 行APS评分!", "请先进行评分!", "请输入姓名、住院号!", "请先进行评分及R值计算，否则无法保存/更新!", "请选择手术情况及疾病!"}, said)
        Assert.Equal("", C(page, "RzTB").Text)
        Assert.Equal(0, Rows().Rows.Count)
    End Sub

    ''' <summary>"box: value=points …": each value alone, against the published bands; an empty box scores 0.</summary>
    <Fact>
    Public Sub PhysiologyPointBands()
        Dim page = Menu()
        Dim bands = {"TTB: 29.9=4 30=3 32=2 34=1 36=0 38.4=0 38.5=1 39=3 40.9=3 41=4",
                     "MAP: 49=4 50=2 69=2 70=0 109=0 110=2 129=2 130=3 159=3 160=4",
                     "PTB: 39=4 40=3 54=3 55=2 69=2 70=0 109=0 110=2 139=2 140=3 179=3 180=4",
                     "RTB: 5=4 6=2 9=2 10=1 11=1 12=0 24=0 25=1 34=1 35=3 49=3 50=4",
                     "PhTB: 7.14=4 7.15=3 7.24=3 7.25=2 7.32=2 7.33=0 7.49=0 7.5=1 7.59=1 7.6=3 7.69=3 7.7=4",
                     "Hco3TB: 14.9=4 15=3 17.9=3 18=2 21.9=2 22=0 31.9=0 32=1 40.9=1 41=3 51.9=3 52=4",
                     "Pao2TB: 54=4 55=3 60=3 61=1 70=1 71=0",
                     "Do2TB: 199=0 200=2 349=2 350=3 499=3 500=4",
                     "NaTB: 110=4 111=3 119=3 120=2 129=2 130=0 149=0 150=1 154=1 155=2 159=2 160=3 179=3 180=4",
                     "KTB: 2.4=4 2.5=2 2.9=2 3=1 3.4=1 3.5=0 5.4=0 5.5=1 5.9=1 6=3 6.9=3 7=4",
                     "CrTB: 52=2 53=0 127=0 128=2 171=2 172=3 304=3 305=4",
                     "WbcTB: 0.9=4 1=2 2.9=2 3=0 14.9=0 15=1 19.9=1 20=2 39.9=2 40=4",
                     "HCTTB: 19.9=4 20=2 29.9=2 30=0 45.9=0 46=1 49.9=1 50=2 59.9=2 60=4"}
        ' With no GCS chosen, APS is the points plus 15.
        Dim wrong As New List(Of String)
        For Each band In bands
            ' Filling both SBP and DBP with the same v makes MAP (v + 2v)/3 = v, so the MAP band
            ' can be tested like the others.
            Dim boxes = If(band.StartsWith("MAP"), {"SbpTB", "DbpTB"}, {band.Split(":"c)(0)})
            For Each pair In band.Split(":"c)(1).Trim().Split(" "c)
                For Each b In boxes
                    C(page, b).Text = pair.Split("="c)(0)
                Next
                ' For example, NaTB 128 scores 2, so ApsTB shows 17 and got is "2".
                Dim got = CStr(Val(C(page, "ApsTB").Text) - 15)
                ' Mismatches are collected rather than asserted one by one, so a single run
                ' reports every wrong band.
                If got <> pair.Split("="c)(1) Then wrong.Add(band.Split(":"c)(0) & " " & pair & " got " & got)
                For Each b In boxes
                    C(page, b).Text = ""
                Next
                ' After the box is cleared, APS must return to 15, which shows that an empty box
                ' scores 0.
                If C(page, "ApsTB").Text <> "15" Then wrong.Add(band.Split(":"c)(0) & " empty got " & C(page, "ApsTB").Text)
            Next
        Next
        Assert.Empty(wrong)
    End Sub

    <Fact>
    Public Sub AgeGcsChronicHealthArfAndTheOxygenationPair()
        Dim page = Menu()
        Dim ages As New List(Of String)
        For Each age In {"44", "45", "54", "55", "64", "65", "74", "75"}
            C(page, "NlTB").Text = age
            ages.Add(C(page, "NlfTB").Text)
        Next
        ' The age points run 0 up to 44, 2 from 45, 3 from 55, 5 from 65 and 6 from 75.
        Assert.Equal({"0", "2", "2", "3", "3", "5", "5", "6"}, ages)
        Dim aps = Function() C(page, "ApsTB").Text
        C(page, "GCS1CBB").SelectedIndex = 0
        C(page, "GCS2CBB").SelectedIndex = 0
        C(page, "GCS3CBB").SelectedIndex = 0
        Assert.Equal("12", aps()) ' GCS 3
        C(page, "GCS1CBB").SelectedIndex = 3
        C(page, "GCS2CBB").SelectedIndex = 4
        C(page, "GCS3CBB").SelectedIndex = 5
        Assert.Equal("0", aps()) ' GCS 15
        C(page, "CrTB").Text = "200"
        C(page, "ArfCB").Checked = True
        ' Creatinine 200 scores 3 on its own and 6 with ARF checked.
        Assert.Equal("6", aps())
        C(page, "ArfCB").Checked = False
        Assert.Equal("3", aps())
        ' PaO2 and A-aDO2 exclude each other, and so do pH and HCO3.
        C(page, "Pao2TB").Text = "58"
        C(page, "Do2TB").Text = "360"
        C(page, "PhTB").Text = "7.2"
        C(page, "Hco3TB").Text = "16"
        ' Each second entry clears its partner. The APS of 9 is A-aDO2 360 (3) + HCO3 16 (3) +
        ' creatinine (3).
        Assert.Equal({"", "360", "", "16", "9"}, Texts(page, "Pao2TB", "Do2TB", "PhTB", "Hco3TB", "ApsTB"))
        C(page, "PhTB").Text = "7.28"
        ' The pH of 7.28 clears HCO3, and pH 2 + A-aDO2 3 + creatinine 3 = 8.
        Assert.Equal({"7.28", "", "8"}, Texts(page, "PhTB", "Hco3TB", "ApsTB"))
        Dim chs As New List(Of String)
        For Each step1 In {"Mxb1CB=True", "Ss1CB=True", "Ss1CB=False", "Ss2CB=True", "Mxb1CB=False"}
            C(page, step1.Split("="c)(0)).Checked = CBool(step1.Split("="c)(1))
            chs.Add(C(page, "ChsTB").Text & C(page, "Ss1CB").Enabled.ToString())
        Next
        ' With Mxb1CB checked, the chronic-health score is 5, or 2 when Ss1CB is also checked.
        ' Checking Ss2CB disables Ss1CB, and it stays disabled after Mxb1CB is cleared and the
        ' score drops to 0.
        Assert.Equal({"5True", "2True", "5True", "5False", "0False"}, chs)
    End Sub
End Class
