Namespace Sunny.UI.Demo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Caprini
    Inherits UIPage

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.BTLB = New Sunny.UI.UILabel()
        Me.UiGroupBox3 = New Sunny.UI.UIGroupBox()
        Me.XMLabel = New Sunny.UI.UILabel()
        Me.XmTB = New Sunny.UI.UITextBox()
        Me.ZyhLabel = New Sunny.UI.UILabel()
        Me.ZyhTB = New Sunny.UI.UITextBox()
        Me.NlLabel = New Sunny.UI.UILabel()
        Me.NlTB = New Sunny.UI.UITextBox()
        Me.UiGroupBox1 = New Sunny.UI.UIGroupBox()
        Me.Nl1CB = New Sunny.UI.UICheckBox()
        Me.Wx1CB = New Sunny.UI.UICheckBox()
        Me.Wx2CB = New Sunny.UI.UICheckBox()
        Me.Wx3CB = New Sunny.UI.UICheckBox()
        Me.Wx4CB = New Sunny.UI.UICheckBox()
        Me.Wx5CB = New Sunny.UI.UICheckBox()
        Me.Wx6CB = New Sunny.UI.UICheckBox()
        Me.Wx7CB = New Sunny.UI.UICheckBox()
        Me.Wx8CB = New Sunny.UI.UICheckBox()
        Me.Wx9CB = New Sunny.UI.UICheckBox()
        Me.Wx10CB = New Sunny.UI.UICheckBox()
        Me.Wx11CB = New Sunny.UI.UICheckBox()
        Me.Wx12CB = New Sunny.UI.UICheckBox()
        Me.Wx13CB = New Sunny.UI.UICheckBox()
        Me.Wx14CB = New Sunny.UI.UICheckBox()
        Me.Wx15CB = New Sunny.UI.UICheckBox()
        Me.Nl2CB = New Sunny.UI.UICheckBox()
        Me.Wx16CB = New Sunny.UI.UICheckBox()
        Me.Wx17CB = New Sunny.UI.UICheckBox()
        Me.Wx18CB = New Sunny.UI.UICheckBox()
        Me.Wx19CB = New Sunny.UI.UICheckBox()
        Me.Wx20CB = New Sunny.UI.UICheckBox()
        Me.Wx21CB = New Sunny.UI.UICheckBox()
        Me.Wx22CB = New Sunny.UI.UICheckBox()
        Me.Nl3CB = New Sunny.UI.UICheckBox()
        Me.Wx23CB = New Sunny.UI.UICheckBox()
        Me.Wx24CB = New Sunny.UI.UICheckBox()
        Me.Wx25CB = New Sunny.UI.UICheckBox()
        Me.Wx26CB = New Sunny.UI.UICheckBox()
        Me.Wx27CB = New Sunny.UI.UICheckBox()
        Me.Wx28CB = New Sunny.UI.UICheckBox()
        Me.Wx29CB = New Sunny.UI.UICheckBox()
        Me.Wx30CB = New Sunny.UI.UICheckBox()
        Me.Wx31CB = New Sunny.UI.UICheckBox()
        Me.Wx32CB = New Sunny.UI.UICheckBox()
        Me.Wx33CB = New Sunny.UI.UICheckBox()
        Me.Wx34CB = New Sunny.UI.UICheckBox()
        Me.Wx35CB = New Sunny.UI.UICheckBox()
        Me.Wx36CB = New Sunny.UI.UICheckBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.ZfTB = New Sunny.UI.UITextBox()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.JgTB = New Sunny.UI.UITextBox()
        Me.FhButton = New Sunny.UI.UIButton()
        Me.UiGroupBox3.SuspendLayout()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BTLB
        '
        Me.BTLB.AutoSize = True
        Me.BTLB.Font = New System.Drawing.Font("微软雅黑", 24.0!)
        Me.BTLB.Location = New System.Drawing.Point(15, 12)
        Me.BTLB.Name = "BTLB"
        Me.BTLB.Text = "Caprini血栓风险评估"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Controls.Add(Me.XMLabel)
        Me.UiGroupBox3.Controls.Add(Me.XmTB)
        Me.UiGroupBox3.Controls.Add(Me.ZyhLabel)
        Me.UiGroupBox3.Controls.Add(Me.ZyhTB)
        Me.UiGroupBox3.Controls.Add(Me.NlLabel)
        Me.UiGroupBox3.Controls.Add(Me.NlTB)
        Me.UiGroupBox3.Location = New System.Drawing.Point(15, 65)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(942, 77)
        Me.UiGroupBox3.Text = "基本信息"
        '
        'XMLabel
        '
        Me.XMLabel.AutoSize = True
        Me.XMLabel.Location = New System.Drawing.Point(9, 40)
        Me.XMLabel.Name = "XMLabel"
        Me.XMLabel.Text = "姓名："
        '
        'XmTB
        '
        Me.XmTB.Location = New System.Drawing.Point(59, 36)
        Me.XmTB.Name = "XmTB"
        Me.XmTB.Size = New System.Drawing.Size(111, 29)
        '
        'ZyhLabel
        '
        Me.ZyhLabel.AutoSize = True
        Me.ZyhLabel.Location = New System.Drawing.Point(173, 40)
        Me.ZyhLabel.Name = "ZyhLabel"
        Me.ZyhLabel.Text = "住院号："
        '
        'ZyhTB
        '
        Me.ZyhTB.Location = New System.Drawing.Point(239, 36)
        Me.ZyhTB.Name = "ZyhTB"
        Me.ZyhTB.Size = New System.Drawing.Size(92, 29)
        '
        'NlLabel
        '
        Me.NlLabel.AutoSize = True
        Me.NlLabel.Location = New System.Drawing.Point(334, 40)
        Me.NlLabel.Name = "NlLabel"
        Me.NlLabel.Text = "年龄："
        '
        'NlTB
        '
        Me.NlTB.Location = New System.Drawing.Point(384, 36)
        Me.NlTB.Name = "NlTB"
        Me.NlTB.Size = New System.Drawing.Size(48, 29)
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.Nl1CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx1CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx2CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx3CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx4CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx5CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx6CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx7CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx8CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx9CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx10CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx11CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx12CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx13CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx14CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx15CB)
        Me.UiGroupBox1.Controls.Add(Me.Nl2CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx16CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx17CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx18CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx19CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx20CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx21CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx22CB)
        Me.UiGroupBox1.Controls.Add(Me.Nl3CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx23CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx24CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx25CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx26CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx27CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx28CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx29CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx30CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx31CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx32CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx33CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx34CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx35CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx36CB)
        Me.UiGroupBox1.Location = New System.Drawing.Point(15, 152)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(942, 420)
        Me.UiGroupBox1.Text = "危险因素（年龄按上方年龄计分）"
        '
        'Nl1CB
        '
        Me.Nl1CB.Enabled = False
        Me.Nl1CB.Location = New System.Drawing.Point(14, 32)
        Me.Nl1CB.Name = "Nl1CB"
        Me.Nl1CB.Size = New System.Drawing.Size(300, 29)
        Me.Nl1CB.Text = "年龄41-60岁（1分）"
        '
        'Wx1CB
        '
        Me.Wx1CB.Location = New System.Drawing.Point(14, 61)
        Me.Wx1CB.Name = "Wx1CB"
        Me.Wx1CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx1CB.Text = "计划小手术（1分）"
        '
        'Wx2CB
        '
        Me.Wx2CB.Location = New System.Drawing.Point(14, 90)
        Me.Wx2CB.Name = "Wx2CB"
        Me.Wx2CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx2CB.Text = "近1个月大手术史（1分）"
        '
        'Wx3CB
        '
        Me.Wx3CB.Location = New System.Drawing.Point(14, 119)
        Me.Wx3CB.Name = "Wx3CB"
        Me.Wx3CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx3CB.Text = "静脉曲张（1分）"
        '
        'Wx4CB
        '
        Me.Wx4CB.Location = New System.Drawing.Point(14, 148)
        Me.Wx4CB.Name = "Wx4CB"
        Me.Wx4CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx4CB.Text = "炎症性肠病史（1分）"
        '
        'Wx5CB
        '
        Me.Wx5CB.Location = New System.Drawing.Point(14, 177)
        Me.Wx5CB.Name = "Wx5CB"
        Me.Wx5CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx5CB.Text = "下肢肿胀（1分）"
        '
        'Wx6CB
        '
        Me.Wx6CB.Location = New System.Drawing.Point(14, 206)
        Me.Wx6CB.Name = "Wx6CB"
        Me.Wx6CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx6CB.Text = "肥胖BMI>25（1分）"
        '
        'Wx7CB
        '
        Me.Wx7CB.Location = New System.Drawing.Point(14, 235)
        Me.Wx7CB.Name = "Wx7CB"
        Me.Wx7CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx7CB.Text = "急性心肌梗死（1分）"
        '
        'Wx8CB
        '
        Me.Wx8CB.Location = New System.Drawing.Point(14, 264)
        Me.Wx8CB.Name = "Wx8CB"
        Me.Wx8CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx8CB.Text = "近1个月充血性心衰（1分）"
        '
        'Wx9CB
        '
        Me.Wx9CB.Location = New System.Drawing.Point(14, 293)
        Me.Wx9CB.Name = "Wx9CB"
        Me.Wx9CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx9CB.Text = "近1个月脓毒症（1分）"
        '
        'Wx10CB
        '
        Me.Wx10CB.Location = New System.Drawing.Point(14, 322)
        Me.Wx10CB.Name = "Wx10CB"
        Me.Wx10CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx10CB.Text = "近1个月严重肺病含肺炎（1分）"
        '
        'Wx11CB
        '
        Me.Wx11CB.Location = New System.Drawing.Point(14, 351)
        Me.Wx11CB.Name = "Wx11CB"
        Me.Wx11CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx11CB.Text = "肺功能异常COPD（1分）"
        '
        'Wx12CB
        '
        Me.Wx12CB.Location = New System.Drawing.Point(14, 380)
        Me.Wx12CB.Name = "Wx12CB"
        Me.Wx12CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx12CB.Text = "卧床的内科患者（1分）"
        '
        'Wx13CB
        '
        Me.Wx13CB.Location = New System.Drawing.Point(324, 32)
        Me.Wx13CB.Name = "Wx13CB"
        Me.Wx13CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx13CB.Text = "口服避孕药或激素替代（1分）"
        '
        'Wx14CB
        '
        Me.Wx14CB.Location = New System.Drawing.Point(324, 61)
        Me.Wx14CB.Name = "Wx14CB"
        Me.Wx14CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx14CB.Text = "妊娠期或产后1个月内（1分）"
        '
        'Wx15CB
        '
        Me.Wx15CB.Location = New System.Drawing.Point(324, 90)
        Me.Wx15CB.Name = "Wx15CB"
        Me.Wx15CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx15CB.Text = "不明原因死产或反复流产史（1分）"
        '
        'Nl2CB
        '
        Me.Nl2CB.Enabled = False
        Me.Nl2CB.Location = New System.Drawing.Point(324, 119)
        Me.Nl2CB.Name = "Nl2CB"
        Me.Nl2CB.Size = New System.Drawing.Size(300, 29)
        Me.Nl2CB.Text = "年龄61-74岁（2分）"
        '
        'Wx16CB
        '
        Me.Wx16CB.Location = New System.Drawing.Point(324, 148)
        Me.Wx16CB.Name = "Wx16CB"
        Me.Wx16CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx16CB.Text = "关节镜手术（2分）"
        '
        'Wx17CB
        '
        Me.Wx17CB.Location = New System.Drawing.Point(324, 177)
        Me.Wx17CB.Name = "Wx17CB"
        Me.Wx17CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx17CB.Text = "恶性肿瘤现患或既往（2分）"
        '
        'Wx18CB
        '
        Me.Wx18CB.Location = New System.Drawing.Point(324, 206)
        Me.Wx18CB.Name = "Wx18CB"
        Me.Wx18CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx18CB.Text = "大手术>45分钟（2分）"
        '
        'Wx19CB
        '
        Me.Wx19CB.Location = New System.Drawing.Point(324, 235)
        Me.Wx19CB.Name = "Wx19CB"
        Me.Wx19CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx19CB.Text = "腹腔镜手术>45分钟（2分）"
        '
        'Wx20CB
        '
        Me.Wx20CB.Location = New System.Drawing.Point(324, 264)
        Me.Wx20CB.Name = "Wx20CB"
        Me.Wx20CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx20CB.Text = "卧床>72小时（2分）"
        '
        'Wx21CB
        '
        Me.Wx21CB.Location = New System.Drawing.Point(324, 293)
        Me.Wx21CB.Name = "Wx21CB"
        Me.Wx21CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx21CB.Text = "石膏固定<1个月（2分）"
        '
        'Wx22CB
        '
        Me.Wx22CB.Location = New System.Drawing.Point(324, 322)
        Me.Wx22CB.Name = "Wx22CB"
        Me.Wx22CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx22CB.Text = "中心静脉置管（2分）"
        '
        'Nl3CB
        '
        Me.Nl3CB.Enabled = False
        Me.Nl3CB.Location = New System.Drawing.Point(324, 351)
        Me.Nl3CB.Name = "Nl3CB"
        Me.Nl3CB.Size = New System.Drawing.Size(300, 29)
        Me.Nl3CB.Text = "年龄≥75岁（3分）"
        '
        'Wx23CB
        '
        Me.Wx23CB.Location = New System.Drawing.Point(324, 380)
        Me.Wx23CB.Name = "Wx23CB"
        Me.Wx23CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx23CB.Text = "DVT/PE病史（3分）"
        '
        'Wx24CB
        '
        Me.Wx24CB.Location = New System.Drawing.Point(634, 32)
        Me.Wx24CB.Name = "Wx24CB"
        Me.Wx24CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx24CB.Text = "血栓家族史（3分）"
        '
        'Wx25CB
        '
        Me.Wx25CB.Location = New System.Drawing.Point(634, 61)
        Me.Wx25CB.Name = "Wx25CB"
        Me.Wx25CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx25CB.Text = "凝血因子V Leiden阳性（3分）"
        '
        'Wx26CB
        '
        Me.Wx26CB.Location = New System.Drawing.Point(634, 90)
        Me.Wx26CB.Name = "Wx26CB"
        Me.Wx26CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx26CB.Text = "凝血酶原20210A阳性（3分）"
        '
        'Wx27CB
        '
        Me.Wx27CB.Location = New System.Drawing.Point(634, 119)
        Me.Wx27CB.Name = "Wx27CB"
        Me.Wx27CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx27CB.Text = "血清同型半胱氨酸升高（3分）"
        '
        'Wx28CB
        '
        Me.Wx28CB.Location = New System.Drawing.Point(634, 148)
        Me.Wx28CB.Name = "Wx28CB"
        Me.Wx28CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx28CB.Text = "狼疮抗凝物阳性（3分）"
        '
        'Wx29CB
        '
        Me.Wx29CB.Location = New System.Drawing.Point(634, 177)
        Me.Wx29CB.Name = "Wx29CB"
        Me.Wx29CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx29CB.Text = "抗心磷脂抗体升高（3分）"
        '
        'Wx30CB
        '
        Me.Wx30CB.Location = New System.Drawing.Point(634, 206)
        Me.Wx30CB.Name = "Wx30CB"
        Me.Wx30CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx30CB.Text = "肝素诱导的血小板减少症（3分）"
        '
        'Wx31CB
        '
        Me.Wx31CB.Location = New System.Drawing.Point(634, 235)
        Me.Wx31CB.Name = "Wx31CB"
        Me.Wx31CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx31CB.Text = "其他血栓形成倾向（3分）"
        '
        'Wx32CB
        '
        Me.Wx32CB.Location = New System.Drawing.Point(634, 264)
        Me.Wx32CB.Name = "Wx32CB"
        Me.Wx32CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx32CB.Text = "择期下肢关节置换术（5分）"
        '
        'Wx33CB
        '
        Me.Wx33CB.Location = New System.Drawing.Point(634, 293)
        Me.Wx33CB.Name = "Wx33CB"
        Me.Wx33CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx33CB.Text = "近1个月髋/骨盆/下肢骨折（5分）"
        '
        'Wx34CB
        '
        Me.Wx34CB.Location = New System.Drawing.Point(634, 322)
        Me.Wx34CB.Name = "Wx34CB"
        Me.Wx34CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx34CB.Text = "近1个月脑卒中（5分）"
        '
        'Wx35CB
        '
        Me.Wx35CB.Location = New System.Drawing.Point(634, 351)
        Me.Wx35CB.Name = "Wx35CB"
        Me.Wx35CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx35CB.Text = "近1个月多发性创伤（5分）"
        '
        'Wx36CB
        '
        Me.Wx36CB.Location = New System.Drawing.Point(634, 380)
        Me.Wx36CB.Name = "Wx36CB"
        Me.Wx36CB.Size = New System.Drawing.Size(300, 29)
        Me.Wx36CB.Text = "近1个月急性脊髓损伤瘫痪（5分）"
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Location = New System.Drawing.Point(15, 594)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Text = "总分："
        '
        'ZfTB
        '
        Me.ZfTB.Location = New System.Drawing.Point(65, 590)
        Me.ZfTB.Name = "ZfTB"
        Me.ZfTB.ReadOnly = True
        Me.ZfTB.Size = New System.Drawing.Size(62, 29)
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Location = New System.Drawing.Point(160, 594)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Text = "风险等级："
        '
        'JgTB
        '
        Me.JgTB.Location = New System.Drawing.Point(245, 590)
        Me.JgTB.Name = "JgTB"
        Me.JgTB.ReadOnly = True
        Me.JgTB.Size = New System.Drawing.Size(90, 29)
        '
        'FhButton
        '
        Me.FhButton.Location = New System.Drawing.Point(857, 586)
        Me.FhButton.Name = "FhButton"
        Me.FhButton.Size = New System.Drawing.Size(85, 37)
        Me.FhButton.Text = "返回"
        Me.FhButton.Visible = False
        '
        'Caprini
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 640)
        Me.Controls.Add(Me.BTLB)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.UiLabel3)
        Me.Controls.Add(Me.ZfTB)
        Me.Controls.Add(Me.UiLabel4)
        Me.Controls.Add(Me.JgTB)
        Me.Controls.Add(Me.FhButton)
        Me.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Name = "Caprini"
        Me.Text = "Caprini"
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BTLB As UILabel
    Friend WithEvents UiGroupBox3 As UIGroupBox
    Friend WithEvents XMLabel As UILabel
    Friend WithEvents XmTB As UITextBox
    Friend WithEvents ZyhLabel As UILabel
    Friend WithEvents ZyhTB As UITextBox
    Friend WithEvents NlLabel As UILabel
    Friend WithEvents NlTB As UITextBox
    Friend WithEvents UiGroupBox1 As UIGroupBox
    Friend WithEvents Nl1CB As UICheckBox
    Friend WithEvents Wx1CB As UICheckBox
    Friend WithEvents Wx2CB As UICheckBox
    Friend WithEvents Wx3CB As UICheckBox
    Friend WithEvents Wx4CB As UICheckBox
    Friend WithEvents Wx5CB As UICheckBox
    Friend WithEvents Wx6CB As UICheckBox
    Friend WithEvents Wx7CB As UICheckBox
    Friend WithEvents Wx8CB As UICheckBox
    Friend WithEvents Wx9CB As UICheckBox
    Friend WithEvents Wx10CB As UICheckBox
    Friend WithEvents Wx11CB As UICheckBox
    Friend WithEvents Wx12CB As UICheckBox
    Friend WithEvents Wx13CB As UICheckBox
    Friend WithEvents Wx14CB As UICheckBox
    Friend WithEvents Wx15CB As UICheckBox
    Friend WithEvents Nl2CB As UICheckBox
    Friend WithEvents Wx16CB As UICheckBox
    Friend WithEvents Wx17CB As UICheckBox
    Friend WithEvents Wx18CB As UICheckBox
    Friend WithEvents Wx19CB As UICheckBox
    Friend WithEvents Wx20CB As UICheckBox
    Friend WithEvents Wx21CB As UICheckBox
    Friend WithEvents Wx22CB As UICheckBox
    Friend WithEvents Nl3CB As UICheckBox
    Friend WithEvents Wx23CB As UICheckBox
    Friend WithEvents Wx24CB As UICheckBox
    Friend WithEvents Wx25CB As UICheckBox
    Friend WithEvents Wx26CB As UICheckBox
    Friend WithEvents Wx27CB As UICheckBox
    Friend WithEvents Wx28CB As UICheckBox
    Friend WithEvents Wx29CB As UICheckBox
    Friend WithEvents Wx30CB As UICheckBox
    Friend WithEvents Wx31CB As UICheckBox
    Friend WithEvents Wx32CB As UICheckBox
    Friend WithEvents Wx33CB As UICheckBox
    Friend WithEvents Wx34CB As UICheckBox
    Friend WithEvents Wx35CB As UICheckBox
    Friend WithEvents Wx36CB As UICheckBox
    Friend WithEvents UiLabel3 As UILabel
    Friend WithEvents ZfTB As UITextBox
    Friend WithEvents UiLabel4 As UILabel
    Friend WithEvents JgTB As UITextBox
    Friend WithEvents FhButton As UIButton
End Class
End Namespace
