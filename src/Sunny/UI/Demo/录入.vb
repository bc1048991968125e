Imports Sunny.UI.Demo.Forms
Imports Sunny.UI.Demo.Forms.ICU

Namespace Sunny.UI.Demo
''' <summary>
''' 用于录入和修改病历记录
''' </summary>
''' <remarks></remarks>
Partial Public Class 录入
    Inherits Sunny.UI.UIPage

    'Windows 窗体设计器所必需的

    ''' <summary>
    ''' Every control is declared Friend WithEvents, so Handles clauses elsewhere in the class can
    ''' bind to it. Assigning a different instance to one of these fields moves those handlers off
    ''' the old control and onto the new one. Keep the names unchanged, because the Handles clauses
    ''' and the designer code refer to each control by name.
    ''' </summary>
    Friend WithEvents XbCB As UIComboBox
    Friend WithEvents NlTB As UITextBox
    Friend WithEvents ChTB As UITextBox
    Friend WithEvents ChLabel As UILabel
    Friend WithEvents NlLabel As UILabel
    Friend WithEvents XbLabel As UILabel
    Friend WithEvents ZyhTB As UITextBox
    Friend WithEvents ZyhLabel As UILabel
    Friend WithEvents XmTB As UITextBox
    Friend WithEvents XMLabel As UILabel
    Friend WithEvents Button1 As UIButton
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents ZdcxTB As UITextBox
    Friend WithEvents xsLabel As UILabel
    Friend WithEvents UiLabel25 As UILabel
    Friend WithEvents UiLabel29 As UILabel
    Friend WithEvents UiGroupBox12 As UIGroupBox
    Friend WithEvents ZdDGV1 As UIDataGridView
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents UiGroupBox11 As UIGroupBox
    Friend WithEvents CB63 As UICheckBox
    Friend WithEvents CB62 As UICheckBox
    Friend WithEvents CB61 As UICheckBox
    Friend WithEvents UiGroupBox10 As UIGroupBox
    Friend WithEvents CB31 As UICheckBox
    Friend WithEvents Bundle6CB As UICheckBox
    Friend WithEvents Bundle3CB As UICheckBox
    Friend WithEvents grxxkCB As UICheckBox
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TP3scButton As UIButton
    Friend WithEvents CAUTICB As UICheckBox
    Friend WithEvents CRBSICB As UICheckBox
    Friend WithEvents VAPCB As UICheckBox
    Friend WithEvents NyCB As UICheckBox
    Friend WithEvents YgCB As UICheckBox
    Friend WithEvents GrCB As UICheckBox
    ''' <summary>
    ''' ny, yg and Label9 are plain WinForms Labels, not SunnyUI UILabels, so page-wide styling
    ''' applied through UILabel properties will not reach them.
    ''' </summary>
    Friend WithEvents ny As Label
    Friend WithEvents yg As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents ny1 As UICheckBox
    Friend WithEvents yg1 As UICheckBox
    Friend WithEvents wsw1d As UITextBox
    Friend WithEvents wsw1c As UITextBox
    Friend WithEvents wsw1b As UITextBox
    Friend WithEvents wsw1a As UITextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents grzd1 As UITextBox
    Friend WithEvents UiGroupBox9 As UIGroupBox
    Friend WithEvents UiGroupBox8 As UIGroupBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents YwCXTB As UITextBox
    Friend WithEvents ywzdButton As UIButton
    Friend WithEvents TP2scButton As UIButton
    Friend WithEvents DDDsTB As UITextBox
    Friend WithEvents AUDTB As UITextBox
    Friend WithEvents YwsTB As UITextBox
    Friend WithEvents BysjCB As UICheckBox
    Friend WithEvents KjywCB As UICheckBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents UiLabel21 As UILabel
    Friend WithEvents yw1d As UITextBox
    Friend WithEvents yw1c As UITextBox
    Friend WithEvents yw1b As UITextBox
    Friend WithEvents yw1a As UITextBox
    Friend WithEvents Label21 As Label

    ''' <summary>
    ''' These class-level Dim fields are Private and start as Nothing. Any member access before
    ''' something is assigned throws a NullReferenceException, so code that reuses them must check
    ''' for Nothing first.
    ''' </summary>
    Dim 查询 As 查询
    ''' <summary>
    ''' The row chosen by a click in YwDGV2, GrwswDGV or VTEDGV, for their 删除; -1 while none is
    ''' chosen, and again after each delete.
    ''' </summary>
    Private RowIndex As Integer = -1

    Private Sub 录入_Load(sender As Object, e As EventArgs) Handles Me.Load
        InitializeControls()
        Fk()
    End Sub

    ''' <summary>
    ''' 保存 inserts a new stay under the trial limit and Gx's required fields; any other caption
    ''' (更新, set by 查询's 修改) updates through Gx.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Button1.Text <> "保存" Then
            Gx()
        ElseIf DBOperate("SELECT * FROM 基本信息").Rows.Count >= 10 And New Home().BBCheckBox.Checked = False Then
            ShowWarningDialog("未注册版本，无法保存超过10条记录", True)
        ElseIf NlTB.Text = "" Or ApacheTB.Text = "" Or RTB.Text = "" Or RkksCBB.Text = "" Then
            ShowWarningDialog("关键数据未输入， 如： 年龄、APACHE II评分、R值、入科科室", True)
        Else
            Bc()
        End If
    End Sub

    ''' <summary>
    ''' The insert counterpart of Gx: 基本信息 with Gx's columns and values under a new 唯一值, then
    ''' the Bundle row and the 感染, 药物 and VTE数据 rows of the grids.
    ''' </summary>
    Private Sub Bc()
        Dim s = Function(c As UICheckBox) If(c.Checked, "是", "0")
        Dim n = Function(t As UITextBox) If(t.Text = "", "0", t.Text)
        Dim cells = Function(r As DataGridViewRow) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value)
        HC3TB.Text = Now.ToString("yyyyMMddHHmmssffff")
        Cr("基本信息(姓名,住院号,性别,年龄,床号,医疗组,入科日期,出科日期,住院天数,入科科室,出科科室,
APACHEII评分,R,SOFA,VTE,人工气道,拔管,非计划拔管,48h再插管,非计划转入ICU,48h重返ICU,抗菌药物,药物数,DDDs,AUD,抗菌药目的,
病原送检,培养,显微镜检查,免疫学检测,分子快速诊断,相关标志物,其他,是否感染,院感,耐药,VAP,CRBSI,CAUTI,感染性休克,1hBundle,3hBundle,6hBundle,
入科诊断,出科诊断,有创机械通气时间,有创机械通气天数,留置尿管天数,留置血管内导管天数,住院次数,用户名,DVT,PE,特殊记录,ARDS,ARDS小潮气量,ARDS俯卧位通气,自定义,
NUTRIC,NRS,CPOT,BPS,RASS,SAS,48h内EN,急性脑损伤,GCS,FOUR,唯一值)",
            XmTB.Text, ZyhTB.Text, XbCB.Text, NlTB.Text, ChTB.Text, YlzCBB.Text, RkrqDTP.Value.ToString("yyyy-MM-dd"), CkrqDTP.Value.ToString("yyyy-MM-dd"), ZytsTB.Text, RkksCBB.Text, CkqxCBB.Text,
            ApacheTB.Text, RTB.Text, SofaTB.Text, s(VTECB), s(RgqdCB), s(BgCB), s(FjhbgCB), s(Zcg48CB), s(FjhzrCB), s(Cf48CB), s(KjywCB), n(YwsTB), n(DDDsTB), n(AUDTB),
            If(kjywRB1.Checked, "治疗", If(kjywRB2.Checked, "预防", "0")),
            s(BysjCB), s(bysj1CB), s(bysj2CB), s(bysj3CB), s(bysj4CB), s(bysj5CB), bysj6TB.Text, s(GrCB), s(YgCB), s(NyCB), s(VAPCB), s(CRBSICB), s(CAUTICB), s(grxxkCB), s(Bundle1CB), s(Bundle3CB), s(Bundle6CB),
            RkzdTB.Text, CkzdTB.Text, n(TqsjTB), n(TqtsTB), n(NgtsTB), n(DgtsTB), ZycsTB.Text, yhm, s(DVTCB), s(PECB), TsjlRTB.Text, s(ARDScb0), s(ARDScb1), s(ARDScb2), qtCTV.Text,
            NUTRICTB.Text, NRSTB.Text, CPOTTB.Text, BPSTB.Text, RASSTB.Text, SASTB.Text, s(en48CB), s(jxnssCB), GCSTB.Text, FOURTB.Text, HC3TB.Text)
        Cr("Bundle(感染性休克,1hBundle,测定乳酸,留取血培养,广谱抗菌药物,开始液体复苏,血管活性药物,3hBundle,容量评估,病程记录,6hBundle,复测乳酸,CVP监测,ScVO2或SVO2监测,唯一值)",
            s(grxxkCB), s(Bundle1CB), s(CB11), s(CB12), s(CB13), s(CB14), s(CB15), s(Bundle3CB), s(CB31), s(CB32), s(Bundle6CB), s(CB61), s(CB62), s(CB63), HC3TB.Text)
        For Each r As DataGridViewRow In GrwswDGV.Rows
            Cr("感染(诊断名称,院感,耐药,微生物1,微生物2,微生物3,微生物4,唯一值,感染性休克)", cells(r).Concat({HC3TB.Text, s(grxxkCB)}).ToArray())
        Next
        For Each r As DataGridViewRow In YwDGV2.Rows
            Cr("药物(药物名称,单剂量,DDD值,总支数,DDDs,唯一值)", cells(r).Concat({HC3TB.Text}).ToArray())
        Next
        For Each r As DataGridViewRow In VTEDGV.Rows
            Cr("VTE数据(评估时机,Caprini评分,Caprini结果,Padua评分,Padua结果,出血风险,基础预防,物理预防,药物预防,Wells评分DVT,Wells结果DVT,Wells评分PE,Wells结果PE,
辅助检查,VTE,DVT新发,DVT带入,PE新发,PE带入,治疗措施,事件,唯一值)", cells(r).Concat({HC3TB.Text}).ToArray())
        Next
        ShowSuccessTip("保存成功", 1000, True)
        Fk()
    End Sub

    ''' <summary>
    ''' Inserts one row into 表(列,…), the values as parameters in the order of the columns; an empty
    ''' cell goes in as '', as Gx writes it.
    ''' </summary>
    Private Sub Cr(into As String, ParamArray values As Object())
        DBOperate(ICUmdb, "INSERT INTO " & into & " VALUES(" & String.Join(",", values.Select(Function(v) "?")) & ")", values.Select(Function(v) CObj(v & "")).ToArray())
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Fk()
        Close()
    End Sub

    ''' <summary>
    ''' The stay in days from the two dates, a same-day stay counting 1. 出科 before 入科 is refused
    ''' and set back to 入科.
    ''' </summary>
    Private Sub RkrqDTP_ValueChanged(sender As Object, value As Date) Handles RkrqDTP.ValueChanged, CkrqDTP.ValueChanged
        If CkrqDTP.Value.Date < RkrqDTP.Value.Date Then
            ShowWarningDialog("出科日期不能小于入科日期")
            CkrqDTP.Value = RkrqDTP.Value
        Else
            ZytsTB.Text = Math.Max((CkrqDTP.Value.Date - RkrqDTP.Value.Date).Days, 1)
        End If
    End Sub

    ''' <summary>
    ''' AUD = DDDs / stay days × 100.
    ''' </summary>
    Private Sub ZytsTB_TextChanged(sender As Object, e As EventArgs) Handles ZytsTB.TextChanged
        If DDDsTB.Text <> "" Then AUDTB.Text = Format(Val(DDDsTB.Text) / Val(ZytsTB.Text) * 100, "0.##")
    End Sub

    ''' <summary>
    ''' Ventilation days are the hours over 24, rounded up: 30 h gives 2, 48 h gives 2.
    ''' </summary>
    Private Sub TqsjTB_TextChanged(sender As Object, e As EventArgs) Handles TqsjTB.TextChanged, TqtsTB.TextChanged
        TqtsTB.Text = If(TqsjTB.Text = "", "", Math.Ceiling(Val(TqsjTB.Text) / 24))
    End Sub

    ''' <summary>
    ''' Number boxes take digits, Backspace, one "." and a leading "-"; any other key is swallowed.
    ''' </summary>
    Private Sub ApacheTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ApacheTB.KeyPress, RTB.KeyPress, SofaTB.KeyPress, NRSTB.KeyPress, CPOTTB.KeyPress, BPSTB.KeyPress,
            RASSTB.KeyPress, SASTB.KeyPress, GCSTB.KeyPress, FOURTB.KeyPress, TqsjTB.KeyPress, NgtsTB.KeyPress, DgtsTB.KeyPress, CapriniTB1.KeyPress, PaduaTB1.KeyPress, WellsTB1.KeyPress, WellsTB3.KeyPress
        Dim t As String = CType(sender, UITextBox).Text
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Or (e.KeyChar = "." And InStr(t, ".") = 0) Or (e.KeyChar = "-" And t = ""))
    End Sub

    ''' <summary>
    ''' Space opens the box's score page as a dialog, with this patient's name, 住院号, sex, age and
    ''' bed and its 返回 button shown; 返回 writes the score back. Name and 住院号 come first.
    ''' </summary>
    Private Sub ApacheTB_KeyDown(sender As Object, e As KeyEventArgs) Handles ApacheTB.KeyDown, SofaTB.KeyDown, NUTRICTB.KeyDown, NRSTB.KeyDown, CPOTTB.KeyDown, BPSTB.KeyDown, RASSTB.KeyDown,
            SASTB.KeyDown, GCSTB.KeyDown, FOURTB.KeyDown, CapriniTB1.KeyDown, PaduaTB1.KeyDown, CxfxTB1.KeyDown, WellsTB1.KeyDown, WellsTB3.KeyDown
        If e.KeyCode <> Keys.Space Then Return
        e.SuppressKeyPress = True
        If XmTB.Text = "" Or ZyhTB.Text = "" Then
            ShowWarningDialog("请先输入姓名、住院号,再使用空格键调出评分页面")
            Return
        End If
        Dim page As UIPage
        Select Case CType(sender, Control).Name
            Case "ApacheTB" : page = APACHE
            Case "SofaTB" : page = Sofa
            Case "NUTRICTB" : page = nutric
            Case "GCSTB", "FOURTB" : page = 意识评估
            Case "CapriniTB1" : page = Caprini
            Case "PaduaTB1" : page = Padua
            Case "CxfxTB1" : page = CXWXYS
            Case "WellsTB1", "WellsTB3" : page = Wells
            Case Else : page = 镇痛镇静
        End Select
        For Each c As Control In {XmTB, ZyhTB, XbCB, NlTB, ChTB}
            For Each box In page.Controls.Find(c.Name, True)
                box.Text = c.Text
            Next
        Next
        page.Controls.Find("FhButton", True)(0).Visible = True
        page.ShowDialog()
    End Sub

    ''' <summary>
    ''' Space opens the department picker, which puts the choice in the combo; the arrow keys, Enter
    ''' and the modifier keys pass, and any other key is refused.
    ''' </summary>
    Private Sub RkksCBB_KeyDown(sender As Object, e As KeyEventArgs) Handles RkksCBB.KeyDown, CkqxCBB.KeyDown
        If {Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Return, Keys.ShiftKey, Keys.ControlKey, Keys.Menu}.Contains(e.KeyCode) Then Return
        e.SuppressKeyPress = True
        If e.KeyCode <> Keys.Space Then
            ShowWarningDialog("请在下拉列表中选择或单击空格键进入筛选页面")
            CType(sender, UIComboBox).Text = ""
        ElseIf sender Is RkksCBB Then
            入科科室.Show()
        Else
            出科科室.Show()
        End If
    End Sub

    ''' <summary>
    ''' 刷新 lists the tab's dictionaries again.
    ''' </summary>
    Private Sub TP2sxButton_Click(sender As Object, e As EventArgs) Handles TP2sxButton.Click
        YwDGV1.DataSource = DBOperate("SELECT 药物名称,单剂量,DDD值 FROM 药物列表 ORDER BY 拼音简码")
    End Sub

    Private Sub TP3sxButton_Click(sender As Object, e As EventArgs) Handles TP3sxButton.Click
        GrzdDGV.DataSource = DBOperate("SELECT 诊断名称 FROM 感染诊断列表 ORDER BY 拼音简码")
        WswDGV.DataSource = DBOperate("SELECT 微生物名称 FROM 微生物列表 ORDER BY 拼音简码")
    End Sub

    Private Sub TP5sxButton_Click(sender As Object, e As EventArgs) Handles TP5sxButton.Click
        ZdDGV1.DataSource = DBOperate("SELECT 诊断名称 FROM 诊断列表 ORDER BY 拼音简码")
    End Sub

    ''' <summary>
    ''' Each 字典 button opens the editor of its tab's list as a window.
    ''' </summary>
    Private Sub ywzdButton_Click(sender As Object, e As EventArgs) Handles ywzdButton.Click, GrzdButton.Click, wswzdButton.Click, ZdzdButton.Click
        Dim editors As Form() = {药物列表, 感染诊断列表, 微生物列表, 诊断列表}
        editors(Array.IndexOf({ywzdButton, GrzdButton, wswzdButton, ZdzdButton}, sender)).Show()
    End Sub

    Private Sub YwDGV1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles YwDGV1.CellClick
        If e.RowIndex < 0 Then Return
        yw1.Text = YwDGV1.Rows(e.RowIndex).Cells(0).Value.ToString
        yw1a.Text = YwDGV1.Rows(e.RowIndex).Cells(1).Value.ToString
        yw1b.Text = YwDGV1.Rows(e.RowIndex).Cells(2).Value.ToString
    End Sub

    ''' <summary>
    ''' DDDs = 单剂量 × 总支数 / DDD值.
    ''' </summary>
    Private Sub yw1c_TextChanged(sender As Object, e As EventArgs) Handles yw1a.TextChanged, yw1b.TextChanged, yw1c.TextChanged
        yw1d.Text = If(yw1c.Text = "" Or Val(yw1b.Text) = 0, "", Math.Round(Val(yw1a.Text) * Val(yw1c.Text) / Val(yw1b.Text), 2))
    End Sub

    Private Sub tp2tjButton_Click(sender As Object, e As EventArgs) Handles tp2tjButton.Click
        YwDGV2.Rows.Add(yw1.Text, yw1a.Text, yw1b.Text, yw1c.Text, yw1d.Text)
        Hz()
    End Sub

    Private Sub GrzdDGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles GrzdDGV.CellClick
        If e.RowIndex >= 0 Then grzd1.Text = GrzdDGV.Rows(e.RowIndex).Cells(0).Value.ToString
    End Sub

    ''' <summary>
    ''' A microbe goes into the first empty one of the four boxes.
    ''' </summary>
    Private Sub WswDGV_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles WswDGV.CellClick
        Dim box = {wsw1a, wsw1b, wsw1c, wsw1d}.FirstOrDefault(Function(t) t.Text = "")
        If e.RowIndex >= 0 And box IsNot Nothing Then box.Text = WswDGV.Rows(e.RowIndex).Cells(0).Value.ToString
    End Sub

    ''' <summary>
    ''' Adds the diagnosis with its 院感/耐药 marks and microbes, and empties the boxes for the next.
    ''' </summary>
    Private Sub TP3tjButton_Click(sender As Object, e As EventArgs) Handles TP3tjButton.Click
        GrwswDGV.Rows.Add(grzd1.Text, If(yg1.Checked, "是", ""), If(ny1.Checked, "是", ""), wsw1a.Text, wsw1b.Text, wsw1c.Text, wsw1d.Text)
        For Each box In {grzd1, wsw1a, wsw1b, wsw1c, wsw1d}
            box.Text = ""
        Next
        yg1.Checked = False
        ny1.Checked = False
        Hz()
    End Sub

    ''' <summary>
    ''' Adds a VTE row from the tab's fields, in the columns of VTE数据; VTE is marked when any DVT or
    ''' PE box is.
    ''' </summary>
    Private Sub VTEtjButton_Click(sender As Object, e As EventArgs) Handles VTEtjButton.Click
        Dim s = Function(c As UICheckBox) If(c.Checked, "是", "")
        VTEDGV.Rows.Add(VTEpgsjCBB.Text, CapriniTB1.Text, CapriniTB2.Text, PaduaTB1.Text, PaduaTB2.Text, CxfxTB1.Text, VTEjcyfCTV.Text, VTEwlyfCTV.Text, VTEywyfCTV.Text,
            WellsTB1.Text, WellsTB2.Text, WellsTB3.Text, WellsTB4.Text, VTEfzjcCTV.Text, If(DVTCB1.Checked Or DVTCB2.Checked Or PECB1.Checked Or PECB2.Checked, "是", ""),
            s(DVTCB1), s(DVTCB2), s(PECB1), s(PECB2), VTEzlcsCTV.Text, VTExgsjCTV.Text)
        Hz()
    End Sub

    Private Sub YwDGV2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles YwDGV2.CellClick, GrwswDGV.CellClick, VTEDGV.CellClick
        RowIndex = e.RowIndex
    End Sub

    ''' <summary>
    ''' 删除 removes the chosen row of its tab's grid.
    ''' </summary>
    Private Sub TP2scButton_Click(sender As Object, e As EventArgs) Handles TP2scButton.Click, TP3scButton.Click, VTEscButton.Click
        Dim grid As DataGridView = If(sender Is TP2scButton, YwDGV2, If(sender Is TP3scButton, GrwswDGV, VTEDGV))
        If RowIndex >= 0 And RowIndex < grid.Rows.Count Then grid.Rows.RemoveAt(RowIndex)
        RowIndex = -1
        Hz()
    End Sub

    ''' <summary>
    ''' The stay's figures from its grids: 药物数 (distinct drugs), DDDs, AUD and 抗菌药物; 感染数,
    ''' 感染, 院感 and 耐药; DVT, PE and VTE.
    ''' </summary>
    Private Sub Hz()
        Dim rows = Function(g As DataGridView) g.Rows.Cast(Of DataGridViewRow)
        YwsTB.Text = rows(YwDGV2).Select(Function(r) r.Cells(0).Value).Distinct().Count()
        DDDsTB.Text = rows(YwDGV2).Sum(Function(r) Val(r.Cells(4).Value))
        ZytsTB_TextChanged(Nothing, Nothing)
        KjywCB.Checked = YwDGV2.Rows.Count > 0
        GrsTB.Text = GrwswDGV.Rows.Count
        GrCB.Checked = GrwswDGV.Rows.Count > 0
        YgCB.Checked = rows(GrwswDGV).Any(Function(r) r.Cells(1).Value = "是")
        NyCB.Checked = rows(GrwswDGV).Any(Function(r) r.Cells(2).Value = "是")
        DVTCB.Checked = rows(VTEDGV).Any(Function(r) r.Cells(15).Value & r.Cells(16).Value <> "")
        PECB.Checked = rows(VTEDGV).Any(Function(r) r.Cells(17).Value & r.Cells(18).Value <> "")
        VTECB.Checked = DVTCB.Checked Or PECB.Checked
    End Sub

    ''' <summary>
    ''' Each Bundle is done when its items are (for 3h, the volume given or its shortfall recorded);
    ''' any ticked item marks 感染性休克.
    ''' </summary>
    Private Sub CB11_ValueChanged(sender As Object, value As Boolean) Handles CB11.ValueChanged, CB12.ValueChanged, CB13.ValueChanged, CB14.ValueChanged, CB15.ValueChanged,
            CB31.ValueChanged, CB32.ValueChanged, CB61.ValueChanged, CB62.ValueChanged, CB63.ValueChanged
        Bundle1CB.Checked = CB11.Checked And CB12.Checked And CB13.Checked And CB14.Checked And CB15.Checked
        Bundle3CB.Checked = CB31.Checked Or CB32.Checked
        Bundle6CB.Checked = CB61.Checked And CB62.Checked And CB63.Checked
        grxxkCB.Checked = {CB11, CB12, CB13, CB14, CB15, CB31, CB32, CB61, CB62, CB63}.Any(Function(c) c.Checked)
    End Sub

    ''' <summary>
    ''' A ticked box enables its items; cleared, it disables them and clears their ticks, so that
    ''' they save as not done.
    ''' </summary>
    Private Sub Qy(value As Boolean, ParamArray items As Control())
        For Each c As Object In items
            c.Enabled = value
            If Not value And Not TypeOf c Is UITextBox Then c.Checked = False
        Next
    End Sub

    Private Sub RgqdCB_ValueChanged(sender As Object, value As Boolean) Handles RgqdCB.ValueChanged
        Qy(value, BgCB, FjhbgCB, Zcg48CB)
    End Sub

    Private Sub ARDScb0_ValueChanged(sender As Object, value As Boolean) Handles ARDScb0.ValueChanged
        Qy(value, ARDScb1, ARDScb2)
    End Sub

    Private Sub jxnssCB_ValueChanged(sender As Object, value As Boolean) Handles jxnssCB.ValueChanged
        Qy(value, GCSTB, FOURTB)
    End Sub

    Private Sub BysjCB_ValueChanged(sender As Object, value As Boolean) Handles BysjCB.ValueChanged
        Qy(value, bysj1CB, bysj2CB, bysj3CB, bysj4CB, bysj5CB, bysj6TB)
    End Sub

    Private Sub KjywCB_ValueChanged(sender As Object, value As Boolean) Handles KjywCB.ValueChanged
        Qy(value, kjywRB1, kjywRB2)
    End Sub

    ''' <summary>
    ''' The VTE scores give their levels in the words that 查询 counts: Caprini 0-2 低危, 3-4 中危, 5
    ''' and up 高危; Padua 高危 from 4; Wells DVT 高危 from 2, Wells PE above 4.
    ''' </summary>
    Private Sub CapriniTB1_TextChanged(sender As Object, e As EventArgs) Handles CapriniTB1.TextChanged, PaduaTB1.TextChanged, WellsTB1.TextChanged, WellsTB3.TextChanged
        Dim jg = Function(t As UITextBox, high As Double) If(t.Text = "", "", If(Val(t.Text) >= high, "高危", "低危"))
        CapriniTB2.Text = If(Val(CapriniTB1.Text) >= 3 And Val(CapriniTB1.Text) < 5, "中危", jg(CapriniTB1, 5))
        PaduaTB2.Text = jg(PaduaTB1, 4)
        WellsTB2.Text = jg(WellsTB1, 2)
        WellsTB4.Text = jg(WellsTB3, 4.5)
    End Sub

    Private Sub ZdDGV1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles ZdDGV1.CellClick
        If e.RowIndex >= 0 Then xsLabel.Text = ZdDGV1.Rows(e.RowIndex).Cells(0).Value.ToString
    End Sub

    ''' <summary>
    ''' 添加 appends the chosen diagnosis to 入科诊断 or 出科诊断, as the radio buttons say.
    ''' </summary>
    Private Sub TP5tjButton_Click(sender As Object, e As EventArgs) Handles TP5tjButton.Click
        If xsLabel.Text = "点击左侧选择" Then Return
        Dim zd As UIRichTextBox = If(RkzdRB.Checked, RkzdTB, CkzdTB)
        zd.Text &= If(zd.Text = "", "", "，") & xsLabel.Text
    End Sub

End Class
End Namespace
