Namespace Sunny.UI.Demo.Forms
''' <summary>
''' The predicted death rate R of the APACHE page's total, by the published APACHE II equation:
''' ln(R/(1-R)) = -3.517 + 0.146 × APACHE II + 0.603 (after emergency surgery only) + the weight of
''' the diagnostic category, from the non-operative or the post-operative list.
''' </summary>
Public Class A2
    Dim APACHE As APACHE
    ''' <summary>
    ''' The published weights of the diagnostic categories, keyed by the text JbCBB lists.
    ''' </summary>
    Shared ReadOnly 非手术 As New Dictionary(Of String, Double) From {
        {"呼吸衰竭：哮喘/过敏", -2.108}, {"呼吸衰竭：慢性阻塞性肺病", -0.367}, {"呼吸衰竭：非心源性肺水肿", -0.251},
        {"呼吸衰竭：呼吸骤停后", -0.168}, {"呼吸衰竭：误吸/中毒", -0.142}, {"呼吸衰竭：肺栓塞", -0.128},
        {"呼吸衰竭：感染", 0}, {"呼吸衰竭：肿瘤", 0.891},
        {"心血管衰竭：高血压", -1.798}, {"心血管衰竭：心律失常", -1.368}, {"心血管衰竭：充血性心力衰竭", -0.424},
        {"心血管衰竭：失血性休克/低血容量", 0.493}, {"心血管衰竭：冠心病", -0.191}, {"心血管衰竭：脓毒症", 0.113},
        {"心血管衰竭：心脏骤停后", 0.393}, {"心血管衰竭：心源性休克", -0.259}, {"心血管衰竭：胸/腹主动脉夹层", 0.731},
        {"创伤：多发伤", -1.228}, {"创伤：颅脑外伤", -0.517},
        {"神经系统：癫痫", -0.584}, {"神经系统：颅内/硬膜下/蛛网膜下腔出血", 0.723},
        {"其他：药物过量", -3.353}, {"其他：糖尿病酮症酸中毒", -1.507}, {"其他：消化道出血", 0.334},
        {"其他器官系统：代谢/肾脏", -0.885}, {"其他器官系统：呼吸", -0.89}, {"其他器官系统：神经", -0.759},
        {"其他器官系统：心血管", 0.47}, {"其他器官系统：消化", 0.501}}
    Shared ReadOnly 手术后 As New Dictionary(Of String, Double) From {
        {"多发伤", -1.684}, {"慢性心血管疾病", -1.376}, {"外周血管手术", -1.315}, {"心脏瓣膜手术", -1.261},
        {"肿瘤开颅术", -1.245}, {"肾肿瘤手术", -1.204}, {"肾移植", -1.042}, {"颅脑外伤", -0.955},
        {"胸部肿瘤手术", -0.802}, {"颅内/硬膜下/蛛网膜下腔出血开颅术", -0.788}, {"椎板切除及其他脊髓手术", -0.699},
        {"失血性休克", -0.682}, {"消化道出血", -0.617}, {"消化道肿瘤手术", -0.248}, {"术后呼吸功能不全", -0.14},
        {"消化道穿孔/梗阻", 0.06},
        {"其他器官系统：神经", -1.15}, {"其他器官系统：心血管", -0.797}, {"其他器官系统：呼吸", -0.61},
        {"其他器官系统：消化", -0.613}, {"其他器官系统：代谢/肾脏", -0.196}}

    ''' <summary>
    ''' For the default instance that the other version's APACHE评分 shows as APACHE评分2.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal form As APACHE)
        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        Me.APACHE = form
    End Sub

    ''' <summary>
    ''' The surgical status picks the list of categories: non-operative, or post-operative after
    ''' either kind of surgery.
    ''' </summary>
    Private Sub FssRB_ValueChanged(sender As Object, value As Boolean) Handles FssRB.ValueChanged, JzssRB.ValueChanged, ZqssRB.ValueChanged
        JbCBB.Items.Clear()
        JbCBB.Items.AddRange(If(FssRB.Checked, 非手术, 手术后).Keys.ToArray())
    End Sub

    ''' <summary>
    ''' Writes R in percent to the page: the number in HC1TB (saved as R值 and handed to 录入), the
    ''' same with "%" in RzTB, and the status and category in Jb1TB and Jb2TB. For example a total of
    ''' 20, non-operative, 呼吸衰竭：感染 (0): -3.517 + 2.92 = -0.597, R = 100 / (1 + e^0.597) = 35.50.
    ''' </summary>
    Private Sub QdButton_Click(sender As Object, e As EventArgs) Handles QdButton.Click
        If JbCBB.SelectedIndex < 0 Then
            ShowWarningDialog("请选择手术情况及疾病!")
            Exit Sub
        End If
        Dim logit As Double = -3.517 + 0.146 * Val(APACHE.ZfTB.Text) + If(FssRB.Checked, 非手术, 手术后)(JbCBB.Text)
        If JzssRB.Checked Then
            logit = logit + 0.603
        End If
        Dim r As Double = 100 / (1 + Math.Exp(-logit))
        APACHE.HC1TB.Text = Format(r, "0.00")
        APACHE.RzTB.Text = Format(r, "0.00") & "%"
        APACHE.Jb1TB.Text = If(FssRB.Checked, FssRB.Text, If(JzssRB.Checked, JzssRB.Text, ZqssRB.Text))
        APACHE.Jb2TB.Text = JbCBB.Text
        APACHE.Jb1TB.Visible = True
        APACHE.Jb2TB.Visible = True
        Close()
    End Sub
End Class
End Namespace
