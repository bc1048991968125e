Imports System.Data.OleDb
Namespace ICU质控软件
Partial Public Class 数据录入
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the edited record. Each checkbox becomes its caption (or 是) when ticked and "0" when
    ''' not, and blank numeric boxes become "0". The required fields are then checked, and two
    ''' UPDATE statements run on the 基本信息 row whose 住院号 equals TextBox10. Finally 查询 is refreshed
    ''' and the form closes. Button1_Click reaches this method whenever its caption is anything but
    ''' 保存.
    ''' </summary>
    Private Sub gx()
        ' Every flag is kept as text. Assigning the integer 0 to a String gives "0", so an
        ' unticked box is written to the table as '0'.
        Dim jylpht, aa, zbhc, Btest, Dtest, Etest, Htest, Itest, Ktest, Mtest, Ntest, cgz, pql, pqz, bsyw, jtfs, syyw, cvpjc As String
        ' A ticked box stores its own caption in 抗菌药物, so changing the caption changes what is
        ' saved.
        If CheckBox1.Checked = True Then
            aa = CheckBox1.Text
        Else
            aa = 0
        End If

        If CheckBox8.Checked = True Then '病原送检
            cgz = CheckBox8.Text
        Else
            cgz = 0
        End If

        If CheckBox2.Checked = True Then
            Btest = CheckBox2.Text
        Else
            Btest = 0
        End If

        If CheckBox3.Checked = True Then
            Dtest = CheckBox3.Text
        Else
            Dtest = 0
        End If

        If CheckBox4.Checked = True Then
            Etest = CheckBox4.Text
        Else
            Etest = 0
        End If

        If CheckBox5.Checked = True Then
            Htest = CheckBox5.Text
        Else
            Htest = 0
        End If

        If CheckBox6.Checked = True Then
            Itest = CheckBox6.Text
        Else
            Itest = 0
        End If

        If CheckBox7.Checked = True Then
            Ktest = CheckBox7.Text
        Else
            Ktest = 0
        End If

        ' From here on, a ticked box gives the literal 是 rather than its caption. These flags feed
        ' 感染性休克, 3hBundle, 6hBundle and the bundle item columns in Str3.
        If CheckBox10.Checked = True Then
            Mtest = "是"
        Else
            Mtest = 0
        End If

        If CheckBox11.Checked = True Then
            Ntest = "是"
        Else
            Ntest = 0
        End If

        If CheckBox12.Checked = True Then
            jylpht = "是"
        Else
            jylpht = 0
        End If

        If bundle1.Checked = True Then
            zbhc = "是"
        Else
            zbhc = 0
        End If

        If bundle2.Checked = True Then
            pql = "是"
        Else
            pql = 0
        End If

        If bundle3.Checked = True Then
            pqz = "是"
        Else
            pqz = 0
        End If

        If bundle4.Checked = True Then
            jtfs = "是"
        Else
            jtfs = 0
        End If

        If bundle5.Checked = True Then
            bsyw = "是"
        Else
            bsyw = 0
        End If

        If bundle6.Checked = True Then
            syyw = "是"
        Else
            syyw = 0
        End If

        If bundle7.Checked = True Then
            cvpjc = "是"
        Else
            cvpjc = 0
        End If

        ' These six fill the airway and readmission columns of Str2 (人工气道, 拔管, 非计划拔管, 48h再插管,
        ' 非计划转入ICU, 48h重返ICU), each as a caption or "0".
        Dim yt1, bg, fjhbg, zcg, fjhzr, cycansf As String
        If CheckBox20.Checked = True Then
            yt1 = CheckBox20.Text
        Else
            yt1 = 0
        End If

        If CheckBox21.Checked = True Then
            bg = CheckBox21.Text
        Else
            bg = 0
        End If

        If CheckBox22.Checked = True Then
            fjhbg = CheckBox22.Text
        Else
            fjhbg = 0
        End If

        If CheckBox23.Checked = True Then
            zcg = CheckBox23.Text
        Else
            zcg = 0
        End If

        If CheckBox30.Checked = True Then
            fjhzr = CheckBox30.Text
        Else
            fjhzr = 0
        End If

        If CheckBox31.Checked = True Then '48h重返icu
            cycansf = CheckBox31.Text
        Else
            cycansf = 0
        End If
        '留置导管与静脉通路，氧疗未输入内容时，默认为0
        Dim TextBox6_, TextBox7_, TextBox9_ As String
        ' Blank 药物数, DDDs and AUD boxes become "0". Non-blank text passes through as typed, with
        ' no number check here.
        If TextBox6.Text = "" Then
            TextBox6_ = 0
        Else
            TextBox6_ = TextBox6.Text
        End If
        If TextBox7.Text = "" Then
            TextBox7_ = 0
        Else
            TextBox7_ = TextBox7.Text
        End If

        If TextBox9.Text = "" Then
            TextBox9_ = 0
        Else
            TextBox9_ = TextBox9.Text
        End If

        '感染诊断值应用，1-3或多选时，的内容显示处理
        Dim TextBox11_, TextBox14_, TextBox12_, TextBox13_ As String
        Dim grzd1ny, grzd2ny, grzd3ny, grzd4ny, grzd5ny, grzd6ny As String
        ' Unlike the flags above, an unticked diagnosis marker stays an empty string. A ticked yg1
        ' to yg6 copies yg's caption into the matching 感染诊断N耐药 column, one marker per diagnosis
        ' row.
        If yg1.Checked = True Then '耐药1
            grzd1ny = yg.Text
        Else
            grzd1ny = ""
        End If

        If yg2.Checked = True Then '耐药2
            grzd2ny = yg.Text
        Else
            grzd2ny = ""
        End If

        If yg3.Checked = True Then '耐药3
            grzd3ny = yg.Text
        Else
            grzd3ny = ""
        End If

        If yg4.Checked = True Then '耐药4
            grzd4ny = yg.Text
        Else
            grzd4ny = ""
        End If

        If yg5.Checked = True Then '耐药5
            grzd5ny = yg.Text
        Else
            grzd5ny = ""
        End If

        If yg6.Checked = True Then '耐药6
            grzd6ny = yg.Text
        Else
            grzd6ny = ""
        End If
        Dim grzd1yg, grzd2yg, grzd3yg, grzd4yg, grzd5yg, grzd6yg As String
        ' In the same way, ny1 to ny6 copy ny's caption into 感染诊断N院感 for diagnoses 1 to 6.
        If ny1.Checked = True Then '院感1
            grzd1yg = ny.Text
        Else
            grzd1yg = ""
        End If

        If ny2.Checked = True Then '院感2
            grzd2yg = ny.Text
        Else
            grzd2yg = ""
        End If

        If ny3.Checked = True Then '院感3
            grzd3yg = ny.Text
        Else
            grzd3yg = ""
        End If

        If ny4.Checked = True Then '院感4
            grzd4yg = ny.Text
        Else
            grzd4yg = ""
        End If

        If ny5.Checked = True Then '院感5
            grzd5yg = ny.Text
        Else
            grzd5yg = ""
        End If

        If ny6.Checked = True Then '院感6
            grzd6yg = ny.Text
        Else
            grzd6yg = ""
        End If

        ' 有创机械通气时间，有创机械通气天数，留置尿管天数，留置血管内导管天数，处理未输入条件时，默认为0
        If TextBox11.Text = "" Then
            TextBox11_ = 0
        Else
            TextBox11_ = TextBox11.Text
        End If

        If TextBox14.Text = "" Then
            TextBox14_ = 0
        Else
            TextBox14_ = TextBox14.Text
        End If

        If TextBox12.Text = "" Then
            TextBox12_ = 0
        Else
            TextBox12_ = TextBox12.Text
        End If

        If TextBox13.Text = "" Then
            TextBox13_ = 0
        Else
            TextBox13_ = TextBox13.Text
        End If

        Dim Str1 As String = "SELECT * FROM 基本信息"
        Dim dt1 As DataTable = DBOperate(Str1) '数据表链接
        ' Age, APACHE II, R and 入科科室 must all be non-empty. This check comes before the diagnosis
        ' check, and failing it only shows a message without writing anything.
        If TextBox3.Text = "" Or TextBox4.Text = "" Or TextBox5.Text = "" Or ComboBox3.Text = "" Then '年龄、APACHE II评分（入科）、R值(入科）、入科病房不能输入空值，否则不让保存
            MsgBox("关键数据未输入，如：年龄、APACHE II评分、R值、入科科室", MsgBoxStyle.Exclamation, "消息框") '关键数据未输入则不能保存，否则无效数据无法统计。
        Else
            ' The update goes on only when Button2's caption is exactly 已录诊断. Any other caption
            ' stops here without writing.
            If Button2.Text <> "已录诊断" Then
                MsgBox("请先录入诊断，再做保存数据", MsgBoxStyle.Exclamation, "消息框")
                Exit Sub
            End If
            ' Text fields pass through SqlText, and the two dates are written as yyyy-MM-dd text.
            ' SET takes 住院号 from TextBox2 while WHERE finds the row by TextBox10, so the number
            ' itself can be changed through this statement.
            Dim Str2 As String = "UPDATE 基本信息 SET 姓名='" & SqlText(TextBox1.Text) & "',住院号='" & SqlText(TextBox2.Text) & "',性别 ='" & SqlText(ComboBox1.Text) & "',年龄 ='" & SqlText(TextBox3.Text) & "',床号 ='" & SqlText(ChTB.Text) & "',医疗组 ='" & SqlText(ComboBox2.Text) & "',
入科日期 ='" & DateTimePicker1.Value.ToString("yyyy-MM-dd") & "',出科日期 ='" & DateTimePicker2.Value.ToString("yyyy-MM-dd") & "',住院天数 ='" & SqlText(TextBox80.Text) & "',入科科室 ='" & SqlText(ComboBox3.Text) & "',出科科室 ='" & SqlText(ComboBox4.Text) & "',
APACHEII评分 ='" & SqlText(TextBox4.Text) & "',R ='" & SqlText(TextBox5.Text) & "',SOFA ='" & SqlText(TextBox8.Text) & "',DVT ='" & SqlText(ComboBox5.Text) & "',人工气道 ='" & yt1 & "',拔管 ='" & bg & "',非计划拔管 ='" & fjhbg & "',48h再插管='" & zcg & "',非计划转入ICU ='" & fjhzr & "',48h重返ICU='" & cycansf & "',
抗菌药物 ='" & aa & "',药物数 ='" & SqlText(TextBox6_) & "',DDDs ='" & SqlText(TextBox7_) & "',AUD ='" & SqlText(TextBox9_) & "',
药物1名称='" & SqlText(yw1.Text) & "',药物1DDD值='" & SqlText(yw1a.Text) & "',药物1总数量='" & SqlText(yw1b.Text) & "',药物1DDDs='" & SqlText(yw1c.Text) & "',药物2名称='" & SqlText(yw2.Text) & "',药物2DDD值='" & SqlText(yw2a.Text) & "',药物2总数量='" & SqlText(yw2b.Text) & "',药物2DDDs='" & SqlText(yw2c.Text) & "',
药物3名称='" & SqlText(yw3.Text) & "',药物3DDD值='" & SqlText(yw3a.Text) & "',药物3总数量='" & SqlText(yw3b.Text) & "',药物3DDDs='" & SqlText(yw3c.Text) & "',药物4名称='" & SqlText(yw4.Text) & "',药物4DDD值='" & SqlText(yw4a.Text) & "',药物4总数量='" & SqlText(yw4b.Text) & "',药物4DDDs='" & SqlText(yw4c.Text) & "',
药物5名称='" & SqlText(yw5.Text) & "',药物5DDD值='" & SqlText(yw5a.Text) & "',药物5总数量='" & SqlText(yw5b.Text) & "',药物5DDDs='" & SqlText(yw5c.Text) & "',药物6名称='" & SqlText(yw6.Text) & "',药物6DDD值='" & SqlText(yw6a.Text) & "',药物6总数量='" & SqlText(yw6b.Text) & "',药物6DDDs='" & SqlText(yw6c.Text) & "',
药物7名称='" & SqlText(yw7.Text) & "',药物7DDD值='" & SqlText(yw7a.Text) & "',药物7总数量='" & SqlText(yw7b.Text) & "',药物7DDDs='" & SqlText(yw7c.Text) & "',药物8名称='" & SqlText(yw8.Text) & "',药物8DDD值='" & SqlText(yw8a.Text) & "',药物8总数量='" & SqlText(yw8b.Text) & "',药物8DDDs='" & SqlText(yw8c.Text) & "',
药物9名称='" & SqlText(yw9.Text) & "',药物9DDD值='" & SqlText(yw9a.Text) & "',药物9总数量='" & SqlText(yw9b.Text) & "',药物9DDDs='" & SqlText(yw9c.Text) & "',药物10名称='" & SqlText(yw10.Text) & "',药物10DDD值='" & SqlText(yw10a.Text) & "',药物10总数量='" & SqlText(yw10b.Text) & "',药物10DDDs='" & SqlText(yw10c.Text) & "',
药物11名称='" & SqlText(yw11.Text) & "',药物11DDD值='" & SqlText(yw11a.Text) & "',药物11总数量='" & SqlText(yw11b.Text) & "',药物11DDDs='" & SqlText(yw11c.Text) & "',药物12名称='" & SqlText(yw12.Text) & "',药物12DDD值='" & SqlText(yw12a.Text) & "',药物12总数量='" & SqlText(yw12b.Text) & "',药物12DDDs='" & SqlText(yw12c.Text) & "',
病原送检 ='" & cgz & "',是否感染 ='" & Btest & "',院感 ='" & Dtest & "',耐药 ='" & Etest & "',VAP ='" & Htest & "',CRBSI ='" & Itest & "',CAUTI ='" & Ktest & "',感染性休克 ='" & Mtest & "' WHERE 住院号='" & SqlText(TextBox10.Text) & "'"

            ' A second UPDATE uses the same WHERE clause. It covers the six infection diagnoses
            ' with five microbes each, the 3h and 6h bundle items, diagnoses 1 to 12, and the
            ' ventilation and catheter counts.
            Dim Str3 As String = "UPDATE 基本信息 SET 感染诊断1名称='" & SqlText(grzd1.Text) & "',感染诊断1耐药='" & grzd1ny & "',感染诊断1院感='" & grzd1yg & "',感染诊断1微生物1='" & SqlText(wsw1a.Text) & "',感染诊断1微生物2='" & SqlText(wsw1b.Text) & "',感染诊断1微生物3='" & SqlText(wsw1c.Text) & "',感染诊断1微生物4='" & SqlText(wsw1d.Text) & "',感染诊断1微生物5='" & SqlText(wsw1e.Text) & "',
感染诊断2名称='" & SqlText(grzd2.Text) & "',感染诊断2耐药='" & grzd2ny & "',感染诊断2院感='" & grzd2yg & "',感染诊断2微生物1='" & SqlText(wsw2a.Text) & "',感染诊断2微生物2='" & SqlText(wsw2b.Text) & "',感染诊断2微生物3='" & SqlText(wsw2c.Text) & "',感染诊断2微生物4='" & SqlText(wsw2d.Text) & "',感染诊断2微生物5='" & SqlText(wsw2e.Text) & "',
感染诊断3名称='" & SqlText(grzd3.Text) & "',感染诊断3耐药='" & grzd3ny & "',感染诊断3院感='" & grzd3yg & "',感染诊断3微生物1='" & SqlText(wsw3a.Text) & "',感染诊断3微生物2='" & SqlText(wsw3b.Text) & "',感染诊断3微生物3='" & SqlText(wsw3c.Text) & "',感染诊断3微生物4='" & SqlText(wsw3d.Text) & "',感染诊断3微生物5='" & SqlText(wsw3e.Text) & "',
感染诊断4名称='" & SqlText(grzd4.Text) & "',感染诊断4耐药='" & grzd4ny & "',感染诊断4院感='" & grzd4yg & "',感染诊断4微生物1='" & SqlText(wsw4a.Text) & "',感染诊断4微生物2='" & SqlText(wsw4b.Text) & "',感染诊断4微生物3='" & SqlText(wsw4c.Text) & "',感染诊断4微生物4='" & SqlText(wsw4d.Text) & "',感染诊断4微生物5='" & SqlText(wsw4e.Text) & "',
感染诊断5名称='" & SqlText(grzd5.Text) & "',感染诊断5耐药='" & grzd5ny & "',感染诊断5院感='" & grzd5yg & "',感染诊断5微生物1='" & SqlText(wsw5a.Text) & "',感染诊断5微生物2='" & SqlText(wsw5b.Text) & "',感染诊断5微生物3='" & SqlText(wsw5c.Text) & "',感染诊断5微生物4='" & SqlText(wsw5d.Text) & "',感染诊断5微生物5='" & SqlText(wsw5e.Text) & "',
感染诊断6名称='" & SqlText(grzd6.Text) & "',感染诊断6耐药='" & grzd6ny & "',感染诊断6院感='" & grzd6yg & "',感染诊断6微生物1='" & SqlText(wsw6a.Text) & "',感染诊断6微生物2='" & SqlText(wsw6b.Text) & "',感染诊断6微生物3='" & SqlText(wsw6c.Text) & "',感染诊断6微生物4='" & SqlText(wsw6d.Text) & "',感染诊断6微生物5='" & SqlText(wsw6e.Text) & "',
3hBundle='" & Ntest & "',测定乳酸浓度 ='" & zbhc & "',应用抗菌药物前留取血培养 ='" & pql & "',给予广谱抗菌药物 ='" & pqz & "',给予晶体液进行复苏 ='" & jtfs & "',6hBundle='" & jylpht & "',重复测量乳酸水平 ='" & bsyw & "',给予升压药物进行复苏 ='" & syyw & "',测量CVP和ScvO2='" & cvpjc & "',
诊断1='" & SqlText(zd1.Text) & "',诊断2='" & SqlText(zd2.Text) & "',诊断3='" & SqlText(zd3.Text) & "',诊断4='" & SqlText(zd4.Text) & "',诊断5='" & SqlText(zd5.Text) & "',诊断6='" & SqlText(zd6.Text) & "',
诊断7='" & SqlText(zd7.Text) & "',诊断8='" & SqlText(zd8.Text) & "',诊断9='" & SqlText(zd9.Text) & "',诊断10='" & SqlText(zd10.Text) & "',诊断11='" & SqlText(zd11.Text) & "',诊断12='" & SqlText(zd12.Text) & "',有创机械通气时间='" & SqlText(TextBox11_) & "',有创机械通气天数='" & SqlText(TextBox14_) & "',留置尿管天数='" & SqlText(TextBox12_) & "',留置血管内导管天数='" & SqlText(TextBox13_) & "' WHERE 住院号='" & SqlText(TextBox10.Text) & "'"

            ' This message is shown before either statement is run.
            MsgBox("更新成功", MsgBoxStyle.Exclamation, "消息框")
            ' Str2 runs before Str3, and both locate the row through TextBox10.
            Dim dt2 As DataTable = DBOperate(Str2)
            Dim dt3 As DataTable = DBOperate(Str3)
            查询.jbxxDGV.DataSource = 查询.JbxxCX()
            查询.CxButton.PerformClick()
            Me.Close()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cc As String
        ' 姓名 and 住院号 are required on both paths; the button caption decides which path runs.
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("请输入姓名和住院号，否则无法保存!", MsgBoxStyle.Exclamation, "消息框")
            Exit Sub
        Else
            ' With the caption 保存, the 住院号 from TextBox2 is handed to Yanzheng and nothing else
            ' happens here. Any other caption runs gx.
            If Button1.Text = "保存" Then

                cc = TextBox2.Text
                Yanzheng(cc)
                Exit Sub

            Else
                gx()
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Diagnoses need a name and 住院号 first. 患者诊断 is opened with Show, not as a modal dialog, so
        ' this form stays usable.
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("请先输入姓名、住院号", MsgBoxStyle.Exclamation, "消息框")
            Exit Sub
        End If
        患者诊断.Show() '弹出诊断窗口，用于基本信息录入
    End Sub

    ''' <summary>
    ''' Label30 is visible while TextBox4 or TextBox8 has focus, and the Leave handler below hides
    ''' it again.
    ''' </summary>
    Private Sub TextBox4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.GotFocus, TextBox8.GotFocus 'APpache入科
        Label30.Visible = True
    End Sub

    Private Sub TextBox4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.Leave, TextBox8.Leave 'APpache入科
        Label30.Visible = False
    End Sub

    ''' <summary>
    ''' Converts hours to whole days, rounded up. For 12 hours the result is 1. For 30, 30/24 = 1.25
    ''' and Int gives 1; the fraction is not zero, so the result is 2. For 48 the result is exactly
    ''' 2, and for 0 it is 0. Blank or unparseable text clears the days box, which gx then saves as
    ''' "0".
    ''' </summary>
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged '当机械通气时间发生变化，有创机械通气天数相应变化，（有创机械通气天数 = 有创机械通气小时数/24，结果向上取整，例如1.2算两天，2.0算两天）

        Dim hours As Double
        If TextBox11.Text = "" Then
            TextBox14.Text = ""
        ElseIf Not Double.TryParse(TextBox11.Text, hours) Then
            TextBox14.Text = ""
        ElseIf hours <> 0 And hours < 24 Then
            TextBox14.Text = 1
        ElseIf (CDbl(TextBox11.Text) / 24 - Int(CDbl(TextBox11.Text) / 24)) = 0 Then
            TextBox14.Text = Int(CDbl(TextBox11.Text) / 24)
        Else
            TextBox14.Text = Int(CDbl(TextBox11.Text) / 24) + 1
        End If

    End Sub


End Class
End Namespace
