Namespace Sunny.UI.Demo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Padua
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
        Me.Wx1CB = New Sunny.UI.UICheckBox()
        Me.Wx2CB = New Sunny.UI.UICheckBox()
        Me.Wx3CB = New Sunny.UI.UICheckBox()
        Me.Wx4CB = New Sunny.UI.UICheckBox()
        Me.Wx5CB = New Sunny.UI.UICheckBox()
        Me.NlCB = New Sunny.UI.UICheckBox()
        Me.Wx6CB = New Sunny.UI.UICheckBox()
        Me.Wx7CB = New Sunny.UI.UICheckBox()
        Me.Wx8CB = New Sunny.UI.UICheckBox()
        Me.Wx9CB = New Sunny.UI.UICheckBox()
        Me.Wx10CB = New Sunny.UI.UICheckBox()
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
        Me.BTLB.Text = "Padua血栓风险评估"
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
        Me.UiGroupBox1.Controls.Add(Me.Wx1CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx2CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx3CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx4CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx5CB)
        Me.UiGroupBox1.Controls.Add(Me.NlCB)
        Me.UiGroupBox1.Controls.Add(Me.Wx6CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx7CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx8CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx9CB)
        Me.UiGroupBox1.Controls.Add(Me.Wx10CB)
        Me.UiGroupBox1.Location = New System.Drawing.Point(15, 152)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(942, 210)
        Me.UiGroupBox1.Text = "危险因素（年龄按上方年龄计分）"
        '
        'Wx1CB
        '
        Me.Wx1CB.Location = New System.Drawing.Point(14, 32)
        Me.Wx1CB.Name = "Wx1CB"
        Me.Wx1CB.Size = New System.Drawing.Size(455, 29)
        Me.Wx1CB.Text = "活动性恶性肿瘤（3分）"
        '
        'Wx2CB
        '
        Me.Wx2CB.Location = New System.Drawing.Point(14, 61)
        Me.Wx2CB.Name = "Wx2CB"
        Me.Wx2CB.Size = New System.Drawing.Size(455, 29)
        Me.Wx2CB.Text = "既往VTE病史（3分）"
        '
        'Wx3CB
        '
        Me.Wx3CB.Location = New System.Drawing.Point(14, 90)
        Me.Wx3CB.Name = "Wx3CB"
        Me.Wx3CB.Size = New System.Drawing.Size(455, 29)
        Me.Wx3CB.Text = "活动减少卧床≥3天（3分）"
        '
        'Wx4CB
        '
        Me.Wx4CB.Location = New System.Drawing.Point(14, 119)
        Me.Wx4CB.Name = "Wx4CB"
        Me.Wx4CB.Size = New System.Drawing.Size(455, 29)
        Me.Wx4CB.Text = "已知易栓症（3分）"
        '
        'Wx5CB
        '
        Me.Wx5CB.Location = New System.Drawing.Point(14, 148)
        Me.Wx5CB.Name = "Wx5CB"
        Me.Wx5CB.Size = New System.Drawing.Size(455, 29)
        Me.Wx5CB.Text = "近1个月创伤或手术（2分）"
        '
        'NlCB
        '
        Me.NlCB.Enabled = False
        Me.NlCB.Location = New System.Drawing.Point(14, 177)
        Me.NlCB.Name = "NlCB"
        Me.NlCB.Size = New System.Drawing.Size(455, 29)
        Me.NlCB.Text = "年龄≥70岁（1分）"
        '
        'Wx6CB
        '
        Me.Wx6CB.Location = New System.Drawing.Point(479, 32)
        Me.Wx6CB.Name = "Wx6CB"
        Me.Wx6CB.Size = New System.Drawing.Size(455, 29)
        Me.Wx6CB.Text = "心脏和/或呼吸衰竭（1分）"
        '
        'Wx7CB
        '
        Me.Wx7CB.Location = New System.Drawing.Point(479, 61)
        Me.Wx7CB.Name = "Wx7CB"
        Me.Wx7CB.Size = New System.Drawing.Size(455, 29)
        Me.Wx7CB.Text = "急性心肌梗死和/或缺血性脑卒中（1分）"
        '
        'Wx8CB
        '
        Me.Wx8CB.Location = New System.Drawing.Point(479, 90)
        Me.Wx8CB.Name = "Wx8CB"
        Me.Wx8CB.Size = New System.Drawing.Size(455, 29)
        Me.Wx8CB.Text = "急性感染和/或风湿性疾病（1分）"
        '
        'Wx9CB
        '
        Me.Wx9CB.Location = New System.Drawing.Point(479, 119)
        Me.Wx9CB.Name = "Wx9CB"
        Me.Wx9CB.Size = New System.Drawing.Size(455, 29)
        Me.Wx9CB.Text = "肥胖BMI≥30（1分）"
        '
        'Wx10CB
        '
        Me.Wx10CB.Location = New System.Drawing.Point(479, 148)
        Me.Wx10CB.Name = "Wx10CB"
        Me.Wx10CB.Size = New System.Drawing.Size(455, 29)
        Me.Wx10CB.Text = "正在进行激素治疗（1分）"
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Location = New System.Drawing.Point(15, 384)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Text = "总分："
        '
        'ZfTB
        '
        Me.ZfTB.Location = New System.Drawing.Point(65, 380)
        Me.ZfTB.Name = "ZfTB"
        Me.ZfTB.ReadOnly = True
        Me.ZfTB.Size = New System.Drawing.Size(62, 29)
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Location = New System.Drawing.Point(160, 384)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Text = "风险等级："
        '
        'JgTB
        '
        Me.JgTB.Location = New System.Drawing.Point(245, 380)
        Me.JgTB.Name = "JgTB"
        Me.JgTB.ReadOnly = True
        Me.JgTB.Size = New System.Drawing.Size(90, 29)
        '
        'FhButton
        '
        Me.FhButton.Location = New System.Drawing.Point(857, 376)
        Me.FhButton.Name = "FhButton"
        Me.FhButton.Size = New System.Drawing.Size(85, 37)
        Me.FhButton.Text = "返回"
        Me.FhButton.Visible = False
        '
        'Padua
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 430)
        Me.Controls.Add(Me.BTLB)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.UiLabel3)
        Me.Controls.Add(Me.ZfTB)
        Me.Controls.Add(Me.UiLabel4)
        Me.Controls.Add(Me.JgTB)
        Me.Controls.Add(Me.FhButton)
        Me.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Name = "Padua"
        Me.Text = "Padua"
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
    Friend WithEvents Wx1CB As UICheckBox
    Friend WithEvents Wx2CB As UICheckBox
    Friend WithEvents Wx3CB As UICheckBox
    Friend WithEvents Wx4CB As UICheckBox
    Friend WithEvents Wx5CB As UICheckBox
    Friend WithEvents NlCB As UICheckBox
    Friend WithEvents Wx6CB As UICheckBox
    Friend WithEvents Wx7CB As UICheckBox
    Friend WithEvents Wx8CB As UICheckBox
    Friend WithEvents Wx9CB As UICheckBox
    Friend WithEvents Wx10CB As UICheckBox
    Friend WithEvents UiLabel3 As UILabel
    Friend WithEvents ZfTB As UITextBox
    Friend WithEvents UiLabel4 As UILabel
    Friend WithEvents JgTB As UITextBox
    Friend WithEvents FhButton As UIButton
End Class
End Namespace
