' Scores an APACHE-style severity assessment on one page, then saves, updates, prints or returns
' the result. Each entry handler rescores its input into shared fields and rewrites the APS sum:
' age points go into nl, physiology points into T through HCT, and GCS picks into GCS1 to GCS3.
' The chronic-health boxes set ChsTB, and the score button adds age, APS and chronic points into
' ZfTB. Saving needs that total and a filled RzTB; BcButton's caption picks between inserting a
' new row keyed by a time stamp and updating the row whose 时间戳 is in HC3TB. Fk clears the form
' afterwards, DyButton fills a ReoGrid print template from the same fields, and FhButton copies
' the total and R value into the 录入 form that opened the page.
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Print
Imports System.Drawing.Printing

Namespace Sunny.UI.Demo
Partial Public Class APACHE
    Inherits UIPage
    Private 录入 As 录入
    ''' <summary>
    ''' SBP and DBP hold the raw pressures, but T through HCT each hold the points of their value.
    ''' GCS1 to GCS3 hold the 1-based positions of the eye, verbal and motor choices, and APS holds
    ''' the combined sum shown in ApsTB.
    ''' </summary>
    Dim T, SBP, DBP, MAP, P, R, PH, HCO3, PaO2, DO2, Na, K, Cr, WBC, HCT, GCS1, GCS2, GCS3, APS As Double
    ''' <summary>
    ''' Text kept for saving. ARF and the mxb and ss flags are "是" for a checked box and empty
    ''' otherwise, and they are refilled just before each insert or update. GCSE, GCSV and GCSM hold
    ''' the chosen GCS item texts.
    ''' </summary>
    Dim ARF, GCSE, GCSV, GCSM, mxb1, mxb2, mxb3, mxb4, mxb5, ss1, ss2 As String
    ''' <summary>
    ''' Both dialogs are built once per page and reopened by each ShowDialog call rather than
    ''' rebuilt.
    ''' </summary>
    Dim A2 As New Forms.A2(Me)
    Dim A3 As New Forms.A3(Me)
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' 录入 is set only by this constructor; FhButton_Click writes the scores back through it.
    ''' </summary>
    Public Sub New(ByVal form As 录入)
        InitializeComponent()
        录入 = form
    End Sub

    Friend WithEvents Ss2CB As UICheckBox
    Friend WithEvents Mxb3CB As UICheckBox
    Friend WithEvents Ss1CB As UICheckBox
    Friend WithEvents Mxb1CB As UICheckBox
    Friend WithEvents Mxb5CB As UICheckBox
    Friend WithEvents Mxb2CB As UICheckBox
    Friend WithEvents Mxb4CB As UICheckBox
    Friend WithEvents ApsTB As UITextBox
    Friend WithEvents GCS2CBB As UIComboBox
    Friend WithEvents GCS3CBB As UIComboBox
    Friend WithEvents GCS1CBB As UIComboBox
    Friend WithEvents HC1TB As UITextBox
    Friend WithEvents HC3TB As UITextBox
    Friend WithEvents YyTB As UITextBox
    Friend WithEvents RzTB As UITextBox
    ''' <summary>
    ''' Its caption doubles as the save mode: "保存" inserts a new row, and any other caption updates
    ''' the loaded one.
    ''' </summary>
    Friend WithEvents BcButton As UIButton
    ''' <summary>
    ''' Visible with the caption "返回" when the page should hand its scores back to 录入; any other
    ''' caption means update mode.
    ''' </summary>
    Friend WithEvents FhButton As UIButton
    Friend WithEvents ZfTB As UITextBox
    Friend WithEvents ChsTB As UITextBox
    Friend WithEvents Jb2TB As UITextBox
    Friend WithEvents Jb1TB As UITextBox

    ''' <summary>
    ''' Each load stamps the assessment date with the current time and copies YyTB's text from a
    ''' newly built Home; DyButton later prints that text at the top of the sheet.
    ''' </summary>
    Private Sub FrmAddClass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PgrqDTP.Value = Now
        Dim ss As New Home
        YyTB.Text = ss.YyTB.Text
        ' The trial label shows unless the registration box on the new Home is checked.
        If ss.BBCheckBox.Checked = False Then
            SybLB.Visible = True
            SybLB.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Holds the typed age first and then the age points that replace it. NlTB is outside the key
    ''' filter, and Val reads only the leading number, so "60岁" is read as 60.
    ''' </summary>
    Dim nl As Double
    Private Sub NlTB_TextChanged(sender As Object, e As EventArgs) Handles NlTB.TextChanged
        nl = Val(NlTB.Text)
        ' Bands: under 45 gives 0, 45 to 54.9 gives 2, 55 to 64.9 gives 3, 65 to 74.9 gives 5, and
        ' 75 or more gives 6. For example, 60 gives 3.
        If nl < 45 Then
            nl = 0
        ElseIf nl < 55 Then
            nl = 2
        ElseIf nl < 65 Then
            nl = 3
        ElseIf nl < 75 Then
            nl = 5
        Else
            nl = 6
        End If
        ' An emptied age box reads as 0 and still writes 0 here, so the score button's empty-age
        ' check only catches an age that was never typed.
        NlfTB.Text = nl
    End Sub

    ''' <summary>
    ''' MapTB is read-only: it shows (SBP + 2 × DBP) / 3 to two decimals, and writing it scores MAP.
    ''' With both pressures empty it is emptied, so MAP scores 0 as an empty value does. Example:
    ''' SBP 120 and DBP 80 give 93.33.
    ''' </summary>
    Private Sub SbpTB_TextChanged(sender As Object, e As EventArgs) Handles SbpTB.TextChanged, DbpTB.TextChanged
        ' Val treats an empty box as 0, so with only SBP 120 typed, MAP shows 40.
        SBP = Val(SbpTB.Text)
        DBP = Val(DbpTB.Text)
        If SbpTB.Text = "" And DbpTB.Text = "" Then
            MapTB.Text = ""
        Else
            MapTB.Text = Math.Round((SBP + DBP * 2) / 3, 2)
        End If
    End Sub

    ''' <summary>
    ''' Any physiology entry, or the ARF box, rescores every value from its text (Points) and sums
    ''' APS as the GCS handlers do. PaO2 (FiO2 under 50%) and A-aDO2 (FiO2 50% or more) exclude each
    ''' other: a value entered in one empties the other, and so do pH and serum HCO3 (scored when
    ''' there is no blood gas). A creatinine entry enables ARF, and ARF doubles the creatinine
    ''' points: 200 umol/L scores 3, or 6 with ARF.
    ''' </summary>
    Private Sub TTB_TextChanged(sender As Object, e As Object) Handles TTB.TextChanged, MapTB.TextChanged, PTB.TextChanged, RTB.TextChanged, PhTB.TextChanged, Hco3TB.TextChanged, Pao2TB.TextChanged, Do2TB.TextChanged, NaTB.TextChanged, KTB.TextChanged, CrTB.TextChanged, WbcTB.TextChanged, HCTTB.TextChanged, ArfCB.ValueChanged
        ' The APS sum below adds all four of these points. The emptied partner scores 0 through
        ' Points, so only the entered box of each pair counts. Clearing the partner re-enters this
        ' handler, and that re-entry clears nothing further because the cleared box is empty.
        If sender Is Pao2TB AndAlso Pao2TB.Text <> "" Then Do2TB.Text = ""
        If sender Is Do2TB AndAlso Do2TB.Text <> "" Then Pao2TB.Text = ""
        If sender Is PhTB AndAlso PhTB.Text <> "" Then Hco3TB.Text = ""
        If sender Is Hco3TB AndAlso Hco3TB.Text <> "" Then PhTB.Text = ""
        If sender Is CrTB Then ArfCB.Enabled = True
        T = Points("T", TTB.Text)
        MAP = Points("MAP", MapTB.Text)
        P = Points("P", PTB.Text)
        R = Points("R", RTB.Text)
        PH = Points("PH", PhTB.Text)
        HCO3 = Points("HCO3", Hco3TB.Text)
        PaO2 = Points("PAO2", Pao2TB.Text)
        DO2 = Points("DO2", Do2TB.Text)
        Na = Points("Na", NaTB.Text)
        K = Points("K", KTB.Text)
        Cr = Points("Cr", CrTB.Text) * If(ArfCB.Checked, 2, 1)
        WBC = Points("WBC", WbcTB.Text)
        HCT = Points("HCT", HCTTB.Text)
        ' The GCS picks are subtracted from 15, so a full 4 + 5 + 6 adds nothing and no picks yet
        ' adds 15. For example, physiology points of 8 with GCS picks of 3, 4 and 5 give 8 + 15 −
        ' 12 = 11. The same formula is in the three GCS handlers, so the sum agrees whichever
        ' control changed last.
        APS = T + MAP + P + R + PaO2 + DO2 + Na + PH + HCO3 + K + Cr + HCT + WBC + 15 - GCS1 - GCS2 - GCS3
        ApsTB.Text = APS
    End Sub

    ''' <summary>
    ''' The points of one physiology value, named by its column in APACHE评分, from its text as
    ''' entered or as saved. An empty text scores 0, and a value outside every band below scores 4.
    ''' A3 prints a saved row with these same tables.
    ''' </summary>
    Friend Shared Function Points(name As String, text As String) As Double
        ' Val reads only the leading number of the text, so a saved value with trailing characters
        ' still scores by that number.
        Dim v As Double = Val(text)
        If text = "" Then Return 0
        Select Case name
            Case "T"
                If v >= 36 And v <= 38.4 Then Return 0
                ' And binds tighter than Or, so each "a And b Or c And d" test is two ranges
                ' joined by Or. For example, 38.6 falls in 38.5 to 38.9 and scores 1, while 29
                ' matches no band and scores 4.
                If v >= 34 And v <= 35.9 Or v >= 38.5 And v <= 38.9 Then Return 1
                If v >= 32 And v <= 33.9 Then Return 2
                If v >= 30 And v <= 31.9 Or v >= 39 And v <= 40.9 Then Return 3
            Case "MAP"
                ' MAP has no 1-point band.
                If v >= 70 And v < 110 Then Return 0
                ' Ranges here are half-open: 55 scores 2, 140 scores 3 and 165 scores 4.
                If v >= 50 And v < 70 Or v >= 110 And v < 130 Then Return 2
                If v >= 130 And v < 160 Then Return 3
            Case "P"
                If v >= 70 And v <= 109 Then Return 0
                If v >= 55 And v <= 69 Or v >= 110 And v <= 139 Then Return 2
                If v >= 40 And v <= 54 Or v >= 140 And v <= 179 Then Return 3
            Case "R"
                If v >= 12 And v <= 24 Then Return 0
                ' Respiration counts both 10 to 11 and 25 to 34 as 1 point; 8 scores 2 and 5
                ' scores 4.
                If v >= 25 And v <= 34 Or v >= 10 And v <= 11 Then Return 1
                If v >= 6 And v <= 9 Then Return 2
                If v >= 35 And v <= 49 Then Return 3
            Case "PH"
                ' 7.5 itself falls in the 1-point band, not the normal one, because every upper
                ' bound is exclusive.
                If v >= 7.33 And v < 7.5 Then Return 0
                If v >= 7.5 And v < 7.6 Then Return 1
                If v >= 7.25 And v < 7.33 Then Return 2
                If v >= 7.15 And v < 7.25 Or v >= 7.6 And v < 7.7 Then Return 3
            Case "HCO3"
                If v >= 22 And v < 32 Then Return 0
                If v >= 32 And v < 41 Then Return 1
                If v >= 18 And v < 22 Then Return 2
                If v >= 15 And v < 18 Or v >= 41 And v < 52 Then Return 3
            Case "PAO2"
                ' PaO2 has no 2-point band.
                If v > 70 Then Return 0
                If v >= 61 And v <= 70 Then Return 1
                If v >= 55 And v < 61 Then Return 3
            Case "DO2"
                ' Here a low value is normal: 150 scores 0, 400 scores 3, and 500 or more scores
                ' 4.
                If v < 200 Then Return 0
                If v >= 200 And v < 350 Then Return 2
                If v >= 350 And v < 500 Then Return 3
            Case "Na"
                ' Na 152 scores 1, 125 scores 2, and 110 scores 4.
                If v >= 130 And v < 150 Then Return 0
                If v >= 150 And v < 155 Then Return 1
                If v >= 155 And v < 160 Or v >= 120 And v < 130 Then Return 2
                If v >= 160 And v < 180 Or v >= 111 And v < 120 Then Return 3
            Case "K"
                ' K 6.5 scores 3 and 2.7 scores 2; low potassium has no 3-point band, so anything
                ' below 2.5 scores 4.
                If v >= 3.5 And v < 5.5 Then Return 0
                If v >= 3 And v < 3.5 Or v >= 5.5 And v < 6 Then Return 1
                If v >= 2.5 And v < 3 Then Return 2
                If v >= 6 And v < 7 Then Return 3
            Case "Cr"
                If v >= 53 And v < 128 Then Return 0
                ' Creatinine below 53 scores 2, the same as 128 to 171.9, and 305 or more scores
                ' 4.
                If v < 53 Or v >= 128 And v < 172 Then Return 2
                If v >= 172 And v < 305 Then Return 3
            Case "WBC"
                ' WBC and HCT have no 3-point band.
                If v >= 3 And v < 15 Then Return 0
                If v >= 15 And v < 20 Then Return 1
                ' WBC 25 and WBC 2 both score 2; values below 1, or 40 and over, score 4.
                If v >= 20 And v < 40 Or v >= 1 And v < 3 Then Return 2
            Case "HCT"
                If v >= 30 And v < 46 Then Return 0
                If v >= 46 And v < 50 Then Return 1
                ' HCT 55 scores 2, and 65 or 15 scores 4.
                If v >= 20 And v < 30 Or v >= 50 And v < 60 Then Return 2
        End Select
        ' Reached when no band of the named value matched. A name missing from the Select Case
        ' also ends here and scores 4.
        Return 4
    End Function

    Private Sub GCS1ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GCS1CBB.SelectedIndexChanged
        ' SelectedIndex is zero-based, so the first listed choice counts 1. The sum reuses the
        ' stored physiology points rather than rereading their boxes, so it depends on the text
        ' handler having run for each entry.
        GCS1 = GCS1CBB.SelectedIndex + 1
        GCSE = GCS1CBB.SelectedItem
        APS = T + MAP + P + R + PaO2 + DO2 + Na + PH + HCO3 + K + Cr + HCT + WBC + 15 - GCS1 - GCS2 - GCS3
        ApsTB.Text = APS
    End Sub

    Private Sub GCS2ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GCS2CBB.SelectedIndexChanged
        ' Verbal pick, same rule as the eye pick: the fifth listed item counts 5.
        GCS2 = GCS2CBB.SelectedIndex + 1
        GCSV = GCS2CBB.SelectedItem
        APS = T + MAP + P + R + PaO2 + DO2 + Na + PH + HCO3 + K + Cr + HCT + WBC + 15 - GCS1 - GCS2 - GCS3
        ApsTB.Text = APS
    End Sub

    Private Sub GCS3ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GCS3CBB.SelectedIndexChanged
        ' Motor pick, same rule: the sixth listed item counts 6.
        GCS3 = GCS3CBB.SelectedIndex + 1
        GCSM = GCS3CBB.SelectedItem
        APS = T + MAP + P + R + PaO2 + DO2 + Na + PH + HCO3 + K + Cr + HCT + WBC + 15 - GCS1 - GCS2 - GCS3
        ApsTB.Text = APS
    End Sub

    Private Sub Mxb1CB_ValueChanged(sender As Object, value As Boolean) Handles Mxb1CB.ValueChanged, Mxb2CB.ValueChanged, Mxb3CB.ValueChanged, Mxb4CB.ValueChanged, Mxb5CB.ValueChanged
        ' Any checked chronic-disease box makes the surgery pair selectable and sets the chronic
        ' points: 2 when Ss1CB is checked, otherwise 5. With no surgery box ticked, the patient
        ' therefore counts 5.
        If Mxb1CB.Checked = True Or Mxb2CB.Checked = True Or Mxb3CB.Checked = True Or Mxb4CB.Checked = True Or Mxb5CB.Checked = True Then
            ' Enabling only when both boxes are disabled keeps a box that Ss1CB_ValueChanged
            ' disabled for exclusivity from being re-enabled here.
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
            ' With no chronic box checked, both surgery boxes are unchecked and locked. ChsTB is
            ' written last, so it ends at 0 even if their handler has just written 2 or 5.
            Ss1CB.Checked = False
            Ss2CB.Checked = False
            Ss1CB.Enabled = False
            Ss2CB.Enabled = False
            ChsTB.Text = 0
        End If
    End Sub

    Private Sub Ss1CB_ValueChanged(sender As Object, e As Boolean) Handles Ss1CB.ValueChanged, Ss2CB.ValueChanged
        ' A checked box disables the other, so at most one can be checked. The points follow Ss1CB
        ' alone: 2 when it is checked and 5 otherwise, including when Ss2CB is the checked one.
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

    Private Sub NlTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TTB.KeyPress, SbpTB.KeyPress, DbpTB.KeyPress, PTB.KeyPress, RTB.KeyPress, PhTB.KeyPress, Hco3TB.KeyPress, Pao2TB.KeyPress, Do2TB.KeyPress, NaTB.KeyPress, KTB.KeyPress, CrTB.KeyPress, WbcTB.KeyPress, HCTTB.KeyPress
        ' Accepts digits, backspace and at most one decimal point per box. Every other key is
        ' dropped, except a minus typed into an empty box, which lets a negative value start.
        If Char.IsDigit(e.KeyChar) = True Or e.KeyChar = "." Or e.KeyChar = Chr(&H8) Then
            If e.KeyChar = "." And InStr(DirectCast(sender, TextBox).Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            If e.KeyChar = "-" And DirectCast(sender, TextBox).Text = "" Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub PfButton_Click(sender As Object, e As EventArgs) Handles PfButton.Click
        If NlfTB.Text = "" OrElse ApsTB.Text = "" Then
            UIMessageDialog.ShowMessageDialog("请输入年龄 或/且 行APS评分!", UILocalize.InfoTitle, False, Style, True)
            Exit Sub
        Else
            ' Val reads an empty ChsTB as 0, so no chronic disease adds nothing. For example, age
            ' points 3, APS 12 and chronic points 5 give 20.
            ZfTB.Text = Val(NlfTB.Text) + Val(ApsTB.Text) + Val(ChsTB.Text)
            ' Filling ChsTB with 0 after the sum lets saved and printed rows show the zero.
            If ChsTB.Text = "" Then
                ChsTB.Text = 0
            End If
        End If
    End Sub


    Private Sub UiButton2_Click(sender As Object, e As EventArgs) Handles RButton.Click
        ' A2 opens only once a total exists in ZfTB.
        If ZfTB.Text <> "" Then
            A2.ShowDialog()
        Else
            UIMessageDialog.ShowMessageDialog("请先进行评分!", UILocalize.InfoTitle, False, Style, True)
        End If
    End Sub

    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        A3.ShowDialog()
    End Sub

    Private Sub BcButton_Click(sender As Object, e As EventArgs) Handles BcButton.Click
        ' AndAlso blocks the save only when the name and ZyhTB are both empty; either box alone
        ' lets it go on.
        If XmTB.Text = "" AndAlso ZyhTB.Text = "" Then
            UIMessageDialog.ShowMessageDialog("请输入姓名、住院号!", UILocalize.InfoTitle, False, Style, True)
            Exit Sub
        End If
        ' RzTB must be filled before both an insert and an update.
        If RzTB.Text = "" Then
            UIMessageDialog.ShowMessageDialog("请先进行评分及R值计算，否则无法保存/更新!", UILocalize.InfoTitle, False, Style, True)
            Exit Sub
        Else
            If BcButton.Text = "保存" Then
                ' The new row's 时间戳 key is built from the current date and time, and Yanzheng
                ' checks it for duplicates before inserting.
                Dim str As String = "APACHE" & Now.ToString("yyyyMMddHHmmsss")
                Yanzheng(str)
            Else
                GX()
            End If
        End If
    End Sub

    Private Function SqlText(s As String) As String
        ' Doubling each single quote lets the value sit inside a quoted SQL literal; for example,
        ' it's becomes it''s.
        Return Replace(s, "'", "''")
    End Function

    Public Function Yanzheng(str As String) As Boolean
        ' The newly built Home supplies the registration box read for the record limit below.
        Dim Home As Home = New Home
        ' Checked boxes are written as "是" and unchecked ones as empty, which is the form the flag
        ' columns take.
        If ArfCB.Checked Then
            ARF = "是"
        Else
            ARF = ""
        End If
        If Mxb1CB.Checked Then
            mxb1 = "是"
        Else
            mxb1 = ""
        End If
        If Mxb2CB.Checked Then
            mxb2 = "是"
        Else
            mxb2 = ""
        End If
        If Mxb3CB.Checked Then
            mxb3 = "是"
        Else
            mxb3 = ""
        End If
        If Mxb4CB.Checked Then
            mxb4 = "是"
        Else
            mxb4 = ""
        End If
        If Mxb5CB.Checked Then
            mxb5 = "是"
        Else
            mxb5 = ""
        End If
        If Ss1CB.Checked Then
            ss1 = "是"
        Else
            ss1 = ""
        End If
        If Ss2CB.Checked Then
            ss2 = "是"
        Else
            ss2 = ""
        End If
        '限制在Home里面UIcheckbox没有选中的情况下，只能有10条记录
        Dim Sql As String = "SELECT * FROM 基本信息 "
        Dim jcxxdt As DataTable = DBOperate(Sql)
        ' Counts rows of 基本信息, not of APACHE评分, and refuses the save at 10 or more rows when
        ' Home's registration box is unchecked.
        If jcxxdt.Rows.Count >= 10 And Home.BBCheckBox.Checked = False Then
            ShowWarningDialog("未注册版本，无法保存超过10条记录", True)
            Return False
        End If

        '判断时间戳是否存在，即同一病人同一时间点不能有2次评估！
        Sql = "SELECT * FROM APACHE评分 WHERE 时间戳='" & SqlText(str) & "'"
        Dim dt = DBOperate(Sql)
        ' A row with the same stamp already present stops the insert and points the user to the
        ' query-then-edit path.
        If dt.Rows.Count >= 1 Then
            ShowErrorDialog("该时间点已有评估数据，如需修改，请点击查询，找到数据后，再点击修改", True)
            Return False
        Else
            ' Columns and values pair up by position, 41 of each, so a new column needs its value
            ' at the same place in the VALUES list. Flag values are inserted without SqlText
            ' because they can only be "是" or empty.
            Sql = "INSERT INTO APACHE评分(姓名,住院号,性别,年龄,床号,评估日期,年龄分,APS分,CHS分,
评分,R值,T,SBP,DBP,MAP,P,R,PH,HCO3,PAO2,DO2,Na,K,Cr,ARF,WBC,HCT,睁眼反应,语言反应,肢体动作,
严重心血管系统疾病,严重呼吸系统疾病,严重肝脏疾病,严重肾脏疾病,严重免疫功能障碍,
择期手术后,未行手术或急诊手术后,是否手术患者,选择的疾病,时间戳,用户名) VALUES('" & SqlText(XmTB.Text) & "','" & SqlText(ZyhTB.Text) & "','" & SqlText(XbCB.Text) & "',
'" & SqlText(NlTB.Text) & "','" & SqlText(ChTB.Text) & "','" & PgrqDTP.Value.ToString("yyyy-MM-dd") & "', '" & SqlText(NlfTB.Text) & "','" & SqlText(ApsTB.Text) & "','" & SqlText(ChsTB.Text) & "',
'" & SqlText(ZfTB.Text) & "','" & SqlText(HC1TB.Text) & "','" & SqlText(TTB.Text) & "','" & SqlText(SbpTB.Text) & "','" & SqlText(DbpTB.Text) & "','" & SqlText(MapTB.Text) & "',
'" & SqlText(PTB.Text) & "','" & SqlText(RTB.Text) & "','" & SqlText(PhTB.Text) & "','" & SqlText(Hco3TB.Text) & "','" & SqlText(Pao2TB.Text) & "','" & SqlText(Do2TB.Text) & "','" & SqlText(NaTB.Text) & "','" & SqlText(KTB.Text) & "','" & SqlText(CrTB.Text) & "','" & ARF & "',
'" & SqlText(WbcTB.Text) & "','" & SqlText(HCTTB.Text) & "','" & SqlText(GCSE) & "','" & SqlText(GCSV) & "','" & SqlText(GCSM) & "',
'" & mxb1 & "','" & mxb2 & "','" & mxb3 & "','" & mxb4 & "','" & mxb5 & "','" & ss1 & "','" & ss2 & "','" & SqlText(Jb1TB.Text) & "','" & SqlText(Jb2TB.Text) & "','" & SqlText(str) & "','" & SqlText(yhm) & "')"
        End If

        ShowSuccessTip("保存成功", 1000, True)
        ' On a page opened to return scores, shown by FhButton being visible as "返回", the entries
        ' are kept so FhButton can still copy them. Otherwise the form is cleared.
        If FhButton.Visible And FhButton.Text = "返回" Then

        Else
            Fk()
        End If


        Ss1CB.Enabled = False
        Ss2CB.Enabled = False

        ' The INSERT text was built before Fk ran, so clearing the controls does not change what
        ' is written here.
        Dim dt2 = DBOperate(Sql)
        Return True

    End Function

    Private Sub GX()
        If ArfCB.Checked Then
            ARF = "是"
        Else
            ARF = ""
        End If
        If Mxb1CB.Checked Then
            mxb1 = "是"
        Else
            mxb1 = ""
        End If
        If Mxb2CB.Checked Then
            mxb2 = "是"
        Else
            mxb2 = ""
        End If
        If Mxb3CB.Checked Then
            mxb3 = "是"
        Else
            mxb3 = ""
        End If
        If Mxb4CB.Checked Then
            mxb4 = "是"
        Else
            mxb4 = ""
        End If
        If Mxb5CB.Checked Then
            mxb5 = "是"
        Else
            mxb5 = ""
        End If
        If Ss1CB.Checked Then
            ss1 = "是"
        Else
            ss1 = ""
        End If
        If Ss2CB.Checked Then
            ss2 = "是"
        Else
            ss2 = ""
        End If

        Dim Sql As String = "SELECT * FROM APACHE评分"
        Dim dt = DBOperate(Sql)
        ' Every column is rewritten from the form. The row is matched by the stamp in HC3TB, and
        ' the stamp is also written back unchanged.
        Sql = "UPDATE APACHE评分 SET 姓名='" & SqlText(XmTB.Text) & "',住院号='" & SqlText(ZyhTB.Text) & "',性别='" & SqlText(XbCB.Text) & "',年龄 ='" & SqlText(NlTB.Text) & "',床号 ='" & SqlText(ChTB.Text) & "',评估日期 ='" & PgrqDTP.Value.ToString("yyyy-MM-dd") & "',
年龄分 ='" & SqlText(NlfTB.Text) & "',APS分 ='" & SqlText(ApsTB.Text) & "',CHS分='" & SqlText(ChsTB.Text) & "',评分 ='" & SqlText(ZfTB.Text) & "',R值 ='" & SqlText(HC1TB.Text) & "',
T ='" & SqlText(TTB.Text) & "',SBP ='" & SqlText(SbpTB.Text) & "',DBP='" & SqlText(DbpTB.Text) & "',MAP ='" & SqlText(MapTB.Text) & "',P='" & SqlText(PTB.Text) & "',R ='" & SqlText(RTB.Text) & "',
PH ='" & SqlText(PhTB.Text) & "',HCO3 ='" & SqlText(Hco3TB.Text) & "',PAO2 ='" & SqlText(Pao2TB.Text) & "',DO2 ='" & SqlText(Do2TB.Text) & "',Na ='" & SqlText(NaTB.Text) & "',K ='" & SqlText(KTB.Text) & "',Cr ='" & SqlText(CrTB.Text) & "',ARF ='" & ARF & "',
WBC ='" & SqlText(WbcTB.Text) & "',HCT ='" & SqlText(HCTTB.Text) & "',睁眼反应 ='" & SqlText(GCSE) & "',语言反应 ='" & SqlText(GCSV) & "',肢体动作 ='" & SqlText(GCSM) & "',
严重心血管系统疾病 ='" & mxb1 & "',严重呼吸系统疾病 ='" & mxb2 & "',严重肝脏疾病 ='" & mxb3 & "',严重肾脏疾病 ='" & mxb4 & "',严重免疫功能障碍 ='" & mxb5 & "',
择期手术后 ='" & ss1 & "',未行手术或急诊手术后 ='" & ss2 & "',是否手术患者='" & SqlText(Jb1TB.Text) & "',选择的疾病 ='" & SqlText(Jb2TB.Text) & "',时间戳 ='" & SqlText(HC3TB.Text) & "',用户名='" & SqlText(yhm) & "' WHERE 时间戳='" & SqlText(HC3TB.Text) & "'"

        ShowSuccessTip("更新成功", 1000, True)
        ' The statement is already complete, so running it before Fk clears HC3TB and the other
        ' boxes writes the loaded row's values.
        Dim dt2 = DBOperate(Sql)
        ' After the update the page returns to insert mode: the form is cleared, the caption goes
        ' back to "保存", and the return button and the two extra boxes are hidden.
        Fk()
        BcButton.Text = "保存"
        FhButton.Visible = False
        Jb1TB.Visible = False
        Jb2TB.Visible = False
        Ss1CB.Enabled = False
        Ss2CB.Enabled = False
        ' A3 opens modally, and its grid is reloaded with LoadClass once it closes.
        A3.ShowDialog()
        A3.SJDGV.DataSource = A3.LoadClass()
        Me.Visible = True


    End Sub

    Sub Fk()
        ' Every entry box, score box and R-value box is emptied. The handlers wired to these boxes
        ' may rerun while they are cleared and rescore the emptied values as 0.
        Dim cz() As UITextBox = {HC3TB, XmTB, ZyhTB, NlTB, ChTB, Jb1TB, Jb2TB, HC1TB, TTB, SbpTB, DbpTB, MapTB, PTB, RTB, PhTB, Hco3TB, Pao2TB, Do2TB, NaTB, KTB, CrTB, WbcTB, HCTTB, NlfTB, ApsTB, ChsTB, ZfTB, RzTB}
        For Each tb As UITextBox In cz
            tb.Text = ""
        Next
        Dim czcb() As UICheckBox = {ArfCB, Mxb1CB, Mxb2CB, Mxb3CB, Mxb4CB, Mxb5CB, Ss1CB, Ss2CB}
        For Each cb As UICheckBox In czcb
            cb.Checked = False
        Next

        GCS1CBB.Text = ""
        GCS2CBB.Text = ""
        GCS3CBB.Text = ""
        GCS1CBB.SelectedItem = ""
        GCS2CBB.SelectedItem = ""
        GCS3CBB.SelectedItem = ""
        ' ApsTB and ChsTB are emptied again after the checkbox and combo resets, because ArfCB's
        ' and the chronic boxes' handlers can write them back.
        ApsTB.Text = ""
        ChsTB.Text = ""
        PgrqDTP.Value = Now
        ' ArfCB stays disabled until a new creatinine entry, and Ss1CB until a chronic box is
        ' checked.
        ArfCB.Enabled = False
        Ss1CB.Enabled = False

    End Sub

    Private Sub DyButton_Click(sender As Object, e As EventArgs) Handles DyButton.Click
        ' With no printer installed the page stops here, before loading the template.
        If PrinterSettings.InstalledPrinters.Count <= 0 Then
            UIMessageDialog.ShowMessageDialog("当前系统未安装打印，无法使用打印功能!", UILocalize.InfoTitle, False, Style, True)
            Exit Sub
        End If
        ' Each print starts from the blank template, so no earlier print's option cells stay.
        Using ms As New System.IO.MemoryStream(My.Resources.DYtemplate)
            Grid.Load(ms, unvell.ReoGrid.IO.FileFormat.ReoGridFormat)
        End Using
        Dim sheet As Worksheet = Grid.CurrentWorksheet
        ' Maps a cell address to its text for the fixed-layout cells. The D column gets points
        ' only when its value box is filled, so an empty entry prints blank rather than 0.
        Dim toPrint = New Dictionary(Of String, String)
        toPrint.Add("A1", YyTB.Text)

        toPrint.Add("B3", XmTB.Text)
        toPrint.Add("D3", ZyhTB.Text)
        toPrint.Add("F3", XbCB.Text)
        toPrint.Add("H3", NlTB.Text & "岁")
        toPrint.Add("J3", ChTB.Text)

        toPrint.Add("C6", TTB.Text)
        toPrint.Add("D6", If(TTB.Text = "", "", T))
        toPrint.Add("C7", MapTB.Text)
        toPrint.Add("D7", If(MapTB.Text = "", "", MAP))
        toPrint.Add("C8", PTB.Text)
        toPrint.Add("D8", If(PTB.Text = "", "", P))
        toPrint.Add("C9", RTB.Text)
        toPrint.Add("D9", If(RTB.Text = "", "", R))
        toPrint.Add("C10", PhTB.Text)
        toPrint.Add("D10", If(PhTB.Text = "", "", PH))
        toPrint.Add("C11", Hco3TB.Text)
        toPrint.Add("D11", If(Hco3TB.Text = "", "", HCO3))
        toPrint.Add("C12", Pao2TB.Text)
        toPrint.Add("D12", If(Pao2TB.Text = "", "", PaO2))
        toPrint.Add("C13", Do2TB.Text)
        toPrint.Add("D13", If(Do2TB.Text = "", "", DO2))
        toPrint.Add("C14", NaTB.Text)
        toPrint.Add("D14", If(NaTB.Text = "", "", Na))
        toPrint.Add("C15", KTB.Text)
        toPrint.Add("D15", If(KTB.Text = "", "", K))
        toPrint.Add("C18", WbcTB.Text)
        toPrint.Add("D18", If(WbcTB.Text = "", "", WBC))
        toPrint.Add("C19", HCTTB.Text)
        toPrint.Add("D19", If(HCTTB.Text = "", "", HCT))

        For Each pair In toPrint
            sheet.SetCellData(New CellPosition(pair.Key), pair.Value)
        Next
        sheet.SetCellData(New CellPosition("C16"), CrTB.Text)
        If ArfCB.Checked = True Then
            ' With ARF, Cr holds doubled points, so halving puts the base creatinine points on row
            ' 16 and the equal ARF extra on row 17. For example, 200 with ARF prints 3 and 3.
            sheet.SetCellData(New CellPosition("D16"), Cr / 2)
            sheet.SetCellData(New CellPosition("C17"), ArfCB.Text)
            sheet.SetCellData(New CellPosition("D17"), Cr / 2)

        Else
            If CrTB.Text = "" Then
                sheet.SetCellData(New CellPosition("D16"), "")
            Else
                sheet.SetCellData(New CellPosition("D16"), Cr)
            End If

            sheet.SetCellData(New CellPosition("C17"), "")
            sheet.SetCellData(New CellPosition("D17"), "")
        End If


        sheet.SetCellData(New CellPosition("C20"), GCSE)
        sheet.SetCellData(New CellPosition("C21"), GCSV)
        sheet.SetCellData(New CellPosition("C22"), GCSM)
        ' GCS points print only beside a chosen item, so an unanswered item stays blank instead of
        ' showing 0.
        If GCSE = "" Then
            sheet.SetCellData(New CellPosition("D20"), "")
        Else
            sheet.SetCellData(New CellPosition("D20"), GCS1)
        End If
        If GCSV = "" Then
            sheet.SetCellData(New CellPosition("D21"), "")
        Else
            sheet.SetCellData(New CellPosition("D21"), GCS2)
        End If
        If GCSM = "" Then
            sheet.SetCellData(New CellPosition("D22"), "")
        Else
            sheet.SetCellData(New CellPosition("D22"), GCS3)
        End If
        sheet.SetCellData(New CellPosition("F6"), NlTB.Text)
        sheet.SetCellData(New CellPosition("G6"), NlfTB.Text)
        ' Only checked boxes print their label; otherwise the freshly loaded template leaves these
        ' cells blank.
        If Mxb1CB.Checked Then
            sheet.SetCellData(New CellPosition("F10"), Mxb1CB.Text)
        End If
        If Mxb2CB.Checked Then
            sheet.SetCellData(New CellPosition("F11"), Mxb2CB.Text)
        End If
        If Mxb3CB.Checked Then
            sheet.SetCellData(New CellPosition("F12"), Mxb3CB.Text)
        End If
        If Mxb4CB.Checked Then
            sheet.SetCellData(New CellPosition("F13"), Mxb4CB.Text)
        End If
        If Mxb5CB.Checked Then
            sheet.SetCellData(New CellPosition("F14"), Mxb5CB.Text)
        End If
        If Ss1CB.Checked Then
            sheet.SetCellData(New CellPosition("F16"), Ss1CB.Text)
        End If
        If Ss2CB.Checked Then
            sheet.SetCellData(New CellPosition("F17"), Ss2CB.Text)
        End If
        sheet.SetCellData(New CellPosition("H10"), ChsTB.Text)
        sheet.SetCellData(New CellPosition("F20"), Jb1TB.Text)
        sheet.SetCellData(New CellPosition("F21"), Jb2TB.Text)
        sheet.SetCellData(New CellPosition("C25"), ApsTB.Text)
        sheet.SetCellData(New CellPosition("E25"), NlfTB.Text)
        sheet.SetCellData(New CellPosition("C26"), ChsTB.Text)
        sheet.SetCellData(New CellPosition("G25"), ZfTB.Text)
        sheet.SetCellData(New CellPosition("G26"), RzTB.Text)
        sheet.SetCellData(New CellPosition("G28"), PgrqDTP.Value.ToString("yyyy-MM-dd"))
        '创建管理打印的PrintSession
        Dim ps As PrintSession = sheet.CreatePrintSession()
        '使用标准打印预览控件的流程
        Dim ppvDialog As New PrintPreviewDialog()
        '设置打印区域
        Dim print_area As New RangePosition(0, 0, 28, 10)
        '工作表的设置
        sheet.PrintableRange = print_area
        '将PrintDocument赋值到打印预览控件的Document属性上 
        ppvDialog.Document = ps.PrintDocument
        '改变打印预览的大小位置及缩放比例 
        ppvDialog.SetBounds(0, 0, 680, 880)
        ppvDialog.PrintPreviewControl.Zoom = 1.0
        '显示窗口 
        ppvDialog.ShowDialog(Me)
        ' The preview dialog and the print session are both disposed once the preview closes.
        ppvDialog.Dispose()
        ps.Dispose()
    End Sub

    Private Sub FhButton_Click(sender As Object, e As EventArgs) Handles FhButton.Click
        If FhButton.Text = "返回" Then
            ' Without a total or an R value, the page offers to close without returning anything;
            ' declining leaves it open for further entry.
            If ZfTB.Text = "" Or RzTB.Text = "" Then '如果没填写，则弹出告警
                '弹出是否关闭？
                If ShowAskDialog("存在未评估的项目或评估不全，如确定此页关闭，不返回数据", True) = True Then
                    Me.Close()
                Else
                End If

                Exit Sub
            Else
                录入.ApacheTB.Text = ZfTB.Text
                录入.RTB.Text = HC1TB.Text
                ' An existing GCS value in 录入 is kept. Otherwise the three picks are summed, for
                ' example 4 + 5 + 6 = 15.
                If 录入.GCSTB.Text = "" Then
                    录入.GCSTB.Text = GCS1 + GCS2 + GCS3
                End If
                Me.Close()
            End If

        Else
            ' Leaving update mode puts the buttons back to insert and clears the form before A3
            ' reopens.
            BcButton.Text = "保存"
            FhButton.Visible = False
            Fk()
            A3.ShowDialog()
        End If
    End Sub

End Class
End Namespace
