' A Windows Forms page for entering pain and sedation scale scores (CPOT, BPS, NRS, RASS, SAS) for
' one patient and saving them as a row in the 镇痛镇静评分 table. Each item drop-down writes its numeric
' score into a matching text box, and the CPOT and BPS item boxes are added into totals by cpotSum
' and bpsSum. Saving runs through BcButton_Click, then Yanzheng, which checks the record limit and
' the timestamp before inserting. When the form is opened from a 录入 form with FhButton in "返回"
' mode, the totals are copied back into that form instead of being saved.
Imports Sunny.UI
Imports Sunny.UI.Demo.Forms
Namespace Sunny.UI.Demo
Public Class 镇痛镇静
    ''' <summary>
    ''' Holds the calling entry form; it is only assigned by the constructor that takes a 录入, and
    ''' FhButton_Click writes the totals into it.
    ''' </summary>
    Dim 录入 As 录入
    ''' <summary>
    ''' Query dialog built once with this form as its owner argument and reused on every CxButton
    ''' click.
    ''' </summary>
    Dim 镇痛镇静2 As New 镇痛镇静2(Me)
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(form As 录入)
        InitializeComponent()
        录入 = form
    End Sub
    Private Sub 镇痛镇静_Load(sender As Object, e As EventArgs) Handles Me.Load
        PgrqDTP.Value = Now
        ' A newly constructed Home is read only for its default YyTB text, not an already open
        ' Home window.
        Dim hd As New Home
        YyTB.Text = hd.YyTB.Text
        ' The gender default is only applied when the return button is hidden, so a calling form's
        ' preset gender is kept.
        If FhButton.Visible Then
        Else
            XbCB.SelectedIndex = 0
        End If
        ' Total boxes are shown in blue to set them apart from the per-item boxes.
        cpotTB.ForeColor = Color.Blue
        bpsTB.ForeColor = Color.Blue
        nrsTB.ForeColor = Color.Blue
        rassTB.ForeColor = Color.Blue
        sasTB.ForeColor = Color.Blue
        DGV1.DataSource = LoadClas2()

        Xianshi()
    End Sub
    Public Function LoadClas2() As DataTable
        ' Grid is made read-only because it only serves as a lookup source for Xianshi.
        Me.DGV1.ReadOnly = True
        Dim CXX As String
        CXX = "SELECT * FROM 镇痛镇静评分"
        Dim DT As DataTable = DBOperate(CXX)
        Return DT
    End Function
    ''' <summary>
    ''' Scans the loaded table for rows whose second column equals the admission number. The loop
    ''' does not stop early, so with several matches the last row's values are the ones left on
    ''' screen.
    ''' </summary>
    Private Sub Xianshi()
        Dim i As Integer
        For i = 0 To DGV1.Rows.Count - 1
            If DGV1.Rows(i).Cells(1).Value = ZyhTB.Text Then
                PgrqDTP.Value = DGV1.Rows(i).Cells("评估时间").Value
                cpotTB.Text = DGV1.Rows(i).Cells("CPOT分").Value
                bpsTB.Text = DGV1.Rows(i).Cells("BPS分").Value
                nrsTB.Text = DGV1.Rows(i).Cells("NRS分").Value
                rassTB.Text = DGV1.Rows(i).Cells("RASS分").Value
                sasTB.Text = DGV1.Rows(i).Cells("SAS分").Value
            End If
        Next
    End Sub


    '其他量表输入

    Private Sub nrsCTV_TextChanged(sender As Object, e As EventArgs) Handles nrsCTV.TextChanged
        Dim sum As Integer = 0
        ' Node 0 is the placeholder entry; choosing it clears the score instead of writing 0.
        If nrsCTV.Nodes(0).Text = nrsCTV.Text Then nrsTB.Text = "" : Exit Sub
        ' Each node's Name holds its integer score, for example selecting a node named "3" gives
        ' nrsTB "3". Nodes whose text matches the selection are summed, and a non-numeric Name
        ' makes CInt throw.
        For i = 1 To nrsCTV.Nodes.Count - 1
            If nrsCTV.Nodes(i).Text = nrsCTV.Text Then sum += CInt(nrsCTV.Nodes(i).Name)
        Next
        nrsTB.Text = sum.ToString
    End Sub

    Private Sub rassCTV_TextChanged(sender As Object, e As EventArgs) Handles rassCTV.TextChanged
        Dim sum As Integer = 0
        If rassCTV.Nodes(0).Text = rassCTV.Text Then
            rassTB.Text = "" : Exit Sub
        End If
        For i = 1 To rassCTV.Nodes.Count - 1
            If rassCTV.Nodes(i).Text = rassCTV.Text Then sum += CInt(rassCTV.Nodes(i).Name)
        Next
        rassTB.Text = sum.ToString
    End Sub
    Private Sub sasCTV_TextChanged(sender As Object, e As EventArgs) Handles sasCTV.TextChanged
        Dim sum As Integer = 0
        If sasCTV.Nodes(0).Text = sasCTV.Text Then sasTB.Text = "" : Exit Sub
        For i = 1 To sasCTV.Nodes.Count - 1
            If sasCTV.Nodes(i).Text = sasCTV.Text Then sum += CInt(sasCTV.Nodes(i).Name)
        Next
        sasTB.Text = sum.ToString
    End Sub

    'CPOT
    Private Sub cpot1CTV_TextChanged(sender As Object, e As EventArgs) Handles cpot1CTV.TextChanged
        Dim sum As Integer = 0
        ' Same pattern as the other scales: node 0 clears the item, otherwise the matched node's
        ' Name becomes the item score, and the total is recomputed either way.
        If cpot1CTV.Nodes(0).Text = cpot1CTV.Text Then
            cpot1TB.Text = ""
        Else
            For i = 1 To cpot1CTV.Nodes.Count - 1
                If cpot1CTV.Nodes(i).Text = cpot1CTV.Text Then sum += CInt(cpot1CTV.Nodes(i).Name)
            Next
            cpot1TB.Text = sum.ToString
        End If

        cpotSum()
    End Sub
    Private Sub cpot2CTV_TextChanged(sender As Object, e As EventArgs) Handles cpot2CTV.TextChanged
        Dim sum As Integer = 0
        If cpot2CTV.Nodes(0).Text = cpot2CTV.Text Then
            cpot2TB.Text = ""
        Else
            For i = 1 To cpot2CTV.Nodes.Count - 1
                If cpot2CTV.Nodes(i).Text = cpot2CTV.Text Then sum += CInt(cpot2CTV.Nodes(i).Name)
            Next
            cpot2TB.Text = sum.ToString
        End If
        cpotSum()
    End Sub
    Private Sub cpot3CTV_TextChanged(sender As Object, e As EventArgs) Handles cpot3CTV.TextChanged
        Dim sum As Integer = 0
        If cpot3CTV.Nodes(0).Text = cpot3CTV.Text Then
            cpot3TB.Text = ""
        Else
            For i = 1 To cpot3CTV.Nodes.Count - 1
                If cpot3CTV.Nodes(i).Text = cpot3CTV.Text Then sum += CInt(cpot3CTV.Nodes(i).Name)
            Next
            cpot3TB.Text = sum.ToString
        End If
        cpotSum()
    End Sub

    Private Sub cpot4CTV_TextChanged(sender As Object, e As EventArgs) Handles cpot4CTV.TextChanged
        Dim sum As Integer = 0
        If cpot4CTV.Nodes(0).Text = cpot4CTV.Text Then
            cpot4TB.Text = ""
        Else
            For i = 1 To cpot4CTV.Nodes.Count - 1
                If cpot4CTV.Nodes(i).Text = cpot4CTV.Text Then sum += CInt(cpot4CTV.Nodes(i).Name)
            Next
            cpot4TB.Text = sum.ToString
            ' CPOT items 4 and 5 exclude each other, so scoring item 4 resets item 5 to its
            ' placeholder, which fires cpot5CTV_TextChanged and clears cpot5TB.
            cpot5CTV.Text = cpot5CTV.Nodes(0).Text
        End If
        cpotSum()
    End Sub
    Private Sub cpot5CTV_TextChanged(sender As Object, e As EventArgs) Handles cpot5CTV.TextChanged
        Dim sum As Integer = 0
        If cpot5CTV.Nodes(0).Text = cpot5CTV.Text Then
            cpot5TB.Text = ""
        Else
            For i = 1 To cpot5CTV.Nodes.Count - 1
                If cpot5CTV.Nodes(i).Text = cpot5CTV.Text Then sum += CInt(cpot5CTV.Nodes(i).Name)
            Next
            cpot5TB.Text = sum.ToString
            ' Mirror of the item 4 handler: scoring item 5 resets item 4.
            cpot4CTV.Text = cpot4CTV.Nodes(0).Text
        End If
        cpotSum()
    End Sub

    Private Sub cpotSum()
        ' Val treats empty boxes as 0, so the total is always written. For example, items 1, 1, 2,
        ' empty and 0 give "4", and clearing every item leaves "0" rather than an empty string.
        cpotTB.Text = Val(cpot1TB.Text) + Val(cpot2TB.Text) + Val(cpot3TB.Text) + Val(cpot4TB.Text) + Val(cpot5TB.Text)
    End Sub

    'BPS
    Private Sub bps1CTV_TextChanged(sender As Object, e As EventArgs) Handles bps1CTV.TextChanged
        Dim sum As Integer = 0
        If bps1CTV.Nodes(0).Text = bps1CTV.Text Then
            bps1TB.Text = ""
        Else
            For i = 1 To bps1CTV.Nodes.Count - 1
                If bps1CTV.Nodes(i).Text = bps1CTV.Text Then sum += CInt(bps1CTV.Nodes(i).Name)
            Next
            bps1TB.Text = sum.ToString
        End If

        bpsSum()
    End Sub
    Private Sub bps2CTV_TextChanged(sender As Object, e As EventArgs) Handles bps2CTV.TextChanged
        Dim sum As Integer = 0
        If bps2CTV.Nodes(0).Text = bps2CTV.Text Then
            bps2TB.Text = ""
        Else
            For i = 1 To bps2CTV.Nodes.Count - 1
                If bps2CTV.Nodes(i).Text = bps2CTV.Text Then sum += CInt(bps2CTV.Nodes(i).Name)
            Next
            bps2TB.Text = sum.ToString
        End If
        bpsSum()
    End Sub
    Private Sub bps3CTV_TextChanged(sender As Object, e As EventArgs) Handles bps3CTV.TextChanged
        Dim sum As Integer = 0
        If bps3CTV.Nodes(0).Text = bps3CTV.Text Then
            bps3TB.Text = ""
        Else
            For i = 1 To bps3CTV.Nodes.Count - 1
                If bps3CTV.Nodes(i).Text = bps3CTV.Text Then sum += CInt(bps3CTV.Nodes(i).Name)
            Next
            bps3TB.Text = sum.ToString
            ' BPS items 3 and 4 exclude each other in the same way as CPOT items 4 and 5.
            bps4CTV.Text = bps4CTV.Nodes(0).Text
        End If
        bpsSum()
    End Sub

    Private Sub bps4CTV_TextChanged(sender As Object, e As EventArgs) Handles bps4CTV.TextChanged
        Dim sum As Integer = 0
        If bps4CTV.Nodes(0).Text = bps4CTV.Text Then
            bps4TB.Text = ""
        Else
            For i = 1 To bps4CTV.Nodes.Count - 1
                If bps4CTV.Nodes(i).Text = bps4CTV.Text Then sum += CInt(bps4CTV.Nodes(i).Name)
            Next
            bps4TB.Text = sum.ToString
            bps3CTV.Text = bps3CTV.Nodes(0).Text
        End If

        bpsSum()
    End Sub
    Private Sub bpsSum()
        ' Val("") is 0, so BPS 2, 1, empty and 3 gives "6".
        bpsTB.Text = Val(bps1TB.Text) + Val(bps2TB.Text) + Val(bps3TB.Text) + Val(bps4TB.Text)
    End Sub

    '按键操作
    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        镇痛镇静2.ShowDialog()
    End Sub
    Private Sub BcButton_Click(sender As Object, e As EventArgs) Handles BcButton.Click
        ' Checks run in order and the first failure shows its message and stops. The save only
        ' goes ahead when the name or the admission number is filled in and at least one total
        ' exists.
        If XmTB.Text = "" And ZyhTB.Text = "" Then
            UIMessageDialog.ShowMessageDialog("请输入姓名、住院号!", UILocalize.InfoTitle, False, Style, True)
        ElseIf cpotTB.Text = "" And bpsTB.Text = "" And nrsTB.Text = "" And rassTB.Text = "" And sasTB.Text = "" Then
            UIMessageDialog.ShowMessageDialog("未进行评分，无法保存!", UILocalize.InfoTitle, False, Style, True)
        ElseIf cpotTB.Text <> "" And (cpot1TB.Text = "" Or cpot2TB.Text = "" Or cpot3TB.Text = "" Or cpot4TB.Text = "" And cpot5TB.Text = "") Then
            UIMessageDialog.ShowMessageDialog("CPOT有评分，但评分不完整，无法保存!", UILocalize.InfoTitle, False, Style, True)
        ElseIf bpsTB.Text <> "" And (bps1TB.Text = "" Or bps2TB.Text = "" Or bps3TB.Text = "" And bps4TB.Text = "") Then
            UIMessageDialog.ShowMessageDialog("BPS有评分，但评分不完整，无法保存!", UILocalize.InfoTitle, False, Style, True)
        Else
            Select Case BcButton.Text
                Case "保存"
                    ' The timestamp comes from the clock to the minute, not from the chosen
                    ' assessment time, so two saves within the same minute collide.
                    Dim str As String = "镇痛镇静" & Now.ToString("yyyyMMddHHmm")
                    Yanzheng(str)
            End Select

        End If
    End Sub
    Public Function Yanzheng(str As String) As Boolean
        '有效性验证
        Dim hd As New Home
        Dim sqlX As String
        sqlX = "SELECT * FROM 基本信息"
        Dim DT_Home As DataTable = DBOperate(sqlX)
        ' Saving is refused once 基本信息 holds 10 or more rows and the checkbox on a fresh Home
        ' instance is unchecked.
        If DT_Home.Rows.Count >= 10 And hd.BBCheckBox.Checked = False Then
            ShowWarningDialog("未注册版本，无法保存超过10条记录", True)
            Return False
        End If

        Dim DT_WS2 As DataTable

        '检查是否有时间戳相同
        sqlX = "SELECT * FROM 镇痛镇静评分 WHERE 时间戳='" & str & "'"
        DT_WS2 = DBOperate(sqlX)

        ' Any existing row with the same minute-level timestamp blocks the insert and returns
        ' False.
        If Not DT_WS2.Rows.Count < 1 Then
            ShowErrorDialog("该时间点（精确到分）已有数据，如有错误，可以删除该时间点数据后重新评估，注意评估时间点的选择", True)
            Return False
        End If
        ' Free-text fields have single quotes doubled before being embedded in the SQL. Score
        ' fields are taken as they are, and the assessment time is formatted as yyyy-MM-dd HH:mm.
        sqlX = "INSERT INTO 镇痛镇静评分(姓名,住院号,性别,年龄,床号,评估时间," & vbCrLf &
                    "CPOT分,CPOT面部表情,CPOT动作,CPOT肌张力,CPOT机械通气顺应性,CPOT发声," & vbCrLf &
                    "BPS分,BPS面部表情,BPS上肢运动,BPS机械通气顺应性,BPS发声," & vbCrLf &
                    "NRS分,RASS分,SAS分," & vbCrLf &
                    "时间戳,用户名) VALUES('" & Replace(XmTB.Text, "'", "''") & "','" & Replace(ZyhTB.Text, "'", "''") & "','" & Replace(XbCB.Text, "'", "''") & "','" & Replace(NlTB.Text, "'", "''") & "','" & Replace(ChTB.Text, "'", "''") & "','" & PgrqDTP.Value.ToString("yyyy-MM-dd HH:mm") & "'," & vbCrLf &
                    "'" & cpotTB.Text & "','" & cpot1TB.Text & "','" & cpot2TB.Text & "','" & cpot3TB.Text & "','" & cpot4TB.Text & "','" & cpot5TB.Text & "'," & vbCrLf &
                    "'" & bpsTB.Text & "','" & bps1TB.Text & "','" & bps2TB.Text & "','" & bps3TB.Text & "','" & bps4TB.Text & "'," & vbCrLf &
                    "'" & nrsTB.Text & "','" & rassTB.Text & "','" & sasTB.Text & "'," & vbCrLf &
                    "'" & str & "','" & Replace(getYhmQx.yhm, "'", "''") & "')"
        ShowSuccessTip("保存成功", 1000, True)
        ' The INSERT text is already fully built, so clearing the form here does not change what
        ' gets stored. The form is only cleared in standalone mode, when the return button is
        ' hidden.
        If FhButton.Visible Then
        Else
            Fk()
        End If
        ' The insert itself runs only after the success tip and the reset.
        Dim DT_WS As DataTable = DBOperate(sqlX)
        Return True
    End Function
    ''' <summary>
    ''' Resets all score drop-downs and text boxes, the patient fields and HC3TB, then restores the
    ''' default gender and the current time.
    ''' </summary>
    Sub Fk()
        Dim cleartxts2() As UIComboTreeView = {cpot1CTV, cpot2CTV, cpot3CTV, cpot4CTV, cpot5CTV, bps1CTV, bps2CTV, bps3CTV, bps4CTV, nrsCTV, rassCTV, sasCTV}
        For Each txt As UIComboTreeView In cleartxts2
            txt.Text = ""
        Next
        Dim cleartxts() As UITextBox = {HC3TB, XmTB, ZyhTB, NlTB, ChTB, cpotTB, cpot1TB, cpot2TB, cpot3TB, cpot4TB, cpot5TB, bpsTB, bps1TB, bps2TB, bps3TB, bps4TB, nrsTB, rassTB, sasTB}
        For Each txt As UITextBox In cleartxts
            txt.Text = ""
        Next
        XbCB.SelectedIndex = 0
        PgrqDTP.Value = Now
    End Sub
    Private Sub FhButton_Click(sender As Object, e As EventArgs) Handles FhButton.Click
        ' In "返回" mode the scores are handed back to the calling 录入 form rather than written to
        ' the database. Any other button text switches the page back to save mode and clears it.
        If FhButton.Text = "返回" Then
            If cpotTB.Text = "" And bpsTB.Text = "" And nrsTB.Text = "" And rassTB.Text = "" And sasTB.Text = "" Then
                ' With no scores, the page closes only after confirmation and returns nothing.
                If ShowAskDialog("未进行评分，如确定此页关闭，不返回数据", True) Then
                    Me.Close()
                End If
            Else
                ' Same completeness checks as the save path, so an incomplete CPOT or BPS is never
                ' passed back.
                If cpotTB.Text <> "" And (cpot1TB.Text = "" Or cpot2TB.Text = "" Or cpot3TB.Text = "" Or cpot4TB.Text = "" And cpot5TB.Text = "") Then
                    UIMessageDialog.ShowMessageDialog("CPOT有评分，但评分不完整，无法保存!", UILocalize.InfoTitle, False, Style, True)
                    Exit Sub
                End If
                If bpsTB.Text <> "" And (bps1TB.Text = "" Or bps2TB.Text = "" Or bps3TB.Text = "" And bps4TB.Text = "") Then
                    UIMessageDialog.ShowMessageDialog("BPS有评分，但评分不完整，无法保存!", UILocalize.InfoTitle, False, Style, True)
                    Exit Sub
                End If
                录入.NRSTB.Text = nrsTB.Text
                录入.CPOTTB.Text = cpotTB.Text
                录入.BPSTB.Text = bpsTB.Text
                录入.RASSTB.Text = rassTB.Text
                录入.SASTB.Text = sasTB.Text
                ' Only the five totals are copied back, not the per-item scores.
                Me.Close()
            End If
        Else
            BcButton.Text = "保存"
            Fk()
        End If
    End Sub

    Private Sub 镇痛镇静_Initialize(sender As Object, e As EventArgs) Handles Me.Initialize


    End Sub
End Class
End Namespace
