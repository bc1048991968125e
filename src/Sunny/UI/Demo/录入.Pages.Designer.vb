Namespace Sunny.UI.Demo
Partial Class 录入
    Inherits UIPage

    Friend WithEvents WellsTB3 As UITextBox
    Friend WithEvents UiLabel33 As UILabel
    Friend WithEvents PECB2 As UICheckBox
    Friend WithEvents DVTCB2 As UICheckBox
    Friend WithEvents VTEfzjcCTV As UIComboTreeView
    Friend WithEvents UiLabel34 As UILabel
    Friend WithEvents WellsTB2 As UITextBox
    Friend WithEvents WellsTB1 As UITextBox
    Friend WithEvents UiLabel35 As UILabel
    Friend WithEvents PECB1 As UICheckBox
    Friend WithEvents DVTCB1 As UICheckBox
    Friend WithEvents UiGroupBox21 As UIGroupBox
    Friend WithEvents UiLabel36 As UILabel
    Friend WithEvents VTEpgsjCBB As UIComboBox
    Friend WithEvents PaduaTB2 As UITextBox
    Friend WithEvents CapriniTB2 As UITextBox
    Friend WithEvents CxfxTB1 As UITextBox
    Friend WithEvents PaduaTB1 As UITextBox
    Friend WithEvents CapriniTB1 As UITextBox
    Friend WithEvents UiLabel37 As UILabel
    Friend WithEvents UiLabel38 As UILabel
    Friend WithEvents UiLabel39 As UILabel
    Friend WithEvents UiLabel40 As UILabel
    Friend WithEvents VTEDGV As UIDataGridView
    Private WithEvents VTEtjButton As UIButton
    Private WithEvents VTEscButton As UIButton
    Friend WithEvents VTECB As UICheckBox
    Friend WithEvents PECB As UICheckBox
    Friend WithEvents DVTCB As UICheckBox
    Friend WithEvents NUTRICTB As UITextBox
    Friend WithEvents UiLabel18 As UILabel
    Friend WithEvents kjywRB2 As UIRadioButton
    Friend WithEvents kjywRB1 As UIRadioButton
    Friend WithEvents Label4 As Label
    Friend WithEvents SASTB As UITextBox
    Friend WithEvents UiLabel44 As UILabel
    Friend WithEvents RASSTB As UITextBox
    Friend WithEvents UiLabel43 As UILabel
    Friend WithEvents BPSTB As UITextBox
    Friend WithEvents UiLabel41 As UILabel
    Friend WithEvents CPOTTB As UITextBox
    Friend WithEvents UiLabel26 As UILabel
    Friend WithEvents NRSTB As UITextBox
    Friend WithEvents UiLabel24 As UILabel
    Friend WithEvents UiGroupBox3 As UIGroupBox
    Friend WithEvents en48CB As UICheckBox
    Friend WithEvents FOURTB As UITextBox
    Friend WithEvents GCSTB As UITextBox
    Friend WithEvents FOURL As UILabel
    Friend WithEvents jxnssCB As UICheckBox
    Friend WithEvents UiLabel42 As UILabel
    Friend WithEvents UiToolTip1 As UIToolTip

    Private components As System.ComponentModel.IContainer = Nothing
    Private 入科科室 As New Sunny.UI.Demo.Forms.入科科室(Me)
    Private 出科科室 As New Sunny.UI.Demo.Forms.出科科室(Me)
    Private Caprini As New Caprini(Me)
    Private Padua As New Padua(Me)
    Private CXWXYS As New CXWXYS(Me)
    Private Wells As New Wells(Me)
    Private APACHE As New APACHE(Me)
    Private Sofa As New SOFA(Me)
    Private 镇痛镇静 As New 镇痛镇静(Me)
    Private 意识评估 As New 意识评估(Me)
    Private nutric As New NUTRIC(Me)
    Private 药物列表 As New Sunny.UI.Demo.Forms.药物列表(Me)
    Private 感染诊断列表 As New Sunny.UI.Demo.Forms.感染诊断列表(Me)
    Private 微生物列表 As New Sunny.UI.Demo.Forms.微生物列表(Me)
    Private 诊断列表 As New Sunny.UI.Demo.Forms.诊断列表(Me)

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(form As 查询)
        InitializeComponent()
        Me.查询 = form
        ' Opened by 查询 to change a stay, it offers 取消.
        Button2.Visible = True
    End Sub

    Private Sub InitializeControls()
        RkksCBB.DataSource = DBOperation.DBOperate("SELECT 入科科室 FROM 入科科室列表")
        RkksCBB.DisplayMember = "入科科室"
        CkqxCBB.DataSource = DBOperation.DBOperate("SELECT 出科科室 FROM 出科科室列表")
        CkqxCBB.DisplayMember = "出科科室"
        YlzCBB.DataSource = DBOperation.DBOperate("SELECT * FROM 医疗组")
        YlzCBB.DisplayMember = "医疗组"
        BindTreeView("其他")
        VTEpgsjCBB.DataSource = DBOperation.DBOperate("SELECT * FROM VTE评估时机")
        VTEpgsjCBB.DisplayMember = "VTE评估时机"
        BindTreeView("VTE基础预防")
        BindTreeView("VTE物理预防")
        BindTreeView("VTE药物预防")
        BindTreeView("VTE辅助检查")
        BindTreeView("VTE治疗措施")
        BindTreeView("VTE事件")
        For Each c In {"药物名称", "单剂量", "DDD值", "总支数", "DDDs"}
            YwDGV2.Columns.Add(c, c)
        Next
        For Each c In {"诊断名称", "院感", "耐药", "微生物1", "微生物2", "微生物3", "微生物4"}
            GrwswDGV.Columns.Add(c, c)
        Next
        For Each c In {"评估时机", "Caprini评分", "Caprini结果", "Padua评分", "Padua结果", "出血风险", "基础预防", "物理预防", "药物预防", "Wells评分DVT", "Wells结果DVT",
                "Wells评分PE", "Wells结果PE", "辅助检查", "VTE", "DVT新发", "DVT带入", "PE新发", "PE带入", "治疗措施", "事件"}
            VTEDGV.Columns.Add(c, c)
        Next
        TP2sxButton_Click(Nothing, Nothing)
        TP3sxButton_Click(Nothing, Nothing)
        TP5sxButton_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Lists the rows of a dictionary table as the check-box nodes of its picker.
    ''' </summary>
    Private Sub BindTreeView(table As String)
        Dim tree As UIComboTreeView = {qtCTV, VTEjcyfCTV, VTEwlyfCTV, VTEywyfCTV, VTEfzjcCTV, VTEzlcsCTV, VTExgsjCTV}(
            Array.IndexOf({"其他", "VTE基础预防", "VTE物理预防", "VTE药物预防", "VTE辅助检查", "VTE治疗措施", "VTE事件"}, table))
        tree.Nodes.Clear()
        For Each row As DataRow In DBOperation.DBOperate("SELECT * FROM " & table).Rows
            tree.Nodes.Add(row(0).ToString)
        Next
    End Sub

End Class
End Namespace
