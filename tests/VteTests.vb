Imports System.Reflection

''' <summary>
''' The VTE score pages Caprini, Padua, CXWXYS (出血评估) and Wells: opened from the menu 评分 › VTE,
''' and from 录入 by Space in its box, where 返回 hands the result back.
''' </summary>
Public Class VteTests
    Inherits FrameTest

    ''' <summary>
    ''' C returns Object, so Checked is bound late at run time.
    ''' </summary>
    Private Shared Sub Tick(page As Control, ParamArray names() As String)
        For Each n In names
            C(page, n).Checked = True
        Next
    End Sub

    ''' <summary>The page of node 评分 › VTE › (i), as a click in the menu shows it.</summary>
    Private Function Menu(i As Integer) As Control
        ' Walks the menu by position: top node 4, its child 2, then child i. Reordering the menu
        ' changes which page opens.
        frame.Header.ClickNode(frame.Header.Nodes(4).Nodes(2).Nodes(i))
        Return frame.MainTabControl.SelectedTab.Controls(0)
    End Function

    ''' <summary>录入 from the menu, with a patient of the given age.</summary>
    Private Function Entry(age As String) As Control
        ' Top node 1 opens 录入. The age typed here reaches pages opened by Space: Caprini with the
        ' same ticks gives 8, as the menu page does at 65.
        frame.Header.ClickNode(frame.Header.Nodes(1))
        Dim page = frame.MainTabControl.SelectedTab.Controls(0)
        C(page, "XmTB").Text = "张三"
        C(page, "ZyhTB").Text = "A001"
        C(page, "NlTB").Text = age
        Return page
    End Function

    ''' <summary>Presses Space in 录入's box; act drives the score page that opens as a dialog.</summary>
    Private Shared Sub Space(Of T As Form)(entry As Control, box As String, act As Action(Of T))
        ' The timer waits for a visible modal T. It stops before act, so act runs only once even
        ' while its own dialogs pump messages. It closes the page if act left it open.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                               Dim page = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                               If page Is Nothing Then Return
                               timer.Stop()
                               act(page)
                               If page.Visible Then page.Close()
                           End Sub
        timer.Start()
        Try
            ' Space is sent through the protected OnKeyDown by reflection. The page opens modally,
            ' so this call returns only after the page closes.
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C(entry, box), {New KeyEventArgs(Keys.Space)})
        Finally
            timer.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub EachPageFromTheMenuGivesTheTotalAndTheLevel()
        ' At 65 the age band gives 2 (61 to 74, per the age test), so the three factors add 6, for
        ' a total of 8 and 高危.
        Dim caprini = Menu(0)
        C(caprini, "NlTB").Text = "65"
        Tick(caprini, "Wx17CB", "Wx18CB", "Wx22CB") ' 恶性肿瘤, 大手术>45分钟, 中心静脉置管
        Assert.Equal({"8", "高危"}, {C(caprini, "ZfTB").Text, C(caprini, "JgTB").Text})

        ' At 75 the age gives 1 (from 70), so the two factors add 6, for a total of 7, which is 高危
        ' from 4.
        Dim padua = Menu(1)
        C(padua, "NlTB").Text = "75"
        Tick(padua, "Wx1CB", "Wx3CB") ' 活动性恶性肿瘤, 活动减少
        Assert.Equal({"7", "高危"}, {C(padua, "ZfTB").Text, C(padua, "JgTB").Text})

        Dim cxwxys = Menu(2)
        Tick(cxwxys, "B3CB", "B4CB", "B7CB") ' 入住ICU, 中心静脉置管, 男性
        Assert.Equal("高风险", C(cxwxys, "JgTB").Text)

        Dim wells = Menu(3)
        ' Three DVT items total 3. P1 and P3 give a PE score of 4.5, of which P3 is 1.5, as the
        ' entry test shows.
        Tick(wells, "D5CB", "D6CB", "D7CB", "P1CB", "P3CB")
        Assert.Equal({"3", "高危", "4.5", "高危"}, {C(wells, "DvtTB").Text, C(wells, "DvtJgTB").Text, C(wells, "PeTB").Text, C(wells, "PeJgTB").Text})
        Assert.False(C(wells, "FhButton").Visible)
    End Sub

    <Fact>
    Public Sub ReturnHandsEachResultToTheEntryBoxes()
        ' Me. is needed because the local entry has the same name as the method Entry, and VB
        ' names ignore case.
        Dim entry = Me.Entry("65")
        Space(Of Caprini)(entry, "CapriniTB1", Sub(p)
                                                   Tick(p, "Wx17CB", "Wx18CB", "Wx22CB")
                                                   C(p, "FhButton").PerformClick()
                                               End Sub)
        Space(Of Padua)(entry, "PaduaTB1", Sub(p)
                                               Tick(p, "Wx1CB", "Wx3CB")
                                               C(p, "FhButton").PerformClick()
                                           End Sub)
        ' A single A item is enough for 高风险, and the page hands back only the level.
        Space(Of CXWXYS)(entry, "CxfxTB1", Sub(p)
                                               Tick(p, "A2CB")
                                               C(p, "FhButton").PerformClick()
                                           End Sub)
        Dim dvt As String = Nothing, pe As String = Nothing
        Space(Of Wells)(entry, "WellsTB1", Sub(p)
                                               Tick(p, "D5CB", "P3CB")
                                               dvt = C(p, "DvtJgTB").Text
                                               pe = C(p, "PeJgTB").Text
                                               C(p, "FhButton").PerformClick()
                                           End Sub)
        ' Padua gives 6 here, not 7, because at 65 the age adds nothing. Wells hands back DVT 1
        ' for D5 and PE 1.5 for P3.
        Assert.Equal({"8", "高危", "6", "高危", "高风险", "1", dvt, "1.5", pe},
                     {C(entry, "CapriniTB1").Text, C(entry, "CapriniTB2").Text, C(entry, "PaduaTB1").Text, C(entry, "PaduaTB2").Text,
                      C(entry, "CxfxTB1").Text, C(entry, "WellsTB1").Text, C(entry, "WellsTB2").Text, C(entry, "WellsTB3").Text, C(entry, "WellsTB4").Text})
    End Sub

    <Fact>
    Public Sub WellsReturnKeepsTheScoreItDidNotTake()
        Dim entry = Me.Entry("65")
        ' The DVT score is typed in beforehand. The page, opened from the PE box with only 咯血 (1),
        ' sets PE to 1 低危, while DVT stays 3 with level 高危.
        C(entry, "WellsTB1").Text = "3"
        Space(Of Wells)(entry, "WellsTB3", Sub(p)
                                               Tick(p, "P6CB") ' 咯血
                                               C(p, "FhButton").PerformClick()
                                           End Sub)
        Assert.Equal({"3", "高危", "1", "低危"}, Texts(entry, "WellsTB1", "WellsTB2", "WellsTB3", "WellsTB4"))
    End Sub

    <Fact>
    Public Sub ReturnWithNothingScoredAsksAndHandsNothingBack()
        ' At 30 with nothing ticked, Padua is incomplete, so 返回 asks first. Cancel keeps the page
        ' open; OK closes it and writes nothing to PaduaTB1.
        Dim entry = Me.Entry("30")
        Dim asked As New List(Of String), stayed As Boolean, closed As Boolean
        Space(Of Padua)(entry, "PaduaTB1", Sub(p)
                                               asked.AddRange(Ui.Answering(False, Sub() C(p, "FhButton").PerformClick()))
                                               stayed = p.Visible
                                               asked.AddRange(Ui.Answering(True, Sub() C(p, "FhButton").PerformClick()))
                                               closed = Not p.Visible
                                           End Sub)
        Assert.Equal(2, asked.Count)
        Assert.All(asked, Sub(m) Assert.Equal("存在未评估的项目或评估不全，如确定此页关闭，不返回数据", m))
        Assert.True(stayed)
        Assert.True(closed)
        Assert.Equal("", C(entry, "PaduaTB1").Text)
    End Sub

    <Fact>
    Public Sub CapriniAgeBandsAndLevels()
        ' Ages trace the bands: 41 and 60 give 1, 61 and 74 give 2, 75 gives 3, and 40 gives 0.
        ' Levels are 低危 up to 2, 中危 at 3 and 4, and 高危 from 5. Age 40 comes last, so the later
        ' totals count only ticked items.
        Dim p = Menu(0)
        Dim total = Function() C(p, "ZfTB").Text & C(p, "JgTB").Text
        Dim seen As New List(Of String)
        For Each age In {"41", "60", "61", "74", "75", "40"}
            C(p, "NlTB").Text = age
            seen.Add(total())
        Next
        Assert.Equal({"1低危", "1低危", "2低危", "2低危", "3中危", "0低危"}, seen)
        Tick(p, "Wx32CB") ' 5
        Assert.Equal("5高危", total())
        C(p, "Wx32CB").Checked = False
        Tick(p, "Wx3CB", "Wx6CB", "Wx20CB") ' 1 + 1 + 2
        Assert.Equal("4中危", total())
    End Sub

    <Fact>
    Public Sub PaduaHighFromFour()
        ' At 69 only Wx2's 3 counts, which is 低危. At 70 the age adds 1, and 4 is the first 高危
        ' total.
        Dim p = Menu(1)
        C(p, "NlTB").Text = "69"
        Tick(p, "Wx2CB") ' 3
        Assert.Equal({"3", "低危"}, {C(p, "ZfTB").Text, C(p, "JgTB").Text})
        C(p, "NlTB").Text = "70"
        Assert.Equal({"4", "高危"}, {C(p, "ZfTB").Text, C(p, "JgTB").Text})
    End Sub

    <Fact>
    Public Sub BleedingHighOnOneMajorOrThreeOtherFactors()
        ' At 84, B1 and B7 are two other factors, giving 低风险. At 85 the age becomes a third,
        ' giving 高风险. Clearing the age drops back to two, and A3 alone then gives 高风险.
        Dim p = Menu(2)
        Dim level = Function() C(p, "JgTB").Text
        C(p, "NlTB").Text = "84"
        Tick(p, "B1CB", "B7CB")
        Assert.Equal("低风险", level())
        C(p, "NlTB").Text = "85"
        Assert.Equal("高风险", level())
        C(p, "NlTB").Text = ""
        Tick(p, "A3CB")
        Assert.Equal("高风险", level())
    End Sub

    <Fact>
    Public Sub WellsDvtLikelyFromTwoAndPeAboveFour()
        ' With D10 ticked the total is 0, and without it 2, so D10 takes 2 away; 2 is already 高危.
        ' P1 and P6 give a PE score of 4, which is still 低危. P3 adds 1.5 to reach 5.5, which is
        ' 高危.
        Dim p = Menu(3)
        Tick(p, "D1CB", "D4CB", "D10CB")
        Assert.Equal({"0", "低危"}, {C(p, "DvtTB").Text, C(p, "DvtJgTB").Text})
        C(p, "D10CB").Checked = False
        Assert.Equal({"2", "高危"}, {C(p, "DvtTB").Text, C(p, "DvtJgTB").Text})
        Tick(p, "P1CB", "P6CB")
        Assert.Equal({"4", "低危"}, {C(p, "PeTB").Text, C(p, "PeJgTB").Text})
        Tick(p, "P3CB")
        Assert.Equal({"5.5", "高危"}, {C(p, "PeTB").Text, C(p, "PeJgTB").Text})
    End Sub
End Class
