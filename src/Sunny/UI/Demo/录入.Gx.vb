Namespace Sunny.UI.Demo
Partial Class 录入
    Inherits UI.UIPage

    ''' <summary>
    ''' Saves the open record, which HC3TB keys by its 唯一值. It first turns the form's ticks and
    ''' blanks into stored values. If the key fields are filled, it updates the 基本信息 row and then
    ''' rebuilds the record's Bundle, 感染, 药物 and VTE数据 rows. Finally it clears the form, refreshes
    ''' 查询 and closes the page.
    ''' </summary>
    Private Sub Gx()

        Dim ssql As String

        Dim kjywtext As String
        Dim onlybysj As String
        ' A ticked box stores "是". An unticked one stores 0, which the String variable holds as
        ' "0", so each of these columns holds either "是" or "0".
        kjywtext = IIf(KjywCB.Checked = True, "是", 0)
        onlybysj = IIf(BysjCB.Checked = True, "是", 0)

        Dim bysj1, bysj2, bysj3, bysj4, bysj5 As String

        Dim kjywmd As String

        ' 抗菌药目的 is "治疗" or "预防" by the chosen radio button, and "0" when neither is chosen, like
        ' the unticked flags.
        If kjywRB1.Checked = True Then
            kjywmd = "治疗"
        ElseIf kjywRB2.Checked = True Then
            kjywmd = "预防"
        Else
            kjywmd = "0"
        End If

        ' Each of the five ways of pathogen testing (培养, 显微镜检查, 免疫学检测, 分子快速诊断, 相关标志物) is kept as
        ' its own "是"/"0" column beside the overall 病原送检 flag.
        bysj1 = IIf(bysj1CB.Checked = True, "是", 0)
        bysj2 = IIf(bysj2CB.Checked = True, "是", 0)
        bysj3 = IIf(bysj3CB.Checked = True, "是", 0)
        bysj4 = IIf(bysj4CB.Checked = True, "是", 0)
        bysj5 = IIf(bysj5CB.Checked = True, "是", 0)

        Dim iSgrzd, iSgr, inySgr, ivap, icrbsi, icauti As String
        iSgrzd = IIf(GrCB.Checked = True, "是", 0)
        iSgr = IIf(YgCB.Checked = True, "是", 0)
        inySgr = IIf(NyCB.Checked = True, "是", 0)
        ivap = IIf(VAPCB.Checked = True, "是", 0)
        icrbsi = IIf(CRBSICB.Checked = True, "是", 0)
        icauti = IIf(CAUTICB.Checked = True, "是", 0)

        Dim grxxkText As String
        grxxkText = IIf(grxxkCB.Checked = True, "是", 0)

        Dim bundle1_c1, bundle1_c2, bundle1_c3, bundle1_c4, bundle1_c5, bundle1_c6 As String
        Dim bundle3_c1, bundle3_c2, bundle3_c3 As String
        Dim bundle6_c1, bundle6_c2, bundle6_c3, bundle6_c4 As String

        ' The 1h, 3h and 6h bundle flags feed both the Bundle row and, for the three head boxes
        ' only, the 1hBundle/3hBundle/6hBundle columns of 基本信息.
        bundle1_c1 = If(Bundle1CB.Checked, "是", 0)
        bundle1_c2 = If(CB11.Checked, "是", 0)
        bundle1_c3 = If(CB12.Checked, "是", 0)
        bundle1_c4 = If(CB13.Checked, "是", 0)
        bundle1_c5 = If(CB14.Checked, "是", 0)
        bundle1_c6 = If(CB15.Checked, "是", 0)
        bundle3_c1 = If(Bundle3CB.Checked, "是", 0)
        bundle3_c2 = If(CB31.Checked, "是", 0)
        bundle3_c3 = If(CB32.Checked, "是", 0)
        bundle6_c1 = If(Bundle6CB.Checked, "是", 0)
        bundle6_c2 = If(CB61.Checked, "是", 0)
        bundle6_c3 = If(CB62.Checked, "是", 0)
        bundle6_c4 = If(CB63.Checked, "是", 0)

        Dim ssRgqdll, ssBgll, ssFjhbgll, ssZcg48, ssFjhzr, ssCxg48 As String

        Dim strEN48 As String
        Dim strECMO As String

        ssRgqdll = IIf(RgqdCB.Checked = True, "是", 0)
        ssBgll = IIf(BgCB.Checked = True, "是", 0)
        ssFjhbgll = IIf(FjhbgCB.Checked = True, "是", 0)
        ssZcg48 = IIf(Zcg48CB.Checked = True, "是", 0)
        ssFjhzr = IIf(FjhzrCB.Checked = True, "是", 0)
        ssCxg48 = IIf(Cf48CB.Checked = True, "是", 0)
        strEN48 = IIf(en48CB.Checked = True, "是", 0)
        strECMO = IIf(jxnssCB.Checked = True, "是", 0)

        Dim tsVTE As String
        tsVTE = IIf(VTECB.Checked = True, "是", 0)

        Dim tsDVT As String
        tsDVT = IIf(DVTCB.Checked = True, "是", 0)

        Dim tsPE As String
        tsPE = IIf(PECB.Checked = True, "是", 0)

        Dim ssyws As String
        Dim ssDDDs As String
        Dim ssAUD As String
        ' A blank count is stored as 0 rather than an empty string. For example, YwsTB "" gives
        ' "0" and YwsTB "3" gives "3".
        ssyws = IIf(YwsTB.Text = "", 0, YwsTB.Text)
        ssDDDs = IIf(DDDsTB.Text = "", 0, DDDsTB.Text)
        ssAUD = IIf(AUDTB.Text = "", 0, AUDTB.Text)
        Dim ssYgtext, ssNytext As String
        ssYgtext = IIf(yg1.Checked = True, "是", "")
        ssNytext = IIf(ny1.Checked = True, "是", "")


        Dim strTqsj, strTqts, strNgts, strDgts As String
        ' The ventilation and catheter figures get the same blank-to-0 rule as the drug counts
        ' above.
        strTqsj = IIf(TqsjTB.Text = "", 0, TqsjTB.Text)
        strTqts = IIf(TqtsTB.Text = "", 0, TqtsTB.Text)
        strNgts = IIf(NgtsTB.Text = "", 0, NgtsTB.Text)
        strDgts = IIf(DgtsTB.Text = "", 0, DgtsTB.Text)


        Dim strBun0 As String
        Dim strBun1 As String
        Dim strBun2 As String
        ' The ARDS flag and its two measures (小潮气量, 俯卧位通气) become "是"/"0" like the others.
        strBun0 = IIf(ARDScb0.Checked = True, "是", 0)
        strBun1 = IIf(ARDScb1.Checked = True, "是", 0)
        strBun2 = IIf(ARDScb2.Checked = True, "是", 0)
        Dim strDVT1 As String
        Dim strDVT2 As String
        Dim strPE1 As String
        Dim strPE2 As String
        strDVT1 = IIf(DVTCB1.Checked = True, "是", "")
        strDVT2 = IIf(DVTCB2.Checked = True, "是", "")
        strPE1 = IIf(PECB1.Checked = True, "是", "")
        strPE2 = IIf(PECB2.Checked = True, "是", "")

        ssql = "SELECT * FROM 基本信息"

        Dim dt As DataTable
        dt = DBOperate(ssql)

        ' 年龄, APACHE II, R and 入科科室 are required. If any is blank, only the warning shows and no
        ' table is touched.
        If NlTB.Text = "" Or ApacheTB.Text = "" Or RTB.Text = "" Or RkksCBB.Text = "" Then
            ShowWarningDialog("关键数据未输入， 如： 年龄、APACHE II评分、R值、入科科室", True)
        Else

            ' Every text goes through SqlText so an apostrophe stays inside its quoted literal.
            ' The flags are built only from "是", "0" or the fixed purpose words, so they are
            ' written as they are. Dates are written as yyyy-MM-dd.
            ssql = "UPDATE 基本信息 SET 姓名='" & SqlText(XmTB.Text) & "',住院号='" & SqlText(ZyhTB.Text) & "',性别 ='" & SqlText(XbCB.Text) & "',年龄 ='" & SqlText(NlTB.Text) & "',床号 ='" & SqlText(ChTB.Text) & "',医疗组 ='" & SqlText(YlzCBB.Text) & "',
