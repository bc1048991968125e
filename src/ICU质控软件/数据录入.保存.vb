' Handles the patient data-entry form's checkbox logic and saves one patient record into the 基本信息
' table. The CheckBox2 and CheckBox10 click handlers require a name and an admission number first.
' Ticking either box shows a detail form (感染诊断 or 感染性休克); unticking it clears the fields that
' form's section feeds, so stale detail is not saved. CheckBox20 enables or disables
' CheckBox21–23. Yanzheng turns every flag and optional number into a string, runs its guard
' checks in a fixed order, and only after all of them pass builds and runs a single INSERT through
' DBOperation.DBOperate, with each embedded value passed through SqlText.
Namespace ICU质控软件
Partial Public Class 数据录入
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WinForms toggles Checked before raising Click, so this handler sees the box's new state and
    ''' can undo or act on it.
    ''' </summary>
    Private Sub CheckBox2_Click(sender As Object, e As EventArgs) Handles CheckBox2.Click
        ' TextBox1 and TextBox2 hold the name and admission number that the message asks for. If
        ' either is empty, the tick is reverted, so no infection detail can be entered for an
        ' unidentified patient.
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("请先输入姓名、住院号", MsgBoxStyle.Exclamation, "消息框")
            CheckBox2.Checked = False
        Else
            ' Ticking shows the 感染诊断 detail form. Unticking wipes all six diagnosis slots: each
            ' slot's name, its five microbe fields, and its yg/ny check.
            If CheckBox2.Checked = True Then
                感染诊断.Show()

            Else
                ' CheckBox3–7 feed the VAP, CRBSI, CAUTI and related columns in Yanzheng, so they
                ' are cleared together with the master box.
                CheckBox3.Checked = False
                CheckBox4.Checked = False
                CheckBox5.Checked = False
                CheckBox6.Checked = False
                CheckBox7.Checked = False
                grzd1.Text = ""
                wsw1a.Text = ""
                wsw1b.Text = ""
                wsw1c.Text = ""
                wsw1d.Text = ""
                wsw1e.Text = ""
                grzd2.Text = ""
                wsw2a.Text = ""
                wsw2b.Text = ""
                wsw2c.Text = ""
                wsw2d.Text = ""
                wsw2e.Text = ""
                grzd3.Text = ""
                wsw3a.Text = ""
                wsw3b.Text = ""
                wsw3c.Text = ""
                wsw3d.Text = ""
                wsw3e.Text = ""
                grzd4.Text = ""
                wsw4a.Text = ""
                wsw4b.Text = ""
                wsw4c.Text = ""
                wsw4d.Text = ""
                wsw4e.Text = ""
                grzd5.Text = ""
                wsw5a.Text = ""
                wsw5b.Text = ""
                wsw5c.Text = ""
                wsw5d.Text = ""
                wsw5e.Text = ""
                grzd6.Text = ""
                wsw6a.Text = ""
                wsw6b.Text = ""
                wsw6c.Text = ""
                wsw6d.Text = ""
                wsw6e.Text = ""
                ' Yanzheng writes yg.Text or ny.Text for a slot only while that slot's check is
                ' ticked, so clearing these drops the flags from the saved row.
                yg1.Checked = False
                yg2.Checked = False
                yg3.Checked = False
                yg4.Checked = False
                yg5.Checked = False
                yg6.Checked = False
                ny1.Checked = False
                ny2.Checked = False
                ny3.Checked = False
                ny4.Checked = False
                ny5.Checked = False
                ny6.Checked = False
            End If
        End If
    End Sub
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged

    End Sub
    ''' <summary>
    ''' Follows the same pattern as CheckBox2_Click: refuse without a name and admission number,
    ''' show 感染性休克 on tick, clear its dependants on untick.
    ''' </summary>
    Private Sub CheckBox10_Click(sender As Object, e As EventArgs) Handles CheckBox10.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("请先输入姓名、住院号", MsgBoxStyle.Exclamation, "消息框")
            CheckBox10.Checked = False
        Else
            If CheckBox10.Checked = True Then
                感染性休克.Show()

            Else
                ' CheckBox11, CheckBox12 and bundle1–7 become the 3hBundle/6hBundle columns and
                ' their sub-items. Clearing them keeps bundle data from being saved once the
                ' master box is off.
                CheckBox11.Checked = False
                CheckBox12.Checked = False
                bundle1.Checked = False
                bundle2.Checked = False
                bundle3.Checked = False
                bundle4.Checked = False
                bundle5.Checked = False
                bundle6.Checked = False
                bundle7.Checked = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' CheckBox21–23 are usable only while CheckBox20 is ticked. In Yanzheng they supply the 拔管,
    ''' 非计划拔管 and 48h再插管 columns, next to 人工气道 from CheckBox20.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked = True Then
            CheckBox21.Enabled = True
            CheckBox22.Enabled = True
            CheckBox23.Enabled = True

        Else
            ' The boxes are unticked before being disabled, because a disabled box would still
            ' report Checked = True to Yanzheng.
            CheckBox21.Checked = False
            CheckBox22.Checked = False
            CheckBox23.Checked = False
            CheckBox21.Enabled = False
            CheckBox22.Enabled = False
            CheckBox23.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Escapes a value for a single-quoted SQL literal by doubling each apostrophe. For example,
    ''' O'Neil becomes O''Neil, which the database reads back as O'Neil.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        ' Nothing is passed back unchanged, because calling Replace on Nothing would throw.
        If value Is Nothing Then
            Return value
        End If
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Validates and saves the form, with str as the admission number. It returns True only after
    ''' the INSERT runs. Every guard that fails shows a message and returns False, including the two
    ''' branches that have no explicit Return, which fall through to the function's default.
    ''' </summary>
    Function Yanzheng(str As String) As Boolean
        Dim sql As String
        Dim tempstr As String
        Dim tempstr1 As String
        Dim tempstr2 As String
        Dim tempstr3 As String
        Dim tempstr4 As String
        Dim tempstr5 As String
        Dim tempstr6 As String
        Dim tempstr7 As String
        Dim tempstr8 As String
        Dim tempstr9 As String
        Dim tempstr10 As String
        Dim tempstr11 As String
        Dim tempstr12 As String
        Dim tempstr13 As String
        Dim tempstr14 As String
        Dim tempstr15 As String
        Dim tempstr16 As String
        Dim tempstr17 As String
        Dim tempstr18 As String
        Dim tempstr19 As String
        Dim tempstr20 As String
        Dim tempstr21 As String
        Dim tempstr22 As String
        Dim tempstr23 As String
        Dim tempstr24 As String
        Dim tempstr25 As String
        Dim tempstr26 As String
        Dim tempstr27 As String
        Dim tempstr28 As String
        Dim tempstr29 As String
        Dim tempstr30 As String
        Dim tempstr31 As String
        Dim tempstr32 As String
        Dim tempstr33 As String
        Dim tempstr34 As String
        Dim tempstr35 As String
        Dim tempstr36 As String
        Dim tempstr37 As String
        Dim tempstr38 As String
        Dim tempstr39 As String
        Dim tempstr40 As String
        Dim tempstr41 As String
        Dim tempstr42 As String
        Dim tempstr43 As String
        Dim tempstr44 As String
        Dim tempstr45 As String
        Dim tempstr46 As String
        Dim tempstr47 As String
        Dim tempstr48 As String
        Dim tempstr49 As String
        Dim tempstr50 As String
        Dim tempstr51 As String
        Dim tempstr52 As String
        Dim tempstr53 As String
        Dim tempstr54 As String
        Dim tempstr55 As String
        Dim tempstr56 As String
        Dim tempstr57 As String
        Dim tempstr58 As String
        Dim tempstr59 As String
        Dim tempstr60 As String
        Dim tempstr61 As String
        Dim tempstr62 As String
        Dim tempstr63 As String
        Dim tempstr64 As String
        Dim tempstr65 As String
        Dim tempstr66 As String
        Dim tempstr67 As String
        Dim tempstr68 As String
        Dim tempstr69 As String
        Dim tempstr70 As String
        Dim tempstr71 As String
        Dim tempstr72 As String
        Dim tempstr73 As String
        Dim tempstr74 As String
        Dim tempstr75 As String
        Dim tempstr76 As String
        Dim tempstr77 As String
        Dim tempstr78 As String
        Dim tempstr79 As String
        Dim tempstr80 As String
        Dim tempstr81 As String
        Dim tempstr82 As String
        Dim tempstr83 As String


        ' In each block below, a ticked box stores its own caption as the column value and an
        ' unticked box stores 0. Assigning 0 to a String gives the text "0".
        If CheckBox1.Checked Then
            tempstr = CheckBox1.Text
        Else
            tempstr = 0
        End If

        If CheckBox8.Checked Then
            tempstr1 = CheckBox8.Text
        Else
            tempstr1 = 0
        End If

        If CheckBox2.Checked Then
            tempstr2 = CheckBox2.Text
        Else
            tempstr2 = 0
        End If

        If CheckBox3.Checked Then
            tempstr3 = CheckBox3.Text
        Else
            tempstr3 = 0
        End If

        If CheckBox4.Checked Then
            tempstr4 = CheckBox4.Text
        Else
            tempstr4 = 0
        End If

        If CheckBox5.Checked Then
            tempstr5 = CheckBox5.Text
        Else
            tempstr5 = 0
        End If

        If CheckBox6.Checked Then
            tempstr6 = CheckBox6.Text
        Else
            tempstr6 = 0
        End If

        If CheckBox7.Checked Then
            tempstr7 = CheckBox7.Text
        Else
            tempstr7 = 0
        End If

        ' The septic-shock group stores the fixed word 是 when ticked, rather than the box's
        ' caption.
        If CheckBox10.Checked Then
            tempstr8 = "是"
        Else
            tempstr8 = 0
        End If

        If CheckBox11.Checked Then
            tempstr9 = "是"
        Else
            tempstr9 = 0
        End If

        If CheckBox12.Checked Then
            tempstr10 = "是"
        Else
            tempstr10 = 0
        End If

        If bundle1.Checked Then
            tempstr11 = "是"
        Else
            tempstr11 = 0
        End If

        If bundle2.Checked Then
            tempstr12 = "是"
        Else
            tempstr12 = 0
        End If

        If bundle3.Checked Then
            tempstr13 = "是"
        Else
            tempstr13 = 0
        End If

        If bundle4.Checked Then
            tempstr14 = "是"
        Else
            tempstr14 = 0
        End If

        If bundle5.Checked Then
            tempstr15 = "是"
        Else
            tempstr15 = 0
        End If

        If bundle6.Checked Then
            tempstr16 = "是"
        Else
            tempstr16 = 0
        End If

        If bundle7.Checked Then
            tempstr17 = "是"
        Else
            tempstr17 = 0
        End If

        ' CheckBox20–23, 30 and 31 supply 人工气道, 拔管, 非计划拔管, 48h再插管, 非计划转入ICU and 48h重返ICU, in that
        ' order.
        If CheckBox20.Checked Then
            tempstr19 = CheckBox20.Text
        Else
            tempstr19 = 0
        End If

        If CheckBox21.Checked Then
            tempstr20 = CheckBox21.Text
        Else
            tempstr20 = 0
        End If

        If CheckBox22.Checked Then
            tempstr21 = CheckBox22.Text
        Else
            tempstr21 = 0
        End If

        If CheckBox23.Checked Then
            tempstr22 = CheckBox23.Text
        Else
            tempstr22 = 0
        End If

        If CheckBox30.Checked Then
            tempstr23 = CheckBox30.Text
        Else
            tempstr23 = 0
        End If

        If CheckBox31.Checked Then
            tempstr24 = CheckBox31.Text
        Else
            tempstr24 = 0
        End If

        ' Empty numeric boxes are saved as "0" rather than an empty string. TextBox6, 7 and 9 go
        ' to 药物数, DDDs and AUD.
        If TextBox6.Text = "" Then
            tempstr25 = 0
        Else
            tempstr25 = TextBox6.Text
        End If

        If TextBox7.Text = "" Then
            tempstr26 = 0
        Else
            tempstr26 = TextBox7.Text
        End If

        If TextBox9.Text = "" Then
            tempstr27 = 0
        Else
            tempstr27 = TextBox9.Text
        End If
        ' Unlike the other flags, the six yg and six ny checks store an empty string when
        ' unticked. When ticked they store the shared caption of yg or ny, not their own.
        If yg1.Checked Then
            tempstr28 = yg.Text
        Else
            tempstr28 = ""
        End If

        If yg2.Checked Then
            tempstr29 = yg.Text
        Else
            tempstr29 = ""
        End If
        If yg3.Checked Then
            tempstr30 = yg.Text
        Else
            tempstr30 = ""
        End If

        If yg4.Checked Then
            tempstr31 = yg.Text
        Else
            tempstr31 = ""
        End If

        If yg5.Checked Then
            tempstr32 = yg.Text
        Else
            tempstr32 = ""
        End If

        If yg6.Checked Then
            tempstr33 = yg.Text
        Else
            tempstr33 = ""
        End If
        If ny1.Checked Then
            tempstr34 = ny.Text
        Else
            tempstr34 = ""
        End If

        If ny2.Checked Then
            tempstr35 = ny.Text
        Else
            tempstr35 = ""
        End If

        If ny3.Checked Then
            tempstr36 = ny.Text
        Else
            tempstr36 = ""
        End If

        If ny4.Checked Then
            tempstr37 = ny.Text
        Else
            tempstr37 = ""
        End If

        If ny5.Checked Then
            tempstr38 = ny.Text
        Else
            tempstr38 = ""
        End If

        If ny6.Checked Then
            tempstr39 = ny.Text
        Else
            tempstr39 = ""
        End If


        ' TextBox11, 14, 12 and 13 become the last four columns: ventilation time, ventilation
        ' days, urinary catheter days and vascular catheter days. Empty boxes become "0".
        If TextBox11.Text = "" Then
            tempstr40 = 0
        Else
            tempstr40 = TextBox11.Text
        End If

        If TextBox14.Text = "" Then
            tempstr41 = 0
        Else
            tempstr41 = TextBox14.Text
        End If

        If TextBox12.Text = "" Then
            tempstr42 = 0
        Else
            tempstr42 = TextBox12.Text
        End If

        If TextBox13.Text = "" Then
            tempstr43 = 0
        Else
            tempstr43 = TextBox13.Text
        End If


        '先要查找表中是否已存在该数据，如不存在才保存
        sql = "SELECT * FROM 基本信息 "
        ' Reads every row of 基本信息 just to count them for the record limit below.
        Dim dt = DBOperation.DBOperate(sql)
        ' The limit blocks a save once 10 rows already exist and Form1.BBCheckBox is unticked.
        ' With 9 rows the save proceeds and becomes the tenth; with 10 it is refused. Ticking
        ' BBCheckBox removes the limit.
        If (dt.Rows.Count >= 10) And (Form1.BBCheckBox.Checked = False) Then
            MsgBox("未注册版本，无法保存超过10条记录", 48, "消息框")
            Return False
        Else
            ' The admission number is treated as unique, so any existing row with the same 住院号
            ' blocks the insert. The message suggests adding 02 to tell a second stay apart.
            sql = "SELECT * FROM 基本信息 WHERE 住院号='" & SqlText(str) & "'" '住院号是患者的个人身份的唯一标示，不能相同
            Dim dd = DBOperation.DBOperate(sql)
            ' The count is ">= 1" rather than "= 1", so the insert is blocked even if duplicates
            ' were already stored.
            If dd.Rows.Count >= 1 Then
                MsgBox("你输入的住院号已经存在,如果该患者多次住院，建议住院号后加02标示为第2次住院，如住院号为123456，则加后为12345602", MsgBoxStyle.Exclamation, "消息框")
                Return False

            End If

            ' Age (TextBox3), the APACHE II score (TextBox4), R (TextBox5) and the admitting
            ' department (ComboBox3) are required. Only emptiness is checked, not whether the
            ' value is numeric.
            If TextBox3.Text = "" Or TextBox4.Text = "" Or TextBox5.Text = "" Or ComboBox3.Text = "" Then
                MsgBox("关键数据未输入，如：年龄、APACHE II评分、R值、入科科室", MsgBoxStyle.Exclamation, "消息框")


            Else
                ' Saving also requires Button2's caption to read exactly 已录诊断. The caption is the
                ' only signal this method checks for whether diagnoses were entered.
                If Button2.Text <> "已录诊断" Then
                    MsgBox("请先录入诊断，再做保存数据", MsgBoxStyle.Exclamation, "消息框")
                Else
                    ' The VALUES list must line up one-for-one with the column list. The mapping
                    ' does not follow tempstr numbering. 抗菌药物 takes tempstr (CheckBox1) and 病原送检
                    ' takes tempstr1 (CheckBox8). Each 感染诊断N耐药 takes the yg value and each 感染诊断N院感
                    ' takes the ny value. 3hBundle takes tempstr9 followed by bundle1–4, and
                    ' 6hBundle takes tempstr10 followed by bundle5–7. Dates are written as
                    ' yyyy-MM-dd text, and every value, numbers included, is quoted.
                    sql = "INSERT INTO 基本信息(姓名,住院号,性别,年龄,床号,医疗组,入科日期,出科日期,住院天数,入科科室,出科科室, " + vbCrLf +
                                 "APACHEII评分,R,SOFA,DVT,人工气道,拔管,非计划拔管,48h再插管,非计划转入ICU,48h重返ICU," + vbCrLf +
                                 "抗菌药物,药物数,DDDs,AUD," + vbCrLf +
                                 "药物1名称,药物1DDD值,药物1总数量,药物1DDDs,药物2名称,药物2DDD值,药物2总数量,药物2DDDs," + vbCrLf +
                                 "药物3名称,药物3DDD值,药物3总数量,药物3DDDs,药物4名称,药物4DDD值,药物4总数量,药物4DDDs," + vbCrLf +
                                 "药物5名称,药物5DDD值,药物5总数量,药物5DDDs,药物6名称,药物6DDD值,药物6总数量,药物6DDDs," + vbCrLf +
                                 "药物7名称,药物7DDD值,药物7总数量,药物7DDDs,药物8名称,药物8DDD值,药物8总数量,药物8DDDs," + vbCrLf +
                                 "药物9名称,药物9DDD值,药物9总数量,药物9DDDs,药物10名称,药物10DDD值,药物10总数量,药物10DDDs," + vbCrLf +
                                 "药物11名称,药物11DDD值,药物11总数量,药物11DDDs,药物12名称,药物12DDD值,药物12总数量,药物12DDDs," + vbCrLf +
                                 "病原送检,是否感染,院感,耐药,VAP,CRBSI,CAUTI,感染性休克," + vbCrLf +
                                 "感染诊断1名称,感染诊断1耐药,感染诊断1院感,感染诊断1微生物1,感染诊断1微生物2,感染诊断1微生物3,感染诊断1微生物4,感染诊断1微生物5," + vbCrLf +
                                 "感染诊断2名称,感染诊断2耐药,感染诊断2院感,感染诊断2微生物1,感染诊断2微生物2,感染诊断2微生物3,感染诊断2微生物4,感染诊断2微生物5," + vbCrLf +
                                 "感染诊断3名称,感染诊断3耐药,感染诊断3院感,感染诊断3微生物1,感染诊断3微生物2,感染诊断3微生物3,感染诊断3微生物4,感染诊断3微生物5," + vbCrLf +
                                 "感染诊断4名称,感染诊断4耐药,感染诊断4院感,感染诊断4微生物1,感染诊断4微生物2,感染诊断4微生物3,感染诊断4微生物4,感染诊断4微生物5," + vbCrLf +
                                 "感染诊断5名称,感染诊断5耐药,感染诊断5院感,感染诊断5微生物1,感染诊断5微生物2,感染诊断5微生物3,感染诊断5微生物4,感染诊断5微生物5," + vbCrLf +
                                 "感染诊断6名称,感染诊断6耐药,感染诊断6院感,感染诊断6微生物1,感染诊断6微生物2,感染诊断6微生物3,感染诊断6微生物4,感染诊断6微生物5," + vbCrLf +
                                 "3hBundle,测定乳酸浓度,应用抗菌药物前留取血培养,给予广谱抗菌药物,给予晶体液进行复苏,6hBundle,重复测量乳酸水平,给予升压药物进行复苏,测量CVP和ScvO2," + vbCrLf +
                                 "诊断1,诊断2,诊断3,诊断4,诊断5,诊断6,诊断7,诊断8,诊断9,诊断10,诊断11,诊断12,有创机械通气时间,有创机械通气天数,留置尿管天数,留置血管内导管天数) VALUES('" & SqlText(TextBox1.Text) & "','" & SqlText(str) &
                    "','" & SqlText(ComboBox1.Text) & "','" & SqlText(TextBox3.Text) & "','" & SqlText(ChTB.Text) & "','" & SqlText(ComboBox2.Text) & "'," & vbCrLf &
                    "'" & DateTimePicker1.Value.ToString("yyyy-MM-dd") & "','" & DateTimePicker2.Value.ToString("yyyy-MM-dd") & "','" & SqlText(TextBox80.Text) & "','" & SqlText(ComboBox3.Text) & "','" & SqlText(ComboBox4.Text) & "'," & vbCrLf &
                    "'" & SqlText(TextBox4.Text) & "','" & SqlText(TextBox5.Text) & "','" & SqlText(TextBox8.Text) & "','" & SqlText(ComboBox5.Text) & "','" & SqlText(tempstr19) & "','" & SqlText(tempstr20) & "','" & SqlText(tempstr21) & "','" & SqlText(tempstr22) & "','" & SqlText(tempstr23) & "','" & SqlText(tempstr24) & "'," & vbCrLf &
                    "'" & SqlText(tempstr) & "','" & SqlText(tempstr25) & "','" & SqlText(tempstr26) & "','" & SqlText(tempstr27) & "'," & vbCrLf &
                    "'" & SqlText(yw1.Text) & "','" & SqlText(yw1a.Text) & "','" & SqlText(yw1b.Text) & "','" & SqlText(yw1c.Text) & "','" & SqlText(yw2.Text) & "','" & SqlText(yw2a.Text) & "','" & SqlText(yw2b.Text) & "','" & SqlText(yw2c.Text) & "'," & vbCrLf &
                    "'" & SqlText(yw3.Text) & "','" & SqlText(yw3a.Text) & "','" & SqlText(yw3b.Text) & "','" & SqlText(yw3c.Text) & "','" & SqlText(yw4.Text) & "','" & SqlText(yw4a.Text) & "','" & SqlText(yw4b.Text) & "','" & SqlText(yw4c.Text) & "'," & vbCrLf &
                    "'" & SqlText(yw5.Text) & "','" & SqlText(yw5a.Text) & "','" & SqlText(yw5b.Text) & "','" & SqlText(yw5c.Text) & "','" & SqlText(yw6.Text) & "','" & SqlText(yw6a.Text) & "','" & SqlText(yw6b.Text) & "','" & SqlText(yw6c.Text) & "'," & vbCrLf &
                    "'" & SqlText(yw7.Text) & "','" & SqlText(yw7a.Text) & "','" & SqlText(yw7b.Text) & "','" & SqlText(yw7c.Text) & "','" & SqlText(yw8.Text) & "','" & SqlText(yw8a.Text) & "','" & SqlText(yw8b.Text) & "','" & SqlText(yw8c.Text) & "'," & vbCrLf &
                    "'" & SqlText(yw9.Text) & "','" & SqlText(yw9a.Text) & "','" & SqlText(yw9b.Text) & "','" & SqlText(yw9c.Text) & "','" & SqlText(yw10.Text) & "','" & SqlText(yw10a.Text) & "','" & SqlText(yw10b.Text) & "','" & SqlText(yw10c.Text) & "'," & vbCrLf &
                    "'" & SqlText(yw11.Text) & "','" & SqlText(yw11a.Text) & "','" & SqlText(yw11b.Text) & "','" & SqlText(yw11c.Text) & "','" & SqlText(yw12.Text) & "','" & SqlText(yw12a.Text) & "','" & SqlText(yw12b.Text) & "','" & SqlText(yw12c.Text) & "'," & vbCrLf &
                    "'" & SqlText(tempstr1) & "','" & SqlText(tempstr2) & "','" & SqlText(tempstr3) & "','" & SqlText(tempstr4) & "','" & SqlText(tempstr5) & "','" & SqlText(tempstr6) & "','" & SqlText(tempstr7) & "','" & SqlText(tempstr8) & "'," & vbCrLf &
                    "'" & SqlText(grzd1.Text) & "','" & SqlText(tempstr28) & "','" & SqlText(tempstr34) & "','" & SqlText(wsw1a.Text) & "','" & SqlText(wsw1b.Text) & "','" & SqlText(wsw1c.Text) & "','" & SqlText(wsw1d.Text) & "','" & SqlText(wsw1e.Text) & "'," & vbCrLf &
                    "'" & SqlText(grzd2.Text) & "','" & SqlText(tempstr29) & "','" & SqlText(tempstr35) & "','" & SqlText(wsw2a.Text) & "','" & SqlText(wsw2b.Text) & "','" & SqlText(wsw2c.Text) & "','" & SqlText(wsw2d.Text) & "','" & SqlText(wsw2e.Text) & "'," & vbCrLf &
                    "'" & SqlText(grzd3.Text) & "','" & SqlText(tempstr30) & "','" & SqlText(tempstr36) & "','" & SqlText(wsw3a.Text) & "','" & SqlText(wsw3b.Text) & "','" & SqlText(wsw3c.Text) & "','" & SqlText(wsw3d.Text) & "','" & SqlText(wsw3e.Text) & "'," & vbCrLf &
                    "'" & SqlText(grzd4.Text) & "','" & SqlText(tempstr31) & "','" & SqlText(tempstr37) & "','" & SqlText(wsw4a.Text) & "','" & SqlText(wsw4b.Text) & "','" & SqlText(wsw4c.Text) & "','" & SqlText(wsw4d.Text) & "','" & SqlText(wsw4e.Text) & "'," & vbCrLf &
                    "'" & SqlText(grzd5.Text) & "','" & SqlText(tempstr32) & "','" & SqlText(tempstr38) & "','" & SqlText(wsw5a.Text) & "','" & SqlText(wsw5b.Text) & "','" & SqlText(wsw5c.Text) & "','" & SqlText(wsw5d.Text) & "','" & SqlText(wsw5e.Text) & "'," & vbCrLf &
                    "'" & SqlText(grzd6.Text) & "','" & SqlText(tempstr33) & "','" & SqlText(tempstr39) & "','" & SqlText(wsw6a.Text) & "','" & SqlText(wsw6b.Text) & "','" & SqlText(wsw6c.Text) & "','" & SqlText(wsw6d.Text) & "','" & SqlText(wsw6e.Text) & "'," & vbCrLf &
                    "'" & SqlText(tempstr9) & "','" & SqlText(tempstr11) & "','" & SqlText(tempstr12) & "','" & SqlText(tempstr13) & "','" & SqlText(tempstr14) & "','" & SqlText(tempstr10) & "','" & SqlText(tempstr15) & "','" & SqlText(tempstr16) & "','" & SqlText(tempstr17) & "'," & vbCrLf &
                    "'" & SqlText(zd1.Text) & "','" & SqlText(zd2.Text) & "','" & SqlText(zd3.Text) & "','" & SqlText(zd4.Text) & "','" & SqlText(zd5.Text) & "','" & SqlText(zd6.Text) & "','" & SqlText(zd7.Text) & "','" & SqlText(zd8.Text) & "'," & vbCrLf &
                    "'" & SqlText(zd9.Text) & "','" & SqlText(zd10.Text) & "','" & SqlText(zd11.Text) & "','" & SqlText(zd12.Text) & "','" & SqlText(tempstr40) & "','" & SqlText(tempstr41) & "','" & SqlText(tempstr42) & "','" & SqlText(tempstr43) & "')"
                    ' DBOperate is the same helper used for the SELECTs above. Here it is called
                    ' only for its effect, and its result is not checked before success is
                    ' reported.
                    Dim dt31 = DBOperation.DBOperate(sql)
                    MsgBox("保存成功", MsgBoxStyle.Exclamation, "消息框")
                    ' True tells the caller the row was inserted. Every other path through this
                    ' method yields False.
                    Return True
                End If
            End If
        End If
    End Function

End Class
End Namespace
