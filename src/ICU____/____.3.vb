Imports System.Data.OleDb
Namespace ICU质控软件
Partial Public Class 数据录入
    Inherits System.Windows.Forms.Form

    Private Sub gx()
        Dim jylpht, aa, zbhc, Btest, Dtest, Etest, Htest, Itest, Ktest, Mtest, Ntest, cgz, pql, pqz, bsyw, jtfs, syyw, cvpjc As String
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
        If TextBox3.Text = "" Or TextBox4.Text = "" Or TextBox5.Text = "" Or ComboBox3.Text = "" Then '年龄、APACHE II评分（入科）、R值(入科）、入科病房不能输入空值，否则不让保存
            MsgBox("关键数据未输入，如：年龄、APACHE II评分、R值、入科科室", MsgBoxStyle.Exclamation, "消息框") '关键数据未输入则不能保存，否则无效数据无法统计。
        Else
            If Button2.Text <> "已录诊断" Then
                MsgBox("请先录入诊断，再做保存数据", MsgBoxStyle.Exclamation, "消息框")
                Exit Sub
            End If
            Dim Str2 As String = "UPDATE 基本信息 SET 姓名='" & TextBox1.Text & "',住院号='" & TextBox2.Text & "',性别 ='" & ComboBox1.Text & "',年龄 ='" & TextBox3.Text & "',床号 ='" & ChTB.Text & "',医疗组 ='" & ComboBox2.Text & "',
入科日期 ='" & DateTimePicker1.Value.ToString("yyyy-MM-dd") & "',出科日期 ='" & DateTimePicker2.Value.ToString("yyyy-MM-dd") & "',住院天数 ='" & TextBox80.Text & "',入科科室 ='" & ComboBox3.Text & "',出科科室 ='" & ComboBox4.Text & "',
APACHEII评分 ='" & TextBox4.Text & "',R ='" & TextBox5.Text & "',SOFA ='" & TextBox8.Text & "',DVT ='" & ComboBox5.Text & "',人工气道 ='" & yt1 & "',拔管 ='" & bg & "',非计划拔管 ='" & fjhbg & "',48h再插管='" & zcg & "',非计划转入ICU ='" & fjhzr & "',48h重返ICU='" & cycansf & "',
抗菌药物 ='" & aa & "',药物数 ='" & TextBox6_ & "',DDDs ='" & TextBox7_ & "',AUD ='" & TextBox9_ & "',
药物1名称='" & yw1.Text & "',药物1DDD值='" & yw1a.Text & "',药物1总数量='" & yw1b.Text & "',药物1DDDs='" & yw1c.Text & "',药物2名称='" & yw2.Text & "',药物2DDD值='" & yw2a.Text & "',药物2总数量='" & yw2b.Text & "',药物2DDDs='" & yw2c.Text & "',
药物3名称='" & yw3.Text & "',药物3DDD值='" & yw3a.Text & "',药物3总数量='" & yw3b.Text & "',药物3DDDs='" & yw3c.Text & "',药物4名称='" & yw4.Text & "',药物4DDD值='" & yw4a.Text & "',药物4总数量='" & yw4b.Text & "',药物4DDDs='" & yw4c.Text & "',
药物5名称='" & yw5.Text & "',药物5DDD值='" & yw5a.Text & "',药物5总数量='" & yw5b.Text & "',药物5DDDs='" & yw5c.Text & "',药物6名称='" & yw6.Text & "',药物6DDD值='" & yw6a.Text & "',药物6总数量='" & yw6b.Text & "',药物6DDDs='" & yw6c.Text & "',
药物7名称='" & yw7.Text & "',药物7DDD值='" & yw7a.Text & "',药物7总数量='" & yw7b.Text & "',药物7DDDs='" & yw7c.Text & "',药物8名称='" & yw8.Text & "',药物8DDD值='" & yw8a.Text & "',药物8总数量='" & yw8b.Text & "',药物8DDDs='" & yw8c.Text & "',
药物9名称='" & yw9.Text & "',药物9DDD值='" & yw9a.Text & "',药物9总数量='" & yw9b.Text & "',药物9DDDs='" & yw9c.Text & "',药物10名称='" & yw10.Text & "',药物10DDD值='" & yw10a.Text & "',药物10总数量='" & yw10b.Text & "',药物10DDDs='" & yw10c.Text & "',
药物11名称='" & yw11.Text & "',药物11DDD值='" & yw11a.Text & "',药物11总数量='" & yw11b.Text & "',药物11DDDs='" & yw11c.Text & "',药物12名称='" & yw12.Text & "',药物12DDD值='" & yw12a.Text & "',药物12总数量='" & yw12b.Text & "',药物12DDDs='" & yw12c.Text & "',
病原送检 ='" & cgz & "',是否感染 ='" & Btest & "',院感 ='" & Dtest & "',耐药 ='" & Etest & "',VAP ='" & Htest & "',CRBSI ='" & Itest & "',CAUTI ='" & Ktest & "',感染性休克 ='" & Mtest & "' WHERE 住院号='" & TextBox10.Text & "'"

            Dim Str3 As String = "UPDATE 基本信息 SET 感染诊断1名称='" & grzd1.Text & "',感染诊断1耐药='" & grzd1ny & "',感染诊断1院感='" & grzd1yg & "',感染诊断1微生物1='" & wsw1a.Text & "',感染诊断1微生物2='" & wsw1b.Text & "',感染诊断1微生物3='" & wsw1c.Text & "',感染诊断1微生物4='" & wsw1d.Text & "',感染诊断1微生物5='" & wsw1e.Text & "',