入科日期 ='" & RkrqDTP.Value.ToString("yyyy-MM-dd") & "',出科日期 ='" & CkrqDTP.Value.ToString("yyyy-MM-dd") & "',住院天数 ='" & SqlText(ZytsTB.Text) & "',入科科室 ='" & SqlText(RkksCBB.Text) & "',出科科室 ='" & SqlText(CkqxCBB.Text) & "',
APACHEII评分 ='" & SqlText(ApacheTB.Text) & "',R ='" & SqlText(RTB.Text) & "',SOFA ='" & SqlText(SofaTB.Text) & "',VTE ='" & tsVTE & "',人工气道 ='" & ssRgqdll & "',拔管 ='" & ssBgll & "',非计划拔管 ='" & ssFjhbgll & "',48h再插管='" & ssZcg48 & "',非计划转入ICU ='" & ssFjhzr & "',48h重返ICU='" & ssCxg48 & "',
抗菌药物 ='" & kjywtext & "',药物数 ='" & SqlText(ssyws) & "',DDDs ='" & SqlText(ssDDDs) & "',AUD ='" & SqlText(ssAUD) & "',抗菌药目的 ='" & kjywmd & "',
病原送检 ='" & onlybysj & "',培养 ='" & bysj1 & "',显微镜检查 ='" & bysj2 & "',免疫学检测 ='" & bysj3 & "',分子快速诊断 ='" & bysj4 & "',相关标志物 ='" & bysj5 & "',其他 ='" & SqlText(bysj6TB.Text) & "',
是否感染 ='" & iSgrzd & "',院感 ='" & iSgr & "',耐药 ='" & inySgr & "',VAP ='" & ivap & "',CRBSI ='" & icrbsi & "',CAUTI ='" & icauti & "',感染性休克 ='" & grxxkText & "',
1hBundle='" & bundle1_c1 & "',3hBundle='" & bundle3_c1 & "',6hBundle='" & bundle6_c1 & "',
入科诊断='" & SqlText(RkzdTB.Text) & "',出科诊断 ='" & SqlText(CkzdTB.Text) & "',
有创机械通气时间='" & SqlText(strTqsj) & "',有创机械通气天数='" & SqlText(strTqts) & "',留置尿管天数='" & SqlText(strNgts) & "',留置血管内导管天数='" & SqlText(strDgts) & "',住院次数='" & SqlText(ZycsTB.Text) & "',用户名='" & SqlText(yhm) & "',
DVT='" & tsDVT & "',PE='" & tsPE & "',特殊记录='" & SqlText(TsjlRTB.Text) & "',ARDS='" & strBun0 & "',ARDS小潮气量='" & strBun1 & "',ARDS俯卧位通气='" & strBun2 & "',自定义='" & SqlText(qtCTV.Text) & "',
NUTRIC ='" & SqlText(NUTRICTB.Text) & "',NRS ='" & SqlText(NRSTB.Text) & "',CPOT ='" & SqlText(CPOTTB.Text) & "',BPS ='" & SqlText(BPSTB.Text) & "',RASS ='" & SqlText(RASSTB.Text) & "',SAS ='" & SqlText(SASTB.Text) & "',
48h内EN='" & strEN48 & "',急性脑损伤='" & strECMO & "',GCS='" & SqlText(GCSTB.Text) & "',FOUR='" & SqlText(FOURTB.Text) & "' WHERE 唯一值='" & SqlText(HC3TB.Text) & "'"

            Dim dtUpdate As DataTable
            dtUpdate = DBOperate(ssql)

            ' The child tables are replaced, not merged: first every row of this 唯一值 is deleted,
            ' then the form's rows are inserted. Because of this, a grid row removed on the form
            ' disappears from the table, and saving twice does not duplicate rows.
            ssql = "delete FROM Bundle WHERE 唯一值='" & SqlText(HC3TB.Text) & "'"
            Dim bdt As DataTable
            bdt = DBOperate(ssql)
            ' There is exactly one Bundle row per record. The columns pair in order with the head
            ' box and items of each bundle: 1hBundle with Bundle1CB and 测定乳酸…血管活性药物 with
            ' CB11–CB15, then the 3h and 6h groups.
            ssql = "INSERT INTO Bundle(感染性休克,1hBundle,测定乳酸,留取血培养,广谱抗菌药物,开始液体复苏,血管活性药物,3hBundle,容量评估,病程记录,6hBundle,复测乳酸,CVP监测,ScVO2或SVO2监测,
