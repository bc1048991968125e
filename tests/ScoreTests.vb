Imports System.Reflection
Imports ICU质控软件
Imports Sunny.UI.Demo.Forms

''' <summary>
''' The score pages SOFA, NUTRIC, 镇痛镇静 and 意识评估 (menu 评分 › …, and from 录入 by Space) with their
''' history forms S2, NUTRIC2, 镇痛镇静2 and 意识评估2. Printing and export are in PrintTests.
''' </summary>
Public Class ScoreTests
    Inherits FrameTest

    ''' <summary>"box=text" pairs typed into the page.</summary>
    Private Shared Sub Fill(page As Control, ParamArray pairs() As String)
        ' Each argument is split at "=": the part before names the control and the part after is
        ' its text, so "NlTB=60" types 60. A text holding another "=" would be cut there.
        For Each pair In pairs
            C(page, pair.Split("="c)(0)).Text = pair.Split("="c)(1)
        Next
    End Sub

    ''' <summary>"list=i" pairs: the i-th entry of each drop-down is chosen.</summary>
    Private Shared Sub Pick(page As Control, ParamArray pairs() As String)
        For Each pair In pairs
            ' The index picks a root node. The entry is chosen by setting the box's text to that
            ' node's text, and an index past the last node throws.
            Dim list As UIComboTreeView = C(page, pair.Split("="c)(0))
            list.Text = list.Nodes(CInt(pair.Split("="c)(1))).Text
        Next
    End Sub

    ''' <summary>The page of 评分 › (i): 1 SOFA, 3 镇痛镇静, 4 意识评估, 5 NUTRIC.</summary>
    Private Function Menu(i As Integer) As Control
        ' Node 4 of the header is 评分, and the page is the first control of the tab that the click
        ' selects.
        frame.Header.ClickNode(frame.Header.Nodes(4).Nodes(i))
        Return frame.MainTabControl.SelectedTab.Controls(0)
    End Function

    ''' <summary>Runs act; the modal form of type T that it opens gets look, and is closed if still open.
    ''' What look throws is thrown again once act returns.</summary>
    Private Shared Sub WhileOpen(Of T As Form)(look As Action(Of T), act As Action)
        ' act opens a dialog and blocks until it closes, so look has to run from timer ticks
        ' raised inside the dialog's loop.
        Dim timer As New Timer With {.Interval = 50}
        Dim thrown As Exception = Nothing
        AddHandler timer.Tick, Sub()
                                   ' Modal keeps out visible forms of the same type that were not
                                   ' opened as dialogs, such as a page shown in a tab.
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible AndAlso x.Modal)
                                   If f Is Nothing Then Return
                                   ' Stopping at once means look runs for one form only, even if
                                   ' look opens dialogs of its own and pumps messages.
                                   timer.Stop()
                                   Try
                                       look(f)
                                   Catch ex As Exception
                                       ' An exception thrown in a Tick handler would surface in
                                       ' the message loop rather than in the test, so it is kept
                                       ' for the rethrow below.
                                       thrown = ex
                                   End Try
                                   ' Closing a form that look left open lets act's dialog call
                                   ' return, so the test cannot hang.
                                   If f.Visible Then f.Close()
                               End Sub
        timer.Start()
        Try
            act()
        Finally
            ' Disposed in Finally, so a timer that never found a form cannot fire during a later
            ' test.
            timer.Dispose()
        End Try
        If thrown IsNot Nothing Then Throw thrown
    End Sub

    ''' <summary>Opens the history form of type T by 查询 on the page; look gets it with its grid.</summary>
    Private Shared Sub History(Of T As Form)(page As Control, look As Action(Of T, DataGridView))
        WhileOpen(Of T)(Sub(f) look(f, C(f, "DGV1")), Sub() C(page, "CxButton").PerformClick())
    End Sub

    Private Shared Function Column(grid As DataGridView, name As String) As String()
        ' Values come from the named column in display order, so a filter typed into the form
        ' changes what is returned.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(name).Value.ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Returns the messages that Ui.Answering collected while the button was clicked, so tests can
    ''' compare their exact text.
    ''' </summary>
    Private Shared Function Said(page As Control, button As String) As List(Of String)
        Return Ui.Answering(True, Sub() C(page, button).PerformClick())
    End Function

    ''' <summary>One column of a table, in row order.</summary>
    Private Shared Function Stored(table As String, name As String) As String()
        ' No ORDER BY is given, and the asserts expect rows in the order they were inserted.
        Return DBOperate("SELECT * FROM " & table).Rows.Cast(Of DataRow)().Select(Function(r) r(name).ToString()).ToArray()
    End Function

    ''' <summary>Rows as the pages save them, put in by SQL, for 张三 A001 (admin) and 李四 B002 (other).</summary>
    Private Shared Sub TwoRows(table As String)
        ' The first row belongs to admin and the second to another user, which the delete tests
        ' depend on.
        For Each p In {({"张三", "A001", "admin"}), ({"李四", "B002", "other"})}
            Select Case table
                ' The timestamp column gets the table's prefix plus the 住院号, as in SOFAA001, so
                ' the two rows' keys differ.
                Case "SOFA评分" : DBOperate("INSERT INTO SOFA评分 VALUES('" & p(0) & "','" & p(1) & "','60','5','2024-05-06','3','0','1','2','0','4','10','SOFA" & p(1) & "','" & p(2) & "')")
                Case "NUTRIC评分" : DBOperate("INSERT INTO NUTRIC评分 VALUES('2024-05-07','" & p(0) & "','" & p(1) & "','女','76','3','7','2','25','2','11','2','0','0','','2','1','','0','NUTRIC" & p(1) & "','" & p(2) & "')")
                Case "意识评估" : DBOperate("INSERT INTO 意识评估 VALUES('" & p(0) & "','" & p(1) & "','男','50','1','2024-05-08 08:00','9','2','3','4','','','','','','意识评估" & p(1) & "','" & p(2) & "')")
            End Select
        Next
    End Sub

    ''' <summary>Presses Space in the 录入 box; the score page it opens gets look.</summary>
    Private Shared Sub Space(Of T As Form)(entry As Control, box As String, look As Action(Of T))
        ' OnKeyDown is protected, so it is reached by reflection to feed Space to the box
        ' directly, with no focus or real key press.
        WhileOpen(Of T)(look, Sub() GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C(entry, box), {New KeyEventArgs(Keys.Space)}))
    End Sub

    ''' <summary>A cell of the grid's sheet, read back through the grid's own save.</summary>
    Private Shared Function Cell(grid As unvell.ReoGrid.ReoGridControl, address As String) As String
        ' A fresh name per call keeps reads apart, and the file is removed once read.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "score-" & Guid.NewGuid().ToString("N") & ".xlsx")
        grid.Save(file, unvell.ReoGrid.IO.FileFormat.Excel2007)
        Using book As New ClosedXML.Excel.XLWorkbook(file)
            ' Assigning to Cell sets the return value. The workbook is disposed before the delete,
            ' so the file is no longer held open.
            Cell = book.Worksheet(1).Cell(address).GetString()
        End Using
        IO.File.Delete(file)
    End Function

    ''' <summary>Checks the radio buttons or check boxes.</summary>
    Private Shared Sub Tick(page As Control, ParamArray buttons() As String)
        For Each rb In buttons
            C(page, rb).Checked = True
        Next
    End Sub

    <Fact>
    Public Sub SofaScoresTheSixSystemsSavesAndS2FindsTheRow()
        ' The two rows added first make three in S2 after the save below.
        TwoRows("SOFA评分")
        Dim page = Menu(1)
        Fill(page, "XmTB=王五", "ZyhTB=C003", "NlTB=60", "ChTB=5")
        ' RB1c and RB1d share a group, so the later RB1d holds and TB1 shows 3. The total is
        ' 3+1+0+3+4+1 = 12.
        Tick(page, "RB1c", "RB4b", "RB2a", "RB5d", "RB3e", "RB6b", "RB1d")
        Assert.Equal({"3", "1", "0", "3", "4", "1", "12"}, Texts(page, "TB1", "TB4", "TB2", "TB5", "TB3", "TB6", "ZfTB"))
        Said(page, "BcButton")
        Assert.Contains("保存成功", Ui.Tips())
        Assert.Equal({"", "", ""}, Texts(page, "XmTB", "TB1", "ZfTB"))
        Dim found As New List(Of String)
        History(Of S2)(page, Sub(f, grid)
                                 found.Add(grid.Rows.Count.ToString())
                                 ' Typing a name filters the grid at once. "王" leaves one row, so
                                 ' Single reads each column of the saved row.
                                 C(f, "XmTB").Text = "王"
                                 found.AddRange({"姓名", "住院号", "呼吸系统", "凝血系统", "肝脏", "循环系统", "中枢神经系统", "肾脏", "总分", "用户名"}.Select(Function(n) Column(grid, n).Single()))
                                 C(f, "XmTB").Text = ""
                                 ' With the name cleared, "B0" in 住院号 leaves only the other user's
                                 ' row.
                                 C(f, "ZyhTB").Text = "B0"
                                 found.AddRange(Column(grid, "姓名"))
                             End Sub)
        Assert.Equal({"3", "王五", "C003", "3", "1", "0", "3", "4", "1", "12", "admin", "李四"}, found)
    End Sub

    <Fact>
    Public Sub S2DeletesOwnRowsAndRefusesOtherUsersRowsUnless管理员()
        ' FreshDb gets admin and 医生, and the first two deletes run before getYhmQx.qx is set to
        ' 管理员.
        Ui.FreshDb("admin", "医生")
        TwoRows("SOFA评分")
        Dim left As New List(Of String)
        Dim tips As New List(Of String)
        History(Of S2)(Menu(1), Sub(f, grid)
                                    ' Row 1 is the other user's, and its delete is refused with a
                                    ' tip. Row 0 is admin's own and is deleted, which leaves one
                                    ' row.
                                    ClickRow(grid, 1)
                                    C(f, "ScButton").PerformClick()
                                    tips.AddRange(Ui.Tips())
                                    ClickRow(grid, 0)
                                    C(f, "ScButton").PerformClick()
                                    left.AddRange(Column(grid, "姓名"))
                                    ' After this assignment, the third delete also removes the
                                    ' other user's row, leaving the grid and the table empty.
                                    getYhmQx.qx = "管理员"
                                    C(f, "ScButton").PerformClick()
                                    left.Add(grid.Rows.Count.ToString())
                                End Sub)
        Assert.Contains("仅能删除自己录入的数据！", tips)
        Assert.Equal({"李四", "0"}, left)
        Assert.Empty(Stored("SOFA评分", "姓名"))
    End Sub

    <Fact>
    Public Sub S2ChangeLoadsTheRowAndUpdateRewritesIt()
        TwoRows("SOFA评分")
        Dim page = Menu(1)
        History(Of S2)(page, Sub(f, grid)
                                 ClickRow(grid, 0)
                                 C(f, "XgButton").PerformClick()
                             End Sub)
        ' 修改 loads the first row into the page and turns the buttons into 更新 and 取消.
        Assert.Equal({"张三", "A001", "3", "0", "1", "2", "0", "4", "10", "更新", "取消"}, Texts(page, "XmTB", "ZyhTB", "TB1", "TB4", "TB2", "TB5", "TB3", "TB6", "ZfTB", "BcButton", "FhButton"))
        ' RB1a sets respiratory to 0, so the total drops from 10 to 7.
        Tick(page, "RB1a")
        Dim reopened As Boolean
        ' After 更新 the S2 form opens again, which WhileOpen records and closes.
        WhileOpen(Of S2)(Sub(f) reopened = True, Sub() Said(page, "BcButton"))
        Assert.True(reopened)
        ' Only the loaded row is rewritten; the other row keeps 3 and 10.
        Assert.Equal({"0", "3"}, Stored("SOFA评分", "呼吸系统"))
        Assert.Equal({"7", "10"}, Stored("SOFA评分", "总分"))
        Assert.Equal({"保存", ""}, Texts(page, "BcButton", "XmTB"))
        Assert.False(C(page, "FhButton").Visible)
    End Sub

    <Fact>
    Public Sub SofaCancelLeavesTheRowAsItWasAndReopensS2()
        TwoRows("SOFA评分")
        Dim page = Menu(1)
        History(Of S2)(page, Sub(f, grid) C(f, "XgButton").PerformClick())
        Tick(page, "RB1a")
        Dim reopened As Boolean
        ' 取消 reopens S2 without writing, so both rows keep respiratory 3 even though RB1a was
        ' ticked.
        WhileOpen(Of S2)(Sub(f) reopened = True, Sub() C(page, "FhButton").PerformClick())
        Assert.True(reopened)
        Assert.Equal({"保存", "", "", ""}, Texts(page, "BcButton", "XmTB", "TB1", "ZfTB"))
        Assert.False(C(page, "FhButton").Visible)
        Assert.Equal({"3", "3"}, Stored("SOFA评分", "呼吸系统"))
    End Sub

    <Fact>
    Public Sub ReturnHandsEachPagesScoresTo录入()
        ' Node 1 of the header is 录入. Each score page is opened from its boxes by Space.
        frame.Header.ClickNode(frame.Header.Nodes(1))
        Dim entry = frame.MainTabControl.SelectedTab.Controls(0)
        Fill(entry, "XmTB=张三", "ZyhTB=A001", "NlTB=80")
        ' The SOFA points 2+1+0+3+4+1 give the 11 that 返回 writes into SofaTB.
        Space(Of SOFA)(entry, "SofaTB", Sub(p)
                                            Tick(p, "RB1c", "RB4b", "RB2a", "RB5d", "RB3e", "RB6b")
                                            C(p, "FhButton").PerformClick()
                                        End Sub)
        ' The page's own inputs give APACHE 22 two points, SOFA 7 one and days 2 one, with none
        ' for comorbidity. NUTRICTB expects 6, so the age 80 from 录入 must count its 2 points.
        Space(Of NUTRIC)(entry, "NUTRICTB", Sub(p)
                                                Fill(p, "Z2TB=22", "Z3TB=7", "Z5TB=2")
                                                C(p, "Hbz0CB").Checked = True
                                                C(p, "FhButton").PerformClick()
                                            End Sub)
        Space(Of 镇痛镇静)(entry, "NRSTB", Sub(p)
                                           Pick(p, "nrsCTV=4", "rassCTV=8", "sasCTV=4", "cpot1CTV=2", "cpot2CTV=3", "cpot3CTV=1", "cpot4CTV=2", "bps1CTV=2", "bps2CTV=1", "bps3CTV=3")
                                           C(p, "FhButton").PerformClick()
                                       End Sub)
        ' A save from 录入 keeps the scores on the page for 返回.
        ' 返回 with part of the GCS scored is refused.
        Dim refused As List(Of String) = Nothing
        ' Only the first GCS item is chosen before 返回, which is refused. The full GCS 3+4+5 = 12
        ' is then saved and handed back, and FOURTB stays blank.
        Space(Of 意识评估)(entry, "GCSTB", Sub(p)
                                           Pick(p, "gcs1CTV=3")
                                           refused = Said(p, "FhButton")
                                           Pick(p, "gcs2CTV=4", "gcs3CTV=5")
                                           Said(p, "BcButton")
                                           C(p, "FhButton").PerformClick()
                                       End Sub)
        Assert.Equal({"GCS有评分，但评分不完整，无法保存!"}, refused)
        Assert.Equal({"11", "6", "3", "4", "6", "-3", "4", "12", ""}, Texts(entry, "SofaTB", "NUTRICTB", "NRSTB", "CPOTTB", "BPSTB", "RASSTB", "SASTB", "GCSTB", "FOURTB"))
        ' The save made from 录入 wrote exactly one row.
        Assert.Equal({"12"}, Stored("意识评估", "GCS分"))
    End Sub

    <Fact>
    Public Sub NutricScoresItsItemsSavesAndNutric2ReadsTheRow()
        Dim page = Menu(5)
        Assert.True(C(page, "SybLB").Visible)
        Fill(page, "XmTB=王五", "ZyhTB=C003", "NlTB=80", "Z2TB=22", "Z3TB=7", "Z5TB=2", "Z6TB=500")
        ' Ticking Hbz0CB sets the comorbidity count to 0 and disables Hbz1CB. Unticking it lets
        ' the other boxes be ticked.
        C(page, "Hbz0CB").Checked = True
        Dim none = {C(page, "Z4TB").Text, CStr(C(page, "Hbz1CB").Enabled)}
        C(page, "Hbz0CB").Checked = False
        Tick(page, "Hbz1CB", "Hbz3CB")
        Assert.Equal({"0", "False"}, none)
        ' The points are age 80 → 2, APACHE 22 → 2, SOFA 7 → 1, two comorbidities → 1, days 2 → 1
        ' and IL6 500 → 1, for a total of 8.
        Assert.Equal({"2", "2", "1", "2", "1", "1", "1", "8"}, Texts(page, "FZ1TB", "FZ2TB", "FZ3TB", "Z4TB", "FZ4TB", "FZ5TB", "FZ6TB", "zfTB"))
        Said(page, "BcButton")
        Assert.Contains("保存成功", Ui.Tips())
        Assert.Equal({"", "", ""}, Texts(page, "XmTB", "Z4TB", "zfTB"))
        ' The rows are added after the save, so the grid holds three, and "C0" in 住院号 leaves the
        ' saved row.
        TwoRows("NUTRIC评分")
        Dim found As New List(Of String)
        History(Of NUTRIC2)(page, Sub(f, grid)
                                      found.Add(grid.Rows.Count.ToString())
                                      C(f, "ZyhTB").Text = "C0"
                                      found.AddRange({"姓名", "年龄", "年龄分", "APACHE值", "SOFA值", "合并症值", "合并症分", "合并症", "天数值", "IL6值", "IL6分", "总分", "用户名"}.Select(Function(n) Column(grid, n).Single()))
                                  End Sub)
        Assert.Equal({"3", "王五", "80", "2", "22", "7", "2", "1", "心肌梗塞；心绞痛；", "2", "500", "1", "8", "admin"}, found)
    End Sub

    <Fact>
    Public Sub TheTrialLimitCountsRecordsForSofaAndNutricRowsForNutricAndARetryListsEachComorbidityOnce()
        ' Ten patients in 基本信息 and ten NUTRIC rows reach the limit for both counts.
        For i = 1 To 10
            DBOperate("INSERT INTO 基本信息(姓名,唯一值) VALUES('p" & i & "','" & i & "')")
            DBOperate("INSERT INTO NUTRIC评分(姓名,时间戳) VALUES('p" & i & "','N" & i & "')")
        Next
        Dim sofa = Menu(1)
        Fill(sofa, "XmTB=王五")
        Tick(sofa, "RB1a", "RB4a", "RB2a", "RB5a", "RB3a", "RB6a")
        ' SOFA评分 is empty yet the save is refused, so the SOFA page counts 基本信息.
        Assert.Equal({"未注册版本，无法保存超过10条记录"}, Said(sofa, "BcButton"))
        Assert.Empty(Stored("SOFA评分", "姓名"))
        Dim page = Menu(5)
        Fill(page, "XmTB=王五", "ZyhTB=C003", "NlTB=80", "Z2TB=22", "Z3TB=7", "Z5TB=2")
        Tick(page, "Hbz1CB", "Hbz3CB")
        ' Two refused attempts with the same ticks come before the one that succeeds.
        Dim refused = Said(page, "BcButton").Concat(Said(page, "BcButton")).ToArray()
        Assert.Equal({"未注册版本，无法保存超过10条记录", "未注册版本，无法保存超过10条记录"}, refused)
        ' With nine NUTRIC rows the save goes through although 基本信息 still has ten, so NUTRIC
        ' counts its own table.
        DBOperate("DELETE FROM NUTRIC评分 WHERE 时间戳='N1'")
        Said(page, "BcButton")
        ' The stored list names each ticked comorbidity once, despite the two retries.
        Assert.Equal("心肌梗塞；心绞痛；", Stored("NUTRIC评分", "合并症").Last())
    End Sub

    <Fact>
    Public Sub NutricLooksUpThePatientsSofaRowsAndS2ChangesOneInASofaPage()
        TwoRows("SOFA评分")
        Dim page = Menu(5)
        ' C2Button opens S2 for the typed 住院号, which lists only that patient's SOFA rows.
        C(page, "ZyhTB").Text = "B002"
        Dim seen As String() = Nothing
        WhileOpen(Of S2)(Sub(f)
                             seen = Column(C(f, "DGV1"), "姓名")
                             ' 修改 there opens a top-level SOFA form in change mode, outside the
                             ' tabs.
                             C(f, "XgButton").PerformClick()
                         End Sub, Sub() C(page, "C2Button").PerformClick())
        Assert.Equal({"李四"}, seen)
        ' TopLevel picks that form rather than a page shown in a tab.
        Dim sofa = Application.OpenForms.OfType(Of SOFA)().Single(Function(f) f.TopLevel AndAlso f.Visible)
        Assert.Equal({"李四", "B002", "10", "更新", "取消"}, Texts(sofa, "XmTB", "ZyhTB", "ZfTB", "BcButton", "FhButton"))
        sofa.Close()
    End Sub

    <Fact>
    Public Sub NutricsA3ChangesAndPrintsWithoutAnApachePage()
        ' Only the listed columns are filled. The stored total 12 is what the print shows in G25.
        DBOperate("INSERT INTO APACHE评分(姓名,住院号,性别,年龄,床号,评估日期,年龄分,APS分,CHS分,评分,R值,T,ARF,睁眼反应,语言反应,肢体动作,严重心血管系统疾病,时间戳,用户名) " &
                  "VALUES('张三','A001','男','50','3','2024-03-05','2','10','0','12','14.76','37','','','','','','APACHEA001','admin')")
        Dim page = Menu(5)
        C(page, "ZyhTB").Text = "A001"
        Dim printed As String() = Nothing
        Dim before = Ui.SaveHospital("测试市人民医院")
        Try
            ' C1Button opens an A3 form for the typed 住院号. Its print is read from its grid while
            ' the preview is open, and 修改 then opens an APACHE form.
            WhileOpen(Of A3)(Sub(f)
                                 ' The inner WhileOpen runs its own timer inside A3's loop and
                                 ' closes the preview once the cells are read.
                                 WhileOpen(Of PrintPreviewDialog)(Sub(p) printed = {"A1", "B3", "G25"}.Select(Function(a) Cell(C(f, "grid"), a)).ToArray(), Sub() C(f, "DyButton").PerformClick())
                                 C(f, "XgButton").PerformClick()
                             End Sub, Sub() C(page, "C1Button").PerformClick())
        Finally
            Ui.SaveHospital(before)
        End Try
        Assert.Equal({"测试市人民医院", "张三", "12"}, printed)
        ' No APACHE page was opened from the menu, so the only visible top-level one is the form
        ' that 修改 opened.
        Dim apache = Application.OpenForms.OfType(Of APACHE)().Single(Function(f) f.TopLevel AndAlso f.Visible)
        Assert.Equal({"张三", "A001", "更新", "取消"}, Texts(apache, "XmTB", "ZyhTB", "BcButton", "FhButton"))
        apache.Close()
    End Sub

    <Fact>
    Public Sub 镇痛镇静ScoresItsFiveScalesSavesAnd镇痛镇静2ReadsAndDeletesTheRow()
        Dim page = Menu(3)
        Fill(page, "XmTB=王五", "ZyhTB=C003")
        ' CPOT items 4 and 5 exclude each other, and so do BPS items 3 and 4.
        Pick(page, "nrsCTV=4", "rassCTV=8", "sasCTV=4", "cpot1CTV=2", "cpot2CTV=3", "cpot3CTV=1", "cpot4CTV=2", "cpot5CTV=3", "bps1CTV=2", "bps2CTV=1", "bps3CTV=3", "bps4CTV=1")
        ' Later picks clear their excluded partners, leaving cpot4TB and bps3TB blank. CPOT points
        ' are one below the index, so 1+2+0+2 gives 5, and NRS index 4 gives 3.
        Assert.Equal({"3", "-3", "4", "", "2", "5", "", "1", "4"}, Texts(page, "nrsTB", "rassTB", "sasTB", "cpot4TB", "cpot5TB", "cpotTB", "bps3TB", "bps4TB", "bpsTB"))
        Said(page, "BcButton")
        Assert.Contains("保存成功", Ui.Tips())
        Assert.Equal({"", "", ""}, Texts(page, "XmTB", "cpotTB", "nrsTB"))
        Dim found As New List(Of String)
        History(Of 镇痛镇静2)(page, Sub(f, grid)
                                       ' "王" leaves the saved row, and ScButton then deletes it as
                                       ' admin's own row.
                                       C(f, "XmTB").Text = "王"
                                       found.AddRange({"姓名", "CPOT分", "CPOT面部表情", "CPOT发声", "BPS分", "BPS发声", "NRS分", "RASS分", "SAS分", "用户名"}.Select(Function(n) Column(grid, n).Single()))
                                       C(f, "ScButton").PerformClick()
                                   End Sub)
        Assert.Equal({"王五", "5", "1", "2", "4", "1", "3", "-3", "4", "admin"}, found)
        Assert.Empty(Stored("镇痛镇静评分", "姓名"))
    End Sub

    <Fact>
    Public Sub 意识评估ScoresGcsAndFourSavesAnd意识评估2ReadsAndDeletesTheRow()
        Dim page = Menu(4)
        Fill(page, "XmTB=王五", "ZyhTB=C003")
        ' GCS points equal the index, 3+4+5 = 12. FOUR points are one lower, 4+3+4+1 = 12.
        Pick(page, "gcs1CTV=3", "gcs2CTV=4", "gcs3CTV=5", "four1CTV=5", "four2CTV=4", "four3CTV=5", "four4CTV=2")
        Assert.Equal({"12", "12"}, Texts(page, "gcsTB", "fourTB"))
        Said(page, "BcButton")
        Assert.Contains("保存成功", Ui.Tips())
        Assert.Equal({"", "", ""}, Texts(page, "XmTB", "gcsTB", "fourTB"))
        Dim found As New List(Of String)
        History(Of 意识评估2)(page, Sub(f, grid)
                                       C(f, "ZyhTB").Text = "C0"
                                       found.AddRange({"姓名", "GCS分", "GCSE", "GCSV", "GCSM", "FOUR分", "FOURE", "FOURM", "FOURB", "FOURR", "用户名"}.Select(Function(n) Column(grid, n).Single()))
                                       C(f, "ScButton").PerformClick()
                                   End Sub)
        Assert.Equal({"王五", "12", "3", "4", "5", "12", "4", "3", "4", "1", "admin"}, found)
        Assert.Empty(Stored("意识评估", "姓名"))
    End Sub

    <Fact>
    Public Sub MistakesGiveThePagesMessages()
        Dim messages As New List(Of String)
        Dim sofa = Menu(1)
        ' An empty page gives the name and 住院号 message. With a name and one organ ticked, the page
        ' reports the other organs as unassessed.
        messages.AddRange(Said(sofa, "BcButton"))
        Fill(sofa, "XmTB=王五")
        Tick(sofa, "RB1a")
        messages.AddRange(Said(sofa, "BcButton"))
        Dim nutric = Menu(5)
        Fill(nutric, "XmTB=王五", "NlTB=80")
        ' NUTRIC with only a name and age is refused as unscored or incomplete.
        messages.AddRange(Said(nutric, "BcButton"))
        Dim pain = Menu(3)
        Fill(pain, "ZyhTB=C003")
        ' The pain page with no scale chosen reports no scoring. One CPOT item alone then reports
        ' CPOT as incomplete.
        messages.AddRange(Said(pain, "BcButton"))
        Pick(pain, "cpot1CTV=2")
        messages.AddRange(Said(pain, "BcButton"))
        Dim mind = Menu(4)
        Fill(mind, "ZyhTB=C003")
        ' A single FOUR item is refused in the same way for FOUR.
        Pick(mind, "four1CTV=2")
        messages.AddRange(Said(mind, "BcButton"))
        Assert.Equal({"请输入姓名、住院号!", "存在未评估的项目!", "未评分或评分不完整，IL6非必填项，其他变量为必填项，请先进行评分，否则无法保存/更新!",
                      "未进行评分，无法保存!", "CPOT有评分，但评分不完整，无法保存!", "FOUR有评分，但评分不完整，无法保存!"}, messages)
        ' No save went through on any of the four tables.
        Assert.Empty({"SOFA评分", "NUTRIC评分", "镇痛镇静评分", "意识评估"}.SelectMany(Function(t) Stored(t, "姓名")))
    End Sub

    ''' <summary>After a save the page is cleared; the other scale alone can then be saved. The first row's
    ''' key, to the minute, is moved back so that the second save is not in the same minute.</summary>
    <Fact>
    Public Sub AfterASaveTheOtherScaleAloneIsSaved()
        Dim mind = Menu(4)
        Fill(mind, "ZyhTB=C003")
        Pick(mind, "gcs1CTV=3", "gcs2CTV=4", "gcs3CTV=5")
        Said(mind, "BcButton")
        ' Every row gets the earlier key; here there is only one.
        DBOperate("UPDATE 意识评估 SET 时间戳='意识评估202401010000'")
        Fill(mind, "ZyhTB=C003")
        Pick(mind, "four1CTV=5", "four2CTV=4", "four3CTV=5", "four4CTV=2")
        ' The page was cleared by the save, so only FOUR is filled now. No message means one scale
        ' alone is enough.
        Dim said1 = Said(mind, "BcButton")
        Dim pain = Menu(3)
        Fill(pain, "ZyhTB=C003")
        Pick(pain, "cpot1CTV=2", "cpot2CTV=3", "cpot3CTV=1", "cpot4CTV=2")
        Said(pain, "BcButton")
        DBOperate("UPDATE 镇痛镇静评分 SET 时间戳='镇痛镇静202401010000'")
        Fill(pain, "ZyhTB=C003")
        ' NRS alone, at index 4, is saved as 3.
        Pick(pain, "nrsCTV=4")
        Dim said2 = Said(pain, "BcButton")
        Assert.Empty(said1.Concat(said2))
        ' Each save wrote only its own scale, leaving the other column blank.
        Assert.Equal({"12", ""}, Stored("意识评估", "GCS分"))
        Assert.Equal({"", "12"}, Stored("意识评估", "FOUR分"))
        Assert.Equal({"4", ""}, Stored("镇痛镇静评分", "CPOT分"))
        Assert.Equal({"", "3"}, Stored("镇痛镇静评分", "NRS分"))
    End Sub

    ''' <summary>A row clicked in the full list, then a search that leaves one row: delete removes the found row.</summary>
    <Fact>
    Public Sub DeleteAfterANewSearchRemovesTheFoundRow()
        ' Table names are paired with menu positions. 镇痛镇静 is absent because TwoRows has no rows
        ' for it.
        Dim pages = {(1, "SOFA评分"), (5, "NUTRIC评分"), (4, "意识评估")}
        For Each p In pages
            TwoRows(p.Item2)
            ' One lambda typed on Form serves all three history types, because Action is
            ' contravariant and so converts to Action(Of S2, DataGridView) and the others.
            Dim look As Action(Of Form, DataGridView) = Sub(f, grid)
                                                            ' Row 1, the other user's, is clicked. "张" then
                                                            ' leaves only admin's own row, which the delete
                                                            ' removes.
                                                            ClickRow(grid, 1)
                                                            C(f, "XmTB").Text = "张"
                                                            C(f, "ScButton").PerformClick()
                                                        End Sub
            Select Case p.Item1
                Case 1 : History(Of S2)(Menu(1), look)
                Case 5 : History(Of NUTRIC2)(Menu(5), look)
                Case 4 : History(Of 意识评估2)(Menu(4), look)
            End Select
        Next
        ' Each table keeps only the other user's row, so the delete acted on the found row, not
        ' the clicked one.
        Assert.Equal({"李四", "李四", "李四"}, pages.SelectMany(Function(p) Stored(p.Item2, "姓名")).ToArray())
    End Sub
End Class