感染诊断2名称='" & grzd2.Text & "',感染诊断2耐药='" & grzd2ny & "',感染诊断2院感='" & grzd2yg & "',感染诊断2微生物1='" & wsw2a.Text & "',感染诊断2微生物2='" & wsw2b.Text & "',感染诊断2微生物3='" & wsw2c.Text & "',感染诊断2微生物4='" & wsw2d.Text & "',感染诊断2微生物5='" & wsw2e.Text & "',
感染诊断3名称='" & grzd3.Text & "',感染诊断3耐药='" & grzd3ny & "',感染诊断3院感='" & grzd3yg & "',感染诊断3微生物1='" & wsw3a.Text & "',感染诊断3微生物2='" & wsw3b.Text & "',感染诊断3微生物3='" & wsw3c.Text & "',感染诊断3微生物4='" & wsw3d.Text & "',感染诊断3微生物5='" & wsw3e.Text & "',
感染诊断4名称='" & grzd4.Text & "',感染诊断4耐药='" & grzd4ny & "',感染诊断4院感='" & grzd4yg & "',感染诊断4微生物1='" & wsw4a.Text & "',感染诊断4微生物2='" & wsw4b.Text & "',感染诊断4微生物3='" & wsw4c.Text & "',感染诊断4微生物4='" & wsw4d.Text & "',感染诊断4微生物5='" & wsw4e.Text & "',
感染诊断5名称='" & grzd5.Text & "',感染诊断5耐药='" & grzd5ny & "',感染诊断5院感='" & grzd5yg & "',感染诊断5微生物1='" & wsw5a.Text & "',感染诊断5微生物2='" & wsw5b.Text & "',感染诊断5微生物3='" & wsw5c.Text & "',感染诊断5微生物4='" & wsw5d.Text & "',感染诊断5微生物5='" & wsw5e.Text & "',
感染诊断6名称='" & grzd6.Text & "',感染诊断6耐药='" & grzd6ny & "',感染诊断6院感='" & grzd6yg & "',感染诊断6微生物1='" & wsw6a.Text & "',感染诊断6微生物2='" & wsw6b.Text & "',感染诊断6微生物3='" & wsw6c.Text & "',感染诊断6微生物4='" & wsw6d.Text & "',感染诊断6微生物5='" & wsw6e.Text & "',
3hBundle='" & Ntest & "',测定乳酸浓度 ='" & zbhc & "',应用抗菌药物前留取血培养 ='" & pql & "',给予广谱抗菌药物 ='" & pqz & "',给予晶体液进行复苏 ='" & jtfs & "',6hBundle='" & jylpht & "',重复测量乳酸水平 ='" & bsyw & "',给予升压药物进行复苏 ='" & syyw & "',测量CVP和ScvO2='" & cvpjc & "',
诊断1='" & zd1.Text & "',诊断2='" & zd2.Text & "',诊断3='" & zd3.Text & "',诊断4='" & zd4.Text & "',诊断5='" & zd5.Text & "',诊断6='" & zd6.Text & "',
诊断7='" & zd7.Text & "',诊断8='" & zd8.Text & "',诊断9='" & zd9.Text & "',诊断10='" & zd10.Text & "',诊断11='" & zd11.Text & "',诊断12='" & zd12.Text & "',有创机械通气时间='" & TextBox11_ & "',有创机械通气天数='" & TextBox14_ & "',留置尿管天数='" & TextBox12_ & "',留置血管内导管天数='" & TextBox13_ & "' WHERE 住院号='" & TextBox10.Text & "'"

            MsgBox("更新成功", MsgBoxStyle.Exclamation, "消息框")
            Dim dt2 As DataTable = DBOperate(Str2)
            Dim dt3 As DataTable = DBOperate(Str3)
            查询.jbxxDGV.DataSource = 查询.JbxxCX()
            查询.CxButton.PerformClick()
            Me.Close()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cc As String
        If TextBox1.Text = "" And TextBox2.Text = "" Then
            MsgBox("请输入姓名和住院号，否则无法保存!", MsgBoxStyle.Exclamation, "消息框")
            Exit Sub
        Else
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
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("请先输入姓名、住院号", MsgBoxStyle.Exclamation, "消息框")
            Exit Sub
        End If
        患者诊断.Show() '弹出诊断窗口，用于基本信息录入
    End Sub

    Private Sub TextBox4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.GotFocus, TextBox8.GotFocus 'APpache入科
        Label30.Visible = True
    End Sub

    Private Sub TextBox4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.Leave, TextBox8.Leave 'APpache入科
        Label30.Visible = False
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged '当机械通气时间发生变化，有创机械通气天数相应变化，（有创机械通气天数 = 有创机械通气小时数/24，结果向上取整，例如1.2算两天，2.0算两天）

        If TextBox11.Text = "" Then
            TextBox14.Text = ""
        ElseIf CDbl(TextBox11.Text) < 24 Then
            TextBox14.Text = 1
        ElseIf (CDbl(TextBox11.Text) / 24 - Int(CDbl(TextBox11.Text) / 24)) = 0 Then
            TextBox14.Text = Int(CDbl(TextBox11.Text) / 24)
        Else
            TextBox14.Text = Int(CDbl(TextBox11.Text) / 24) + 1
        End If

    End Sub


End Class
End Namespace
