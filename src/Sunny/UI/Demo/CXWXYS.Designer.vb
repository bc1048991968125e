Namespace Sunny.UI.Demo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CXWXYS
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
        Me.A1CB = New Sunny.UI.UICheckBox()
        Me.A2CB = New Sunny.UI.UICheckBox()
        Me.A3CB = New Sunny.UI.UICheckBox()
        Me.UiGroupBox2 = New Sunny.UI.UIGroupBox()
        Me.NlCB = New Sunny.UI.UICheckBox()
        Me.B1CB = New Sunny.UI.UICheckBox()
        Me.B2CB = New Sunny.UI.UICheckBox()
        Me.B3CB = New Sunny.UI.UICheckBox()
        Me.B4CB = New Sunny.UI.UICheckBox()
        Me.B5CB = New Sunny.UI.UICheckBox()
        Me.B6CB = New Sunny.UI.UICheckBox()
        Me.B7CB = New Sunny.UI.UICheckBox()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.JgTB = New Sunny.UI.UITextBox()
        Me.FhButton = New Sunny.UI.UIButton()
        Me.UiGroupBox3.SuspendLayout()
        Me.UiGroupBox1.SuspendLayout()
        Me.UiGroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BTLB
        '
        Me.BTLB.AutoSize = True
        Me.BTLB.Font = New System.Drawing.Font("微软雅黑", 24.0!)
        Me.BTLB.Location = New System.Drawing.Point(15, 12)
        Me.BTLB.Name = "BTLB"
        Me.BTLB.Text = "内科住院患者出血危险因素评估"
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
        Me.UiGroupBox1.Controls.Add(Me.A1CB)
        Me.UiGroupBox1.Controls.Add(Me.A2CB)
        Me.UiGroupBox1.Controls.Add(Me.A3CB)
        Me.UiGroupBox1.Location = New System.Drawing.Point(15, 152)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(942, 90)
        Me.UiGroupBox1.Text = "具有以下1项即为高风险"
        '
        'A1CB
        '
        Me.A1CB.Location = New System.Drawing.Point(14, 32)
        Me.A1CB.Name = "A1CB"
        Me.A1CB.Size = New System.Drawing.Size(300, 29)
        Me.A1CB.Text = "活动性胃十二指肠溃疡"
        '
        'A2CB
        '
        Me.A2CB.Location = New System.Drawing.Point(324, 32)
        Me.A2CB.Name = "A2CB"
        Me.A2CB.Size = New System.Drawing.Size(300, 29)
        Me.A2CB.Text = "入院前3个月内有出血事件"
        '
        'A3CB
        '
        Me.A3CB.Location = New System.Drawing.Point(634, 32)
        Me.A3CB.Name = "A3CB"
        Me.A3CB.Size = New System.Drawing.Size(300, 29)
        Me.A3CB.Text = "血小板计数<50×10⁹/L"
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Controls.Add(Me.NlCB)
        Me.UiGroupBox2.Controls.Add(Me.B1CB)
        Me.UiGroupBox2.Controls.Add(Me.B2CB)
        Me.UiGroupBox2.Controls.Add(Me.B3CB)
        Me.UiGroupBox2.Controls.Add(Me.B4CB)
        Me.UiGroupBox2.Controls.Add(Me.B5CB)
        Me.UiGroupBox2.Controls.Add(Me.B6CB)
        Me.UiGroupBox2.Controls.Add(Me.B7CB)
        Me.UiGroupBox2.Location = New System.Drawing.Point(15, 252)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(942, 150)
        Me.UiGroupBox2.Text = "具有以下3项及以上为高风险（年龄按上方年龄）"
        '
        'NlCB
        '
        Me.NlCB.Enabled = False
        Me.NlCB.Location = New System.Drawing.Point(14, 32)
        Me.NlCB.Name = "NlCB"
        Me.NlCB.Size = New System.Drawing.Size(300, 29)
        Me.NlCB.Text = "年龄≥85岁"
        '
        'B1CB
        '
        Me.B1CB.Location = New System.Drawing.Point(14, 61)
        Me.B1CB.Name = "B1CB"
        Me.B1CB.Size = New System.Drawing.Size(300, 29)
        Me.B1CB.Text = "肝功能不全（INR>1.5）"
        '
        'B2CB
        '
        Me.B2CB.Location = New System.Drawing.Point(14, 90)
        Me.B2CB.Name = "B2CB"
        Me.B2CB.Size = New System.Drawing.Size(300, 29)
        Me.B2CB.Text = "严重肾功能不全（GFR<30）"
        '
        'B3CB
        '
        Me.B3CB.Location = New System.Drawing.Point(324, 32)
        Me.B3CB.Name = "B3CB"
        Me.B3CB.Size = New System.Drawing.Size(300, 29)
        Me.B3CB.Text = "入住ICU或CCU"
        '
        'B4CB
        '
        Me.B4CB.Location = New System.Drawing.Point(324, 61)
        Me.B4CB.Name = "B4CB"
        Me.B4CB.Size = New System.Drawing.Size(300, 29)
        Me.B4CB.Text = "中心静脉置管"
        '
        'B5CB
        '
        Me.B5CB.Location = New System.Drawing.Point(324, 90)
        Me.B5CB.Name = "B5CB"
        Me.B5CB.Size = New System.Drawing.Size(300, 29)
        Me.B5CB.Text = "风湿性疾病"
        '
        'B6CB
        '
        Me.B6CB.Location = New System.Drawing.Point(634, 32)
        Me.B6CB.Name = "B6CB"
        Me.B6CB.Size = New System.Drawing.Size(300, 29)
        Me.B6CB.Text = "现患恶性肿瘤"
        '
        'B7CB
        '
        Me.B7CB.Location = New System.Drawing.Point(634, 61)
        Me.B7CB.Name = "B7CB"
        Me.B7CB.Size = New System.Drawing.Size(300, 29)
        Me.B7CB.Text = "男性"
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Location = New System.Drawing.Point(15, 424)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Text = "出血风险："
        '
        'JgTB
        '
        Me.JgTB.Location = New System.Drawing.Point(100, 420)
        Me.JgTB.Name = "JgTB"
        Me.JgTB.ReadOnly = True
        Me.JgTB.Size = New System.Drawing.Size(90, 29)
        '
        'FhButton
        '
        Me.FhButton.Location = New System.Drawing.Point(857, 416)
        Me.FhButton.Name = "FhButton"
        Me.FhButton.Size = New System.Drawing.Size(85, 37)
        Me.FhButton.Text = "返回"
        Me.FhButton.Visible = False
        '
        'CXWXYS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 470)
        Me.Controls.Add(Me.BTLB)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.UiGroupBox2)
        Me.Controls.Add(Me.UiLabel4)
        Me.Controls.Add(Me.JgTB)
        Me.Controls.Add(Me.FhButton)
        Me.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Name = "CXWXYS"
        Me.Text = "CXWXYS"
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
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
    Friend WithEvents A1CB As UICheckBox
    Friend WithEvents A2CB As UICheckBox
    Friend WithEvents A3CB As UICheckBox
    Friend WithEvents UiGroupBox2 As UIGroupBox
    Friend WithEvents NlCB As UICheckBox
    Friend WithEvents B1CB As UICheckBox
    Friend WithEvents B2CB As UICheckBox
    Friend WithEvents B3CB As UICheckBox
    Friend WithEvents B4CB As UICheckBox
    Friend WithEvents B5CB As UICheckBox
    Friend WithEvents B6CB As UICheckBox
    Friend WithEvents B7CB As UICheckBox
    Friend WithEvents UiLabel4 As UILabel
    Friend WithEvents JgTB As UITextBox
    Friend WithEvents FhButton As UIButton
End Class
End Namespace
