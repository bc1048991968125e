' Scores an APACHE II assessment for one patient, saves or updates it in the APACHE评分 table, and
' prints it on a ReoGrid template. Each physiological text box has a TextChanged handler that
' reads the raw value, replaces it in a shared Single field with its points, and calls Sumaps to
' refresh the APS box. The age box and the chronic-health checkboxes fill their own point boxes.
' PfButton adds age, APS and chronic points into the total. Saving needs that total and the
' TextBox2 value, and goes through Yanzheng for a new record or GX for an update.
Imports System.IO
Namespace ICU质控软件
Public Class APACHE评分
    ''' <summary>
    ''' Each of these Singles first holds the raw reading typed by the user, then is overwritten in
    ''' the same handler with that reading's points, so outside its handler it always holds points.
    ''' GCS1 to GCS3 hold the selected combo index plus one, or 0 when nothing is selected.
    ''' </summary>
    Dim nl, T, SBP, DBP, MAP, P, R, PH, HCO3, PaO2, DO2, Na, K, Cr, WBC, HCT, GCS1, GCS2, GCS3, APS As Single
    ''' <summary>
    ''' GCSE, GCSV and GCSM hold the selected combo item text for saving and printing. The other
    ''' strings are set just before saving to "是" when the matching checkbox is ticked and ""
    ''' otherwise.
    ''' </summary>
    Dim ARF, GCSE, GCSV, GCSM, mxb1, mxb2, mxb3, mxb4, mxb5, ss1, ss2 As String
    ''' <summary>
    ''' Setting NlTB here fires NlTB_TextChanged, which fills NlfTB with the age points. xianshi
    ''' runs afterwards, so a stored age score for this hospital number takes the place of the
    ''' computed one.
    ''' </summary>
    Private Sub FrmAddClass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = ("ICU质控软件 — " & Me.Text & "  ~  " & Form1.YyTB.Text)
        XmTB.Text = 数据录入.TextBox1.Text
        ZyhTB.Text = 数据录入.TextBox2.Text
        NlTB.Text = 数据录入.TextBox3.Text
        YyTB.Text = Form1.YyTB.Text
        ' With no patient name passed in, there is no 数据录入 record to return a score to, so the
        ' return button is hidden.
        If XmTB.Text = "" Then
            FhButton.Visible = False
        End If

        DataGridView2.DataSource = LoadClass2()
        Call xianshi()
        Dim buil As Double
        ' The print template is embedded as a resource and loaded into Grid once per form load,
        ' and DyButton_Click later writes values into its cells.
        Using stream As Stream = New System.IO.MemoryStream(My.Resources.DYtemplate)
            Grid.Load(stream, unvell.ReoGrid.IO.FileFormat.ReoGridFormat)
        End Using
        BtLabel.Text = YyTB.Text + "   " + "APACHE II评分软件"
        ' Centres the title label horizontally. For example, a 1000-pixel form and a 300-pixel
        ' label give x = 500 - 150 = 350, at a fixed y of 18.
        buil = Me.Width / 2 - BtLabel.Width / 2
        BtLabel.Location = New System.Drawing.Point(CInt(buil), 18)
        If Form1.BBCheckBox.Checked = False Then
            Label1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Returns every saved score with its columns in a fixed order. xianshi reads cells 1 to 7 by
    ''' position, so reordering the SELECT list changes what it loads.
    ''' </summary>
    Public Function LoadClass2() As DataTable
        DataGridView2.ReadOnly = True
        Dim sql As String = "SELECT 姓名,住院号,评估日期,年龄分,APS分,CHS分,评分,R值 FROM APACHE评分"
        Dim dt As DataTable = DBOperation2.DBOperate(sql)
        Return dt
    End Function
    ''' <summary>
    ''' Loads the stored summary values for the current hospital number by scanning the grid rows
    ''' and matching column 1. If several rows match, the last match's values remain in the boxes.
    ''' The raw readings are not restored, only the score boxes and the date.
    ''' </summary>
    Private Sub xianshi()
        Dim q As Integer = DataGridView2.Rows.Count
        For q = 0 To DataGridView2.Rows.Count - 1
            If DataGridView2.Rows(q).Cells(1).Value = ZyhTB.Text Then
                DateTimePicker1.Value = DataGridView2.Rows(q).Cells(2).Value
                NlfTB.Text = DataGridView2.Rows(q).Cells(3).Value
                ApsTB.Text = DataGridView2.Rows(q).Cells(4).Value
                ChsTB.Text = DataGridView2.Rows(q).Cells(5).Value
                TextBox1.Text = DataGridView2.Rows(q).Cells(6).Value
                TextBox2.Text = DataGridView2.Rows(q).Cells(7).Value
            End If
        Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles CxButton.Click

        APACHE_II评分查询.Show()

    End Sub

    ''' <summary>
    ''' Maps age in years to points: under 45 gives 0, 45–54 gives 2, 55–64 gives 3, 65–74 gives 5,
    ''' and 75 and over gives 6. For example, "60" gives 3, and an empty box gives Val = 0, so 0
    ''' points.
    ''' </summary>
    Private Sub NlTB_TextChanged(sender As Object, e As EventArgs) Handles NlTB.TextChanged
        nl = Val(NlTB.Text)
        If nl < 45 Then
            nl = 0
        ElseIf nl >= 45 And nl < 55 Then
            nl = 2
        ElseIf nl >= 55 And nl < 65 Then
            nl = 3
        ElseIf nl >= 65 And nl < 75 Then
            nl = 5
        Else
            nl = 6
        End If
        NlfTB.Text = nl
    End Sub

    ''' <summary>
    ''' Sends the total score (TextBox1) and the TextBox5 value back into the 数据录入 form, then
    ''' closes. It refuses when either TextBox1 or TextBox2 is empty.
    ''' </summary>
    Private Sub FhButton_Click(sender As Object, e As EventArgs) Handles FhButton.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            MsgBox("未进行评分！", MsgBoxStyle.Exclamation, "消息框")
        Else
            数据录入.TextBox4.Text = TextBox1.Text
            数据录入.TextBox5.Text = TextBox5.Text
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Adds up the points of all components. GCS enters as 15 minus the three component scores, so
    ''' a full GCS of 4+5+6 adds 0 and a GCS of 3 adds 12. When no GCS part has been selected, all
    ''' three are 0 and the bare 15 is taken back out. Otherwise an untouched GCS would add 15
    ''' points.
    ''' </summary>
    Private Sub Sumaps()
        APS = T + MAP + P + R + PaO2 + DO2 + Na + PH + HCO3 + K + Cr + HCT + WBC + 15 - GCS1 - GCS2 - GCS3
        If GCS1 = 0 And GCS2 = 0 And GCS3 = 0 Then
            ApsTB.Text = APS - 15
        Else
            ApsTB.Text = APS
        End If
    End Sub
    ''' <summary>
    ''' The first branch also catches an empty box, so clearing a reading drops its points to 0
    ''' rather than scoring Val("") = 0 as an extreme value. The other handlers below use the same
    ''' rule.
    ''' </summary>
    Private Sub TTB_TextChanged(sender As Object, e As EventArgs) Handles TTB.TextChanged
        T = Val(TTB.Text)
        If T >= 36 And T <= 38.4 Or TTB.Text = "" Then
            T = 0
        ElseIf T >= 34 And T <= 35.9 Or T >= 38.5 And T <= 38.9 Then
            T = 1
        ElseIf T >= 32 And T <= 33.9 Then
            T = 2
        ElseIf T >= 30 And T <= 31.9 Or T >= 39 And T <= 40.9 Then
            T = 3
        Else
            T = 4
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' Derives mean arterial pressure as (SBP + 2·DBP)/3 and writes it into MapTB. That write fires
    ''' MapTB_TextChanged, which does the scoring, so this handler does not call Sumaps itself.
    ''' </summary>
    Private Sub SbpTB_TextChanged(sender As Object, e As EventArgs) Handles DbpTB.TextChanged, SbpTB.TextChanged
        SBP = Val(SbpTB.Text)
        DBP = Val(DbpTB.Text)
        MAP = (SBP + DBP * 2) / 3
        ' Averages the value rounded to two places after a ±0.01 nudge. For example, SBP 120 and
        ' DBP 80 give 93.333…, rounded 93.34 and 93.32, averaged to 93.33.
        MAP = (Math.Round(MAP + 0.01, 2) + Math.Round(MAP - 0.01, 2)) / 2
        MapTB.Text = MAP
    End Sub
    ''' <summary>
    ''' Also runs when MAP is typed in directly rather than derived. Either way the text is re-read
    ''' and turned into 0, 2, 3 or 4 points.
    ''' </summary>
    Private Sub MapTB_TextChanged(sender As Object, e As EventArgs) Handles MapTB.TextChanged
        MAP = Val(MapTB.Text)
        If MAP >= 70 And MAP < 110 Or MapTB.Text = "" Then
            MAP = 0
        ElseIf MAP >= 50 And MAP < 70 Or MAP >= 110 And MAP < 130 Then
            MAP = 2
        ElseIf MAP >= 130 And MAP < 160 Then
            MAP = 3
        Else
            MAP = 4
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' Scores heart rate in symmetric bands around 70–109. A rate of 120 falls in 110–139, so it
    ''' gives 2 points.
    ''' </summary>
    Private Sub PTB_TextChanged(sender As Object, e As EventArgs) Handles PTB.TextChanged
        P = Val(PTB.Text)
        If P >= 70 And P <= 109 Or PTB.Text = "" Then
            P = 0
        ElseIf P >= 55 And P <= 69 Or P >= 110 And P <= 139 Then
            P = 2
        ElseIf P >= 40 And P <= 54 Or P >= 140 And P <= 179 Then
            P = 3
        Else
            P = 4
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' Respiratory rate bands are asymmetric. 10–11 and 25–34 give 1, 6–9 gives 2, 35–49 gives 3,
    ''' and anything else gives 4, for example 50 or 5.
    ''' </summary>
    Private Sub RTB_TextChanged(sender As Object, e As EventArgs) Handles RTB.TextChanged
        R = Val(RTB.Text)
        If R >= 12 And R <= 24 Or RTB.Text = "" Then
            R = 0
        ElseIf R >= 25 And R <= 34 Or R >= 10 And R <= 11 Then
            R = 1
        ElseIf R >= 6 And R <= 9 Then
            R = 2
        ElseIf R >= 35 And R <= 49 Then
            R = 3
        Else
            R = 4
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' pH and HCO3 are alternatives. A non-empty pH clears the HCO3 box, and that box's handler
    ''' then sees empty text, scores HCO3 as 0, and does not clear pH back. The `&lt;&gt; ""` check
    ''' is what stops the two handlers from clearing each other in a loop.
    ''' </summary>
    Private Sub PhTB_TextChanged(sender As Object, e As EventArgs) Handles PhTB.TextChanged
        PH = Val(PhTB.Text)
        If PH >= 0 And PhTB.Text <> "" Then
            Hco3TB.Text = ""
        End If
        If PH >= 7.33 And PH < 7.5 Or PhTB.Text = "" Then
            PH = 0
        ElseIf PH >= 7.5 And PH < 7.6 Then
            PH = 1
        ElseIf PH >= 7.25 And PH < 7.33 Then
            PH = 2
        ElseIf PH >= 7.15 And PH < 7.25 Or PH >= 7.6 And PH < 7.7 Then
            PH = 3
        Else
            PH = 4
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' Mirror of the pH handler. Entering HCO3 clears pH, so only one of the two ever contributes
    ''' points.
    ''' </summary>
    Private Sub Hco3TB_TextChanged(sender As Object, e As EventArgs) Handles Hco3TB.TextChanged
        HCO3 = Val(Hco3TB.Text)
        If HCO3 >= 0 And Hco3TB.Text <> "" Then
            PhTB.Text = ""
        End If
        If HCO3 >= 22 And HCO3 < 32 Or Hco3TB.Text = "" Then
            HCO3 = 0
        ElseIf HCO3 >= 32 And HCO3 < 41 Then
            HCO3 = 1
        ElseIf HCO3 >= 18 And HCO3 < 22 Then
            HCO3 = 2
        ElseIf HCO3 >= 15 And HCO3 < 18 Or HCO3 >= 41 And HCO3 < 52 Then
            HCO3 = 3
        Else
            HCO3 = 4
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' PaO2 and DO2 exclude each other in the same way as pH and HCO3. PaO2 above 70 scores 0,
    ''' 61–70 scores 1, 55–60.x scores 3, and lower values score 4.
    ''' </summary>
    Private Sub Pao2TB_TextChanged(sender As Object, e As EventArgs) Handles Pao2TB.TextChanged
        PaO2 = Val(Pao2TB.Text)
        If PaO2 >= 0 And Pao2TB.Text <> "" Then
            Do2TB.Text = ""
        End If
        If PaO2 > 70 Or Pao2TB.Text = "" Then
            PaO2 = 0
        ElseIf PaO2 >= 61 And PaO2 <= 70 Then
            PaO2 = 1
        ElseIf PaO2 >= 55 And PaO2 < 61 Then
            PaO2 = 3
        Else
            PaO2 = 4
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' DO2 scores upward with the value. Under 200 gives 0, 200–349 gives 2, 350–499 gives 3, and
    ''' 500 or more gives 4.
    ''' </summary>
    Private Sub Do2TB_TextChanged(sender As Object, e As EventArgs) Handles Do2TB.TextChanged
        DO2 = Val(Do2TB.Text)
        If DO2 >= 0 And Do2TB.Text <> "" Then
            Pao2TB.Text = ""
        End If
        If DO2 < 200 Or Do2TB.Text = "" Then
            DO2 = 0
        ElseIf DO2 >= 200 And DO2 < 350 Then
            DO2 = 2
        ElseIf DO2 >= 350 And DO2 < 500 Then
            DO2 = 3
        Else
            DO2 = 4
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' Sodium bands widen outward from 130–149. For example, 152 gives 1, 125 gives 2, 115 gives 3,
    ''' and 110 or 180 gives 4.
    ''' </summary>
    Private Sub NaTB_TextChanged(sender As Object, e As EventArgs) Handles NaTB.TextChanged
        Na = Val(NaTB.Text)
        If Na >= 130 And Na < 150 Or NaTB.Text = "" Then
            Na = 0
        ElseIf Na >= 150 And Na < 155 Then
            Na = 1
        ElseIf Na >= 155 And Na < 160 Or Na >= 120 And Na < 130 Then
            Na = 2
        ElseIf Na >= 160 And Na < 180 Or Na >= 111 And Na < 120 Then
            Na = 3
        Else
            Na = 4
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' Potassium: 3.5–5.4 gives 0, 3–3.4 or 5.5–5.9 gives 1, 2.5–2.9 gives 2, 6–6.9 gives 3, and
    ''' anything else gives 4.
    ''' </summary>
    Private Sub KTB_TextChanged(sender As Object, e As EventArgs) Handles KTB.TextChanged
        K = Val(KTB.Text)
        If K >= 3.5 And K < 5.5 Or KTB.Text = "" Then
            K = 0
        ElseIf K >= 3 And K < 3.5 Or K >= 5.5 And K < 6 Then
            K = 1
        ElseIf K >= 2.5 And K < 3 Then
            K = 2
        ElseIf K >= 6 And K < 7 Then
            K = 3
        Else
            K = 4
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' Creatinine points come from the same bands in both branches. With the ARF box ticked they
    ''' are doubled, so 200 scores 3, or 6 with ARF. Any non-negative value, including an empty box,
    ''' enables the ARF box.
    ''' </summary>
    Private Sub CrTB_TextChanged(sender As Object, e As EventArgs) Handles CrTB.TextChanged
        Cr = Val(CrTB.Text)
        If Cr >= 0 Then
            ArfCB.Enabled = True
        End If
        If ArfCB.Checked = True Then
            If Cr >= 53 And Cr < 128 Or CrTB.Text = "" Then
                Cr = 0
            ElseIf Cr < 53 Or Cr >= 128 And Cr < 172 Then
                Cr = 2
            ElseIf Cr >= 172 And Cr < 305 Then
                Cr = 3
            Else
                Cr = 4
            End If
            Cr = Cr * 2
        ElseIf ArfCB.Checked = False Then
            If Cr >= 53 And Cr < 128 Or CrTB.Text = "" Then
                Cr = 0
            ElseIf Cr < 53 Or Cr >= 128 And Cr < 172 Then
                Cr = 2
            ElseIf Cr >= 172 And Cr < 305 Then
                Cr = 3
            Else
                Cr = 4
            End If
        Else
            Cr = Cr
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' Doubles or halves the creatinine points already held in Cr instead of re-reading CrTB. This
    ''' keeps Cr consistent only because the value held always matches the box's current state.
    ''' </summary>
    Private Sub ArfCB_CheckedChanged(sender As Object, e As EventArgs) Handles ArfCB.CheckedChanged
        If ArfCB.Checked = True Then
            Cr = Cr * 2
        Else
            Cr = Cr / 2
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' White cell count: 3–14.9 gives 0, 15–19.9 gives 1, 20–39.9 or 1–2.9 gives 2, and anything
    ''' else gives 4. No band gives 3 points.
    ''' </summary>
    Private Sub WbcTB_TextChanged(sender As Object, e As EventArgs) Handles WbcTB.TextChanged
        WBC = Val(WbcTB.Text)
        If WBC >= 3 And WBC < 15 Or WbcTB.Text = "" Then
            WBC = 0
        ElseIf WBC >= 15 And WBC < 20 Then
            WBC = 1
        ElseIf WBC >= 20 And WBC < 40 Or WBC >= 1 And WBC < 3 Then
            WBC = 2
        Else
            WBC = 4
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' Haematocrit: 30–45.9 gives 0, 46–49.9 gives 1, 20–29.9 or 50–59.9 gives 2, and anything else
    ''' gives 4.
    ''' </summary>
    Private Sub HctTB_TextChanged(sender As Object, e As EventArgs) Handles HCTTB.TextChanged
        HCT = Val(HCTTB.Text)
        If HCT >= 30 And HCT < 46 Or HCTTB.Text = "" Then
            HCT = 0
        ElseIf HCT >= 46 And HCT < 50 Then
            HCT = 1
        ElseIf HCT >= 20 And HCT < 30 Or HCT >= 50 And HCT < 60 Then
            HCT = 2
        Else
            HCT = 4
        End If
        Call Sumaps()
    End Sub
    ''' <summary>
    ''' The eye-opening score is the list position plus one, so the first item is 1. The APS is
    ''' recomputed inline with the same formula as Sumaps and shown at once.
    ''' </summary>
    Private Sub GCS1ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GCS1ComboBox.SelectedIndexChanged
        GCS1 = GCS1ComboBox.SelectedIndex + 1
        GCSE = GCS1ComboBox.SelectedItem
        APS = T + MAP + P + R + PaO2 + DO2 + Na + PH + HCO3 + K + Cr + HCT + WBC + 15 - GCS1 - GCS2 - GCS3
        ApsTB.Text = APS
    End Sub
    ''' <summary>
    ''' Verbal response works like the eye combo, with its score in GCS2 and its text in GCSV.
    ''' </summary>
    Private Sub GCS2ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GCS2ComboBox.SelectedIndexChanged
        GCS2 = GCS2ComboBox.SelectedIndex + 1
        GCSV = GCS2ComboBox.SelectedItem
        APS = T + MAP + P + R + PaO2 + DO2 + Na + PH + HCO3 + K + Cr + HCT + WBC + 15 - GCS1 - GCS2 - GCS3
        ApsTB.Text = APS
    End Sub
    ''' <summary>
    ''' Motor response works like the eye combo, with its score in GCS3 and its text in GCSM.
    ''' </summary>
    Private Sub GCS3ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GCS3ComboBox.SelectedIndexChanged
        GCS3 = GCS3ComboBox.SelectedIndex + 1
        GCSM = GCS3ComboBox.SelectedItem
        APS = T + MAP + P + R + PaO2 + DO2 + Na + PH + HCO3 + K + Cr + HCT + WBC + 15 - GCS1 - GCS2 - GCS3
        ApsTB.Text = APS
    End Sub
    ''' <summary>
    ''' Shared by all five chronic-disease boxes. Ticking any of them enables the two
    ''' surgical-status boxes and sets the chronic points: 2 when Ss1CB is ticked, otherwise 5.
    ''' Clearing all five resets to 0.
    ''' </summary>
    Private Sub Mxb1CB_CheckedChanged(sender As Object, e As EventArgs) Handles Mxb1CB.CheckedChanged, Mxb2CB.CheckedChanged, Mxb3CB.CheckedChanged, Mxb4CB.CheckedChanged, Mxb5CB.CheckedChanged
        If Mxb1CB.Checked = True Or Mxb2CB.Checked = True Or Mxb3CB.Checked = True Or Mxb4CB.Checked = True Or Mxb5CB.Checked = True Then
            If Ss1CB.Enabled = False And Ss2CB.Enabled = False Then
                Ss1CB.Enabled = True
                Ss2CB.Enabled = True
            End If
            If Ss1CB.Checked = True Then
                ChsTB.Text = 2
            Else
                ChsTB.Text = 5

            End If
        Else
            ' These unchecks fire Ss1CB_CheckedChanged, which re-enables the boxes and writes 5.
            ' The disabling and the 0 must therefore come after them, or the handler would leave
            ' the wrong state.
            Ss1CB.Checked = False
            Ss2CB.Checked = False
            Ss1CB.Enabled = False
            Ss2CB.Enabled = False
            ChsTB.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Shared by both surgical-status boxes. Ticking one disables the other, so they act as a pair
    ''' of exclusive choices. The chronic points follow Ss1CB only: 2 when it is ticked, 5
    ''' otherwise.
    ''' </summary>
    Private Sub Ss1CB_CheckedChanged(sender As Object, e As EventArgs) Handles Ss1CB.CheckedChanged, Ss2CB.CheckedChanged
        If Ss1CB.Checked = True Then
            Ss2CB.Enabled = False
            ChsTB.Text = 2
        Else
            Ss2CB.Enabled = True
            ChsTB.Text = 5
        End If
        If Ss2CB.Checked = True Then
            Ss1CB.Enabled = False
        Else
            Ss1CB.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Total = age points + APS + chronic points. An empty chronic box counts as Val("") = 0. For
    ''' example, 3 + 12 + 5 gives 20. The chronic box is then set to 0 if it was empty, so saving
    ''' and printing show a number.
    ''' </summary>
    Private Sub PfButton_Click(sender As Object, e As EventArgs) Handles PfButton.Click
        If NlfTB.Text = "" Or ApsTB.Text = "" Then
            MsgBox("请输入年龄 或/且 行APS评分", MsgBoxStyle.Exclamation, "消息框")
        Else
            TextBox1.Text = Val(NlfTB.Text) + Val(ApsTB.Text) + Val(ChsTB.Text)
            If ChsTB.Text = "" Then
                ChsTB.Text = 0
            End If
        End If
    End Sub

    Private Sub RButton_Click(sender As Object, e As EventArgs) Handles RButton.Click
        If TextBox1.Text <> "" Then
            APACHE评分2.Show()
        Else
            MsgBox("请先进行评分", MsgBoxStyle.Exclamation, "消息框")
        End If
    End Sub

    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        APACHE_II评分查询.Show()
    End Sub

    ''' <summary>
    ''' Limits the numeric boxes to digits, backspace (Chr(8)), a single decimal point, and a
    ''' leading minus sign accepted only while the box is empty. A second "." is rejected by
    ''' checking the box's current text.
    ''' </summary>
    Private Sub NlTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles HctTB.KeyPress, PTB.KeyPress, PhTB.KeyPress, KTB.KeyPress,
        HCO3TB.KeyPress, Do2TB.KeyPress, CrTB.KeyPress, Pao2TB.KeyPress, Hco3TB.KeyPress, DbpTB.KeyPress, NlTB.KeyPress, WbcTB.KeyPress,
        RTB.KeyPress, NaTB.KeyPress, TTB.KeyPress, SbpTB.KeyPress, TextBox1.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Chr(8) Then
            If e.KeyChar = "." And InStr(CType(sender, TextBox).Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            If e.KeyChar = "-" And CType(sender, TextBox).Text = "" Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Requires at least a name or a hospital number, plus a value in TextBox2. The button caption
    ''' then selects the insert path (Yanzheng) or the update path (GX).
    ''' </summary>
    Private Sub BcButton_Click(sender As Object, e As EventArgs) Handles BcButton.Click
        If XmTB.Text = "" And ZyhTB.Text = "" Then
            MsgBox("请输入姓名、住院号!", MsgBoxStyle.Exclamation, "消息框")
        ElseIf TextBox2.Text = "" Then
            MsgBox("请先进行评分及R值计算，否则无法保存/更新!", MsgBoxStyle.Exclamation, "消息框")
        Else
            If BcButton.Text = "保存" Then
                Call Yanzheng(ZyhTB.Text)
            Else
                Call GX()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a '...' SQL literal. For example,
    ''' O'Neil becomes O''Neil. Every user-typed value in the INSERT and UPDATE goes through it.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function
    ''' <summary>
    ''' Inserts a new record and returns True. It returns False without inserting when the
    ''' registration checkbox is off and 基本信息 already has 10 or more rows, or when the hospital
    ''' number already exists in APACHE评分.
    ''' </summary>
    Function Yanzheng(ByVal str As String) As Boolean
        ' The flag fields are refreshed from the checkboxes right before building the SQL. They
        ' hold only "是" or "", which is why they are concatenated without SqlText.
        If ArfCB.Checked = True Then
            ARF = "是"
        Else
            ARF = ""
        End If
        If Mxb1CB.Checked = True Then
            mxb1 = "是"
        Else
            mxb1 = ""
        End If
        If Mxb2CB.Checked = True Then
            mxb2 = "是"
        Else
            mxb2 = ""
        End If
        If Mxb3CB.Checked = True Then
            mxb3 = "是"
        Else
            mxb3 = ""
        End If
        If Mxb4CB.Checked = True Then
            mxb4 = "是"
        Else
            mxb4 = ""
        End If
        If Mxb5CB.Checked = True Then
            mxb5 = "是"
        Else
            mxb5 = ""
        End If
        If Ss1CB.Checked = True Then
            ss1 = "是"
        Else
            ss1 = ""
        End If
        If Ss2CB.Checked = True Then
            ss2 = "是"
        Else
            ss2 = ""
        End If
        Dim sql10 As String = "SELECT * FROM 基本信息 "
        Dim dt10 As DataTable = DBOperation.DBOperate(sql10)
        If dt10.Rows.Count >= 10 And Form1.BBCheckBox.Checked = False Then
            MsgBox("未注册版本，无法保存超过10条记录", MsgBoxStyle.Exclamation, "消息框")
            Return False
        End If

        Dim sql5 As String = "SELECT * FROM APACHE评分 WHERE 住院号='" & SqlText(str) & "'"
        Dim dt5 As DataTable = DBOperation2.DBOperate(sql5)
        If dt5.Rows.Count >= 1 Then
            MsgBox("你输入的住院号已经存在，如果该患者多次住院，建议住院号后+02标示为第2次住院", MsgBoxStyle.Exclamation, "消息框")
            Return False
        Else
            ' The column list and the VALUES list are matched by position, so adding or moving a
            ' column means editing both in the same order. The date is stored as yyyy/MM/dd text.
            Dim sql3 As String = "INSERT INTO APACHE评分(姓名,住院号,年龄,床号,评估日期,年龄分,APS分,CHS分," & vbCrLf &
                "评分,R值,T,SBP,DBP,MAP,P,R,PH,HCO3,PAO2,DO2,Na,K,Cr,ARF,WBC,HCT,睁眼反应,语言反应,肢体动作," & vbCrLf &
                "严重心血管系统疾病,严重呼吸系统疾病,严重肝脏疾病,严重肾脏疾病,严重免疫功能障碍," & vbCrLf &
                "择期手术后,未行手术或择期手术后,是否手术患者,选择的疾病) VALUES('" & SqlText(XmTB.Text) & "','" & SqlText(str) & "'," & vbCrLf &
                                                                    "'" & SqlText(NlTB.Text) & "','" & SqlText(ChTB.Text) & "','" & DateTimePicker1.Value.ToString("yyyy/MM/dd") & "', '" & SqlText(NlfTB.Text) & "','" & SqlText(ApsTB.Text) & "','" & SqlText(ChsTB.Text) & "'," & vbCrLf &
                 "'" & SqlText(TextBox1.Text) & "','" & SqlText(TextBox5.Text) & "','" & SqlText(TTB.Text) & "','" & SqlText(SbpTB.Text) & "','" & SqlText(DbpTB.Text) & "','" & SqlText(MapTB.Text) & "'," & vbCrLf &
                "'" & SqlText(PTB.Text) & "','" & SqlText(RTB.Text) & "','" & SqlText(PhTB.Text) & "','" & SqlText(Hco3TB.Text) & "','" & SqlText(Pao2TB.Text) & "','" & SqlText(Do2TB.Text) & "','" & SqlText(NaTB.Text) & "','" & SqlText(KTB.Text) & "','" & SqlText(CrTB.Text) & "','" & ARF & "'," & vbCrLf &
                                                                       "'" & SqlText(WbcTB.Text) & "','" & SqlText(HCTTB.Text) & "','" & SqlText(GCSE) & "','" & SqlText(GCSV) & "','" & SqlText(GCSM) & "'," & vbCrLf &
                                                                       "'" & mxb1 & "','" & mxb2 & "','" & mxb3 & "','" & mxb4 & "','" & mxb5 & "','" & ss1 & "','" & ss2 & "','" & SqlText(TextBox3.Text) & "','" & SqlText(TextBox4.Text) & "')"
            Dim dt3 As DataTable = DBOperation2.DBOperate(sql3)
            MsgBox("保存成功", MsgBoxStyle.Exclamation, "消息框")
            Return True
        End If

    End Function
    ''' <summary>
    ''' Overwrites every column of the record whose hospital number matches ZyhTB, then clears the
    ''' form and shows the query window with reloaded data. It performs no duplicate or record-count
    ''' check.
    ''' </summary>
    Private Sub GX()
        If ArfCB.Checked = True Then
            ARF = "是"
        Else
            ARF = ""
        End If
        If Mxb1CB.Checked = True Then
            mxb1 = "是"
        Else
            mxb1 = ""
        End If
        If Mxb2CB.Checked = True Then
            mxb2 = "是"
        Else
            mxb2 = ""
        End If
        If Mxb3CB.Checked = True Then
            mxb3 = "是"
        Else
            mxb3 = ""
        End If
        If Mxb4CB.Checked = True Then
            mxb4 = "是"
        Else
            mxb4 = ""
        End If
        If Mxb5CB.Checked = True Then
            mxb5 = "是"
        Else
            mxb5 = ""
        End If
        If Ss1CB.Checked = True Then
            ss1 = "是"
        Else
            ss1 = ""
        End If
        If Ss2CB.Checked = True Then
            ss2 = "是"
        Else
            ss2 = ""
        End If
        ' The UPDATE sets flags the same way as Yanzheng. Its WHERE clause uses the hospital
        ' number from the form, so changing ZyhTB before updating targets a different record.
        Dim sql4 As String = "SELECT * FROM APACHE评分"
        Dim dt4 As DataTable = DBOperation2.DBOperate(sql4)
        Dim sql2 As String = "UPDATE APACHE评分 SET 姓名='" & SqlText(XmTB.Text) & "',住院号='" & SqlText(ZyhTB.Text) & "',年龄 ='" & SqlText(NlTB.Text) & "',床号 ='" & SqlText(ChTB.Text) & "',评估日期 ='" & DateTimePicker1.Value.ToString("yyyy/MM/dd") & "',
年龄分 ='" & SqlText(NlfTB.Text) & "',APS分 ='" & SqlText(ApsTB.Text) & "',CHS分='" & SqlText(ChsTB.Text) & "',评分 ='" & SqlText(TextBox1.Text) & "',R值 ='" & SqlText(TextBox5.Text) & "',
T ='" & SqlText(TTB.Text) & "',SBP ='" & SqlText(SbpTB.Text) & "',DBP='" & SqlText(DbpTB.Text) & "',MAP ='" & SqlText(MapTB.Text) & "',P='" & SqlText(PTB.Text) & "',R ='" & SqlText(RTB.Text) & "',
PH ='" & SqlText(PhTB.Text) & "',HCO3 ='" & SqlText(Hco3TB.Text) & "',PAO2 ='" & SqlText(Pao2TB.Text) & "',DO2 ='" & SqlText(Do2TB.Text) & "',Na ='" & SqlText(NaTB.Text) & "',K ='" & SqlText(KTB.Text) & "',Cr ='" & SqlText(CrTB.Text) & "',ARF ='" & ARF & "',
WBC ='" & SqlText(WbcTB.Text) & "',HCT ='" & SqlText(HCTTB.Text) & "',睁眼反应 ='" & SqlText(GCSE) & "',语言反应 ='" & SqlText(GCSV) & "',肢体动作 ='" & SqlText(GCSM) & "',
严重心血管系统疾病 ='" & mxb1 & "',严重呼吸系统疾病 ='" & mxb2 & "',严重肝脏疾病 ='" & mxb3 & "',严重肾脏疾病 ='" & mxb4 & "',严重免疫功能障碍 ='" & mxb5 & "',
择期手术后 ='" & ss1 & "',未行手术或择期手术后 ='" & ss2 & "',是否手术患者='" & SqlText(TextBox3.Text) & "',选择的疾病 ='" & SqlText(TextBox4.Text) & "' WHERE 住院号='" & SqlText(ZyhTB.Text) & "'"
        Dim dt2 As DataTable = DBOperation2.DBOperate(sql2)
        MsgBox("更新成功", MsgBoxStyle.Exclamation, "消息框")
        ' Each cleared box fires its TextChanged handler, so the component points fall back to 0
        ' as the form is reset.
        XmTB.Text = ""
        ZyhTB.Text = ""
        NlTB.Text = ""
        ChTB.Text = ""
        DateTimePicker1.Value = Now
        NlfTB.Text = ""
        ApsTB.Text = ""
        ChsTB.Text = ""
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TTB.Text = ""
        SbpTB.Text = ""
        DbpTB.Text = ""
        ' MapTB is cleared after SBP and DBP because their handler writes a computed MAP back into
        ' it. Clearing it earlier would leave a number behind.
        MapTB.Text = ""
        PTB.Text = ""
        RTB.Text = ""
        PhTB.Text = ""
        Hco3TB.Text = ""
        Pao2TB.Text = ""
        Do2TB.Text = ""
        NaTB.Text = ""
        KTB.Text = ""
        CrTB.Text = ""
        ArfCB.Enabled = False
        ArfCB.Checked = False
        WbcTB.Text = ""
        HCTTB.Text = ""
        ' Assigning an item not in the lists leaves the combos with no selection. The GCS handlers
        ' then store 0 scores.
        GCS1ComboBox.SelectedItem = ""
        GCS2ComboBox.SelectedItem = ""
        GCS3ComboBox.SelectedItem = ""
        Mxb1CB.Checked = False
        Mxb2CB.Checked = False
        Mxb3CB.Checked = False
        Mxb4CB.Checked = False
        Mxb5CB.Checked = False
        Ss1CB.Checked = False
        Ss1CB.Enabled = False
        Ss2CB.Checked = False
        Ss2CB.Enabled = False
        ' Shows the query window and rebinds its grid through its own LoadClass, so the updated
        ' row is visible there.
        APACHE_II评分查询.Show()
        APACHE_II评分查询.DataGridView1.DataSource = APACHE_II评分查询.LoadClass()
        Me.Visible = True
    End Sub


    ''' <summary>
    ''' Fills the template with raw readings in column C and their points in column D (rows 6–22).
    ''' Age and chronic conditions go in columns F–H, and totals go in rows 25–26. The sheet is then
    ''' shown in a print preview. An empty reading leaves its points cell blank instead of printing
    ''' 0.
    ''' </summary>
    Private Sub DyButton_Click(sender As Object, e As EventArgs) Handles DyButton.Click
        If Drawing.Printing.PrinterSettings.InstalledPrinters.Count <= 0 Then
            MsgBox("当前系统未安装打印，无法使用打印功能", MsgBoxStyle.Exclamation, "提示")
        Else

            Dim sheet = Grid.CurrentWorksheet
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("A1"), YyTB.Text)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("B3"), XmTB.Text)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("E3"), ZyhTB.Text)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("G3"), NlTB.Text & "岁")
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("I3"), ChTB.Text)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C6"), TTB.Text)
            If TTB.Text = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D6"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D6"), T)
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C7"), MapTB.Text)
            If MapTB.Text = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D7"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D7"), MAP)
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C8"), PTB.Text)
            If PTB.Text = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D8"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D8"), P)
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C9"), RTB.Text)
            If RTB.Text = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D9"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D9"), R)
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C10"), PhTB.Text)
            If PhTB.Text = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D10"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D10"), PH)
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C11"), Hco3TB.Text)
            If Hco3TB.Text = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D11"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D11"), HCO3)
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C12"), Pao2TB.Text)
            If Pao2TB.Text = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D12"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D12"), PaO2)
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C13"), Do2TB.Text)
            If Do2TB.Text = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D13"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D13"), DO2)
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C14"), NaTB.Text)
            If NaTB.Text = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D14"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D14"), Na)
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C15"), KTB.Text)
            If KTB.Text = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D15"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D15"), K)
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C16"), CrTB.Text)

            ' With ARF ticked, Cr holds doubled points. Printing half in both D16 and D17 shows
            ' the base creatinine score on each row. For example, Cr 200 gives 6 points, so 3 and
            ' 3 are printed.
            If ArfCB.Checked = True Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D16"), Cr / 2)
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("C17"), ArfCB.Text)
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D17"), Cr / 2)
            Else
                If CrTB.Text = "" Then
                    sheet.SetCellData(New unvell.ReoGrid.CellPosition("D16"), "")
                Else
                    sheet.SetCellData(New unvell.ReoGrid.CellPosition("D16"), Cr)
                End If
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("C17"), "")
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D17"), "")
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C18"), WbcTB.Text)
            If WbcTB.Text = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D18"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D18"), WBC)
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C19"), HCTTB.Text)
            If HCTTB.Text = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D19"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D19"), HCT)
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C20"), GCSE)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C21"), GCSV)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C22"), GCSM)
            ' GCS points are blanked when no item text was chosen, which matches the combos
            ' holding 0 in that case.
            If GCSE = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D20"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D20"), GCS1)
            End If
            If GCSV = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D21"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D21"), GCS2)
            End If
            If GCSM = "" Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D22"), "")
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("D22"), GCS3)
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("F6"), NlTB.Text)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("G6"), NlfTB.Text)
            If Mxb1CB.Checked = True Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F10"), Mxb1CB.Text)
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F10"), "")
            End If
            If Mxb2CB.Checked = True Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F11"), Mxb2CB.Text)
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F11"), "")
            End If
            If Mxb3CB.Checked = True Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F12"), Mxb3CB.Text)
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F12"), "")
            End If
            If Mxb4CB.Checked = True Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F13"), Mxb4CB.Text)
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F13"), "")
            End If
            If Mxb5CB.Checked = True Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F14"), Mxb5CB.Text)
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F14"), "")
            End If
            If Ss1CB.Checked = True Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F16"), Ss1CB.Text)
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F16"), "")
            End If
            If Ss2CB.Checked = True Then
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F17"), Ss2CB.Text)
            Else
                sheet.SetCellData(New unvell.ReoGrid.CellPosition("F17"), "")
            End If
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("H10"), ChsTB.Text)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("F20"), TextBox3.Text)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("F21"), TextBox4.Text)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C25"), ApsTB.Text)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("E25"), NlfTB.Text)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("C26"), ChsTB.Text)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("G25"), TextBox1.Text)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("G26"), TextBox2.Text)
            sheet.SetCellData(New unvell.ReoGrid.CellPosition("G28"), DateTimePicker1.Value.ToString("yyyy/MM/dd"))

            Dim pp = sheet.CreatePrintSession()
            Dim ppp As New PrintPreviewDialog()
            ' Limits printing to the 29 × 29 block starting at A1, which covers every cell written
            ' above, including G28.
            sheet.PrintableRange = New unvell.ReoGrid.RangePosition(0, 0, 29, 29)
            ppp.Document = pp.PrintDocument

            ' The preview is modal and owned by this form, and it is disposed right after closing.
            ' A new dialog and print session are created on each click.
            ppp.SetBounds(0, 0, 1024, 1080)
            ppp.PrintPreviewControl.Zoom = 1
            ppp.ShowDialog(Me)
            ppp.Dispose()
        End If
    End Sub
End Class
End Namespace