唯一值) VALUES('" & grxxkText & "','" & bundle1_c1 & "','" & bundle1_c2 & "','" & bundle1_c3 & "','" & bundle1_c4 & "','" & bundle1_c5 & "','" & bundle1_c6 & "','" & bundle3_c1 & "','" & bundle3_c2 & "','" & bundle3_c3 & "','" & bundle6_c1 & "','" & bundle6_c2 & "','" & bundle6_c3 & "','" & bundle6_c4 & "','" & SqlText(HC3TB.Text) & "')"

            Dim bdtbun As DataTable
            bdtbun = DBOperate(ssql)

            ssql = "delete FROM 感染 WHERE 唯一值='" & SqlText(HC3TB.Text) & "'"
            Dim sDs As DataTable
            sDs = DBOperate(ssql)

            ' One INSERT is run per grid row. Cells 0–6 go to 诊断名称, 院感, 耐药 and 微生物1–4, and the
            ' record's 感染性休克 flag is repeated on each row.
            For i = 0 To GrwswDGV.Rows.GetRowCount(DataGridViewElementStates.Visible) - 1
                Dim GrwswArr As String
                GrwswArr = "INSERT INTO 感染(诊断名称,院感,耐药,微生物1,微生物2,微生物3,微生物4,唯一值,感染性休克) VALUES('" & SqlText(GrwswDGV.Rows(i).Cells(0).Value) & "','" & SqlText(GrwswDGV.Rows(i).Cells(1).Value) & "','" & SqlText(GrwswDGV.Rows(i).Cells(2).Value) & "','" & SqlText(GrwswDGV.Rows(i).Cells(3).Value) & "','" & SqlText(GrwswDGV.Rows(i).Cells(4).Value) & "','" & SqlText(GrwswDGV.Rows(i).Cells(5).Value) & "','" & SqlText(GrwswDGV.Rows(i).Cells(6).Value) & "','" & SqlText(HC3TB.Text) & "','" & grxxkText & "')"

                Dim ICUGrwswDT As DataTable
                ICUGrwswDT = DBOperate(GrwswArr)

            Next

            ssql = "delete FROM 药物 WHERE 唯一值='" & SqlText(HC3TB.Text) & "'"
            Dim yDs As DataTable
            yDs = DBOperate(ssql)


            ' Cells 0–4 of each drug row go to 药物名称, 单剂量, DDD值, 总支数 and DDDs, tagged with the
            ' record's 唯一值.
            For i = 0 To YwDGV2.Rows.GetRowCount(DataGridViewElementStates.Visible) - 1

                Dim ywDTsvv As String
                ywDTsvv = "INSERT INTO 药物(药物名称,单剂量,DDD值,总支数,DDDs,唯一值) VALUES('" & SqlText(YwDGV2.Rows(i).Cells(0).Value) & "','" & SqlText(YwDGV2.Rows(i).Cells(1).Value) & "','" & SqlText(YwDGV2.Rows(i).Cells(2).Value) & "','" & SqlText(YwDGV2.Rows(i).Cells(3).Value) & "','" & SqlText(YwDGV2.Rows(i).Cells(4).Value) & "','" & SqlText(HC3TB.Text) & "')"
                Dim ywDT As DataTable
                ywDT = DBOperate(ywDTsvv)

            Next

            ssql = "delete FROM VTE数据 WHERE 唯一值='" & SqlText(HC3TB.Text) & "'"
            Dim unoe_vten As DataTable
            unoe_vten = DBOperate(ssql)

            ' The 21 cells 0–20 of each VTE row go, in order, to the 21 columns from 评估时机 to 事件;
            ' 唯一值 is appended last.
            For intn = 0 To VTEDGV.Rows.GetRowCount(DataGridViewElementStates.Visible) - 1

                Dim sql_srvn As String
                sql_srvn = "INSERT INTO VTE数据(评估时机,
                         Caprini评分,Caprini结果,Padua评分,Padua结果,出血风险,
                         基础预防,物理预防,药物预防,
                         Wells评分DVT,Wells结果DVT,Wells评分PE,Wells结果PE,
                         辅助检查,VTE,DVT新发,DVT带入,PE新发,PE带入,
                         治疗措施,事件,唯一值) VALUES('" & SqlText(VTEDGV.Rows(intn).Cells(0).Value) & "',
                         '" & SqlText(VTEDGV.Rows(intn).Cells(1).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(2).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(3).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(4).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(5).Value) & "',
                         '" & SqlText(VTEDGV.Rows(intn).Cells(6).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(7).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(8).Value) & "',
                         '" & SqlText(VTEDGV.Rows(intn).Cells(9).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(10).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(11).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(12).Value) & "',
                         '" & SqlText(VTEDGV.Rows(intn).Cells(13).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(14).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(15).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(16).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(17).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(18).Value) & "',
                         '" & SqlText(VTEDGV.Rows(intn).Cells(19).Value) & "','" & SqlText(VTEDGV.Rows(intn).Cells(20).Value) & "','" & SqlText(HC3TB.Text) & "')"

                Dim sendBTths As DataTable

                sendBTths = DBOperate(sql_srvn)
            Next

            ' Fk runs before 查询 is refreshed. 查询's list is requeried by clicking its own query
            ' button, so the saved changes show there when this page closes.
            ShowSuccessTip("更新成功", 1000, True)
            Fk()
            查询.CxButton.PerformClick()
            [Close]()
        End If

    End Sub


    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a '…' SQL literal; for example a'b
    ''' becomes a''b. Convert.ToString gives an empty string for Nothing and DBNull, so empty grid
    ''' cells are written as ''.
    ''' </summary>
    Private Function SqlText(v As Object) As String
        Return Convert.ToString(v).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Resets every input of the page to a blank entry: text boxes, combos, dates, check boxes,
    ''' tree views and the three grids. Gx calls it after a save, and it is Public so it can also be
    ''' called from outside this class.
    ''' </summary>
    Public Sub Fk()

        ' HC3TB is cleared with the rest, so after Fk the form no longer holds the 唯一值 of any
        ' stored record.
        Dim uiTBsp() As UITextBox = {XmTB, ZyhTB, NlTB, ChTB, HC1TB, HC2TB, HC3TB, TqtsTB, ApacheTB, RTB, SofaTB, NRSTB, CPOTTB, BPSTB, RASSTB, SASTB, NUTRICTB, TqsjTB, NgtsTB, DgtsTB, YwsTB, DDDsTB, AUDTB, YwCXTB, yw1, yw1a, yw1b, yw1c, yw1d, bysj6TB, GrsTB, grzd1, wsw1a, wsw1b, wsw1c, wsw1d, CapriniTB1, CapriniTB2, PaduaTB1, PaduaTB2, CxfxTB1, WellsTB1, WellsTB2, WellsTB3, WellsTB4, GCSTB, FOURTB}
        Dim uCBsp() As UICheckBox
        Dim uiCTVsp() As UIComboTreeView

        For Each s As Sunny.UI.UITextBox In uiTBsp
            s.Text = ""
        Next

        XbCB.SelectedIndex = 0
        ' 出科 first, so that 入科 never passes an earlier 出科 on the way.
        CkrqDTP.Value = Today
        RkrqDTP.Value = Today
        RkksCBB.Text = ""
        CkqxCBB.Text = ""
        ' 住院天数 and 住院次数 restart at 1 rather than blank.
        ZytsTB.Text = 1
        ZycsTB.Text = 1
        ' YlzCBB goes back to its first entry only while Button1 reads "保存". Otherwise the current
        ' 医疗组 is kept.
        If Button1.Text = "保存" Then
            YlzCBB.SelectedIndex = 0
        Else

        End If
        KjywCB.Checked = False
        ' Row 0 is removed repeatedly until none are left. This avoids skipping rows, which
        ' removing by a rising index would do.
        While YwDGV2.Rows.Count <> 0
            YwDGV2.Rows.RemoveAt(0)
        End While
        kjywRB1.Checked = False
        kjywRB2.Checked = False

        While GrwswDGV.Rows.Count <> 0
            GrwswDGV.Rows.RemoveAt(0)
        End While

        ' All the flag boxes read by Gx are cleared here, including the bundle items and the VTE,
        ' DVT and PE ticks.
        uCBsp = {FjhzrCB, Cf48CB, en48CB, jxnssCB, RgqdCB, BgCB, FjhbgCB, Zcg48CB, BysjCB, bysj1CB, bysj2CB, bysj3CB, bysj4CB, bysj5CB, GrCB, YgCB, NyCB, VAPCB, CRBSICB, CAUTICB, yg1, ny1, grxxkCB, Bundle1CB, Bundle3CB, Bundle6CB, CB11, CB12, CB13, CB14, CB15, CB31, CB32, CB61, CB62, CB63, VTECB, DVTCB, PECB, DVTCB1, DVTCB2, PECB1, PECB2, ARDScb0, ARDScb1, ARDScb2}
        For Each uc As UICheckBox In uCBsp
            uc.Checked = False
        Next

        ZdcxTB.Text = ""
        RkzdTB.Text = ""
        CkzdTB.Text = ""
        TsjlRTB.Text = ""

        ' Each combo tree view's shown text is cleared here. Their node ticks are cleared
        ' separately by UncheckNodes below.
        uiCTVsp = {VTEjcyfCTV, VTEwlyfCTV, VTEywyfCTV, VTEfzjcCTV, VTEzlcsCTV, VTExgsjCTV, qtCTV}
        For Each uc As UIComboTreeView In uiCTVsp
            uc.Text = ""
        Next

        ' VTEpgsjCBB follows the same "保存" rule as YlzCBB above.
        If Button1.Text = "保存" Then
            VTEpgsjCBB.SelectedIndex = 0
        Else
        End If

        UncheckNodes(VTEjcyfCTV)
        UncheckNodes(VTEwlyfCTV)
        UncheckNodes(VTEywyfCTV)
        UncheckNodes(VTEfzjcCTV)
        UncheckNodes(VTEzlcsCTV)
        UncheckNodes(VTExgsjCTV)
        While VTEDGV.Rows.Count <> 0
            VTEDGV.Rows.RemoveAt(0)
        End While
        UncheckNodes(qtCTV)

    End Sub

    ''' <summary>
    ''' Clears the tick of each node in tree.Nodes. It does not descend into child nodes.
    ''' </summary>
    Private Sub UncheckNodes(tree As UIComboTreeView)
        For Each node As TreeNode In tree.Nodes
            node.Checked = False
        Next
    End Sub

End Class
End Namespace
