Namespace Sunny.UI.Demo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Wells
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
        Me.D1CB = New Sunny.UI.UICheckBox()
        Me.D2CB = New Sunny.UI.UICheckBox()
        Me.D3CB = New Sunny.UI.UICheckBox()
        Me.D4CB = New Sunny.UI.UICheckBox()
        Me.D5CB = New Sunny.UI.UICheckBox()
        Me.D6CB = New Sunny.UI.UICheckBox()
        Me.D7CB = New Sunny.UI.UICheckBox()
        Me.D8CB = New Sunny.UI.UICheckBox()
        Me.D9CB = New Sunny.UI.UICheckBox()
        Me.D10CB = New Sunny.UI.UICheckBox()
        Me.UiGroupBox2 = New Sunny.UI.UIGroupBox()
        Me.P1CB = New Sunny.UI.UICheckBox()
        Me.P2CB = New Sunny.UI.UICheckBox()
        Me.P3CB = New Sunny.UI.UICheckBox()
        Me.P4CB = New Sunny.UI.UICheckBox()
        Me.P5CB = New Sunny.UI.UICheckBox()
        Me.P6CB = New Sunny.UI.UICheckBox()
        Me.P7CB = New Sunny.UI.UICheckBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.DvtTB = New Sunny.UI.UITextBox()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.DvtJgTB = New Sunny.UI.UITextBox()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.PeTB = New Sunny.UI.UITextBox()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.PeJgTB = New Sunny.UI.UITextBox()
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
        Me.BTLB.Text = "Wells评分（DVT/PE）"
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
        Me.UiGroupBox1.Controls.Add(Me.D1CB)
        Me.UiGroupBox1.Controls.Add(Me.D2CB)
        Me.UiGroupBox1.Controls.Add(Me.D3CB)
        Me.UiGroupBox1.Controls.Add(Me.D4CB)
        Me.UiGroupBox1.Controls.Add(Me.D5CB)
        Me.UiGroupBox1.Controls.Add(Me.D6CB)
        Me.UiGroupBox1.Controls.Add(Me.D7CB)
        Me.UiGroupBox1.Controls.Add(Me.D8CB)
        Me.UiGroupBox1.Controls.Add(Me.D9CB)
        Me.UiGroupBox1.Controls.Add(Me.D10CB)
        Me.UiGroupBox1.Location = New System.Drawing.Point(15, 152)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(466, 330)
        Me.UiGroupBox1.Text = "Wells-DVT"
        '
        'D1CB
        '
        Me.D1CB.Location = New System.Drawing.Point(14, 32)
        Me.D1CB.Name = "D1CB"
        Me.D1CB.Size = New System.Drawing.Size(440, 29)
        Me.D1CB.Text = "活动性肿瘤（1分）"
        '
        'D2CB
        '
        Me.D2CB.Location = New System.Drawing.Point(14, 61)
        Me.D2CB.Name = "D2CB"
        Me.D2CB.Size = New System.Drawing.Size(440, 29)
        Me.D2CB.Text = "下肢瘫痪、轻瘫或近期石膏固定（1分）"
        '
        'D3CB
        '
        Me.D3CB.Location = New System.Drawing.Point(14, 90)
        Me.D3CB.Name = "D3CB"
        Me.D3CB.Size = New System.Drawing.Size(440, 29)
        Me.D3CB.Text = "近期卧床≥3天或12周内大手术（1分）"
        '
        'D4CB
        '
        Me.D4CB.Location = New System.Drawing.Point(14, 119)
        Me.D4CB.Name = "D4CB"
        Me.D4CB.Size = New System.Drawing.Size(440, 29)
        Me.D4CB.Text = "沿深静脉走行的局部压痛（1分）"
        '
        'D5CB
        '
        Me.D5CB.Location = New System.Drawing.Point(14, 148)
        Me.D5CB.Name = "D5CB"
        Me.D5CB.Size = New System.Drawing.Size(440, 29)
        Me.D5CB.Text = "整个下肢肿胀（1分）"
        '
        'D6CB
        '
        Me.D6CB.Location = New System.Drawing.Point(14, 177)
        Me.D6CB.Name = "D6CB"
        Me.D6CB.Size = New System.Drawing.Size(440, 29)
        Me.D6CB.Text = "小腿周径较健侧增大≥3cm（1分）"
        '
        'D7CB
        '
        Me.D7CB.Location = New System.Drawing.Point(14, 206)
        Me.D7CB.Name = "D7CB"
        Me.D7CB.Size = New System.Drawing.Size(440, 29)
        Me.D7CB.Text = "患肢凹陷性水肿（1分）"
        '
        'D8CB
        '
        Me.D8CB.Location = New System.Drawing.Point(14, 235)
        Me.D8CB.Name = "D8CB"
        Me.D8CB.Size = New System.Drawing.Size(440, 29)
        Me.D8CB.Text = "非曲张性浅静脉侧支循环（1分）"
        '
        'D9CB
        '
        Me.D9CB.Location = New System.Drawing.Point(14, 264)
        Me.D9CB.Name = "D9CB"
        Me.D9CB.Size = New System.Drawing.Size(440, 29)
        Me.D9CB.Text = "既往DVT病史（1分）"
        '
        'D10CB
        '
        Me.D10CB.Location = New System.Drawing.Point(14, 293)
        Me.D10CB.Name = "D10CB"
        Me.D10CB.Size = New System.Drawing.Size(440, 29)
        Me.D10CB.Text = "其他诊断可能性≥DVT（-2分）"
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Controls.Add(Me.P1CB)
        Me.UiGroupBox2.Controls.Add(Me.P2CB)
        Me.UiGroupBox2.Controls.Add(Me.P3CB)
        Me.UiGroupBox2.Controls.Add(Me.P4CB)
        Me.UiGroupBox2.Controls.Add(Me.P5CB)
        Me.UiGroupBox2.Controls.Add(Me.P6CB)
        Me.UiGroupBox2.Controls.Add(Me.P7CB)
        Me.UiGroupBox2.Location = New System.Drawing.Point(491, 152)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(466, 330)
        Me.UiGroupBox2.Text = "Wells-PE"
        '
        'P1CB
        '
        Me.P1CB.Location = New System.Drawing.Point(14, 32)
        Me.P1CB.Name = "P1CB"
        Me.P1CB.Size = New System.Drawing.Size(440, 29)
        Me.P1CB.Text = "DVT的临床症状和体征（3分）"
        '
        'P2CB
        '
        Me.P2CB.Location = New System.Drawing.Point(14, 61)
        Me.P2CB.Name = "P2CB"
        Me.P2CB.Size = New System.Drawing.Size(440, 29)
        Me.P2CB.Text = "其他诊断可能性小于PE（3分）"
        '
        'P3CB
        '
        Me.P3CB.Location = New System.Drawing.Point(14, 90)
        Me.P3CB.Name = "P3CB"
        Me.P3CB.Size = New System.Drawing.Size(440, 29)
        Me.P3CB.Text = "心率>100次/分（1.5分）"
        '
        'P4CB
        '
        Me.P4CB.Location = New System.Drawing.Point(14, 119)
        Me.P4CB.Name = "P4CB"
        Me.P4CB.Size = New System.Drawing.Size(440, 29)
        Me.P4CB.Text = "制动≥3天或4周内手术（1.5分）"
        '
        'P5CB
        '
        Me.P5CB.Location = New System.Drawing.Point(14, 148)
        Me.P5CB.Name = "P5CB"
        Me.P5CB.Size = New System.Drawing.Size(440, 29)
        Me.P5CB.Text = "既往DVT或PE病史（1.5分）"
        '
        'P6CB
        '
        Me.P6CB.Location = New System.Drawing.Point(14, 177)
        Me.P6CB.Name = "P6CB"
        Me.P6CB.Size = New System.Drawing.Size(440, 29)
        Me.P6CB.Text = "咯血（1分）"
        '
        'P7CB
        '
        Me.P7CB.Location = New System.Drawing.Point(14, 206)
        Me.P7CB.Name = "P7CB"
        Me.P7CB.Size = New System.Drawing.Size(440, 29)
        Me.P7CB.Text = "恶性肿瘤（1分）"
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Location = New System.Drawing.Point(15, 504)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Text = "DVT总分："
        '
        'DvtTB
        '
        Me.DvtTB.Location = New System.Drawing.Point(105, 500)
        Me.DvtTB.Name = "DvtTB"
        Me.DvtTB.ReadOnly = True
        Me.DvtTB.Size = New System.Drawing.Size(62, 29)
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Location = New System.Drawing.Point(180, 504)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Text = "DVT："
        '
        'DvtJgTB
        '
        Me.DvtJgTB.Location = New System.Drawing.Point(230, 500)
        Me.DvtJgTB.Name = "DvtJgTB"
        Me.DvtJgTB.ReadOnly = True
        Me.DvtJgTB.Size = New System.Drawing.Size(90, 29)
        '
        'UiLabel5
        '
        Me.UiLabel5.AutoSize = True
        Me.UiLabel5.Location = New System.Drawing.Point(491, 504)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Text = "PE总分："
        '
        'PeTB
        '
        Me.PeTB.Location = New System.Drawing.Point(570, 500)
        Me.PeTB.Name = "PeTB"
        Me.PeTB.ReadOnly = True
        Me.PeTB.Size = New System.Drawing.Size(62, 29)
        '
        'UiLabel6
        '
        Me.UiLabel6.AutoSize = True
        Me.UiLabel6.Location = New System.Drawing.Point(645, 504)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Text = "PE："
        '
        'PeJgTB
        '
        Me.PeJgTB.Location = New System.Drawing.Point(690, 500)
        Me.PeJgTB.Name = "PeJgTB"
        Me.PeJgTB.ReadOnly = True
        Me.PeJgTB.Size = New System.Drawing.Size(90, 29)
        '
        'FhButton
        '
        Me.FhButton.Location = New System.Drawing.Point(857, 496)
        Me.FhButton.Name = "FhButton"
        Me.FhButton.Size = New System.Drawing.Size(85, 37)
        Me.FhButton.Text = "返回"
        Me.FhButton.Visible = False
        '
        'Wells
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 550)
        Me.Controls.Add(Me.BTLB)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.UiGroupBox2)
        Me.Controls.Add(Me.UiLabel3)
        Me.Controls.Add(Me.DvtTB)
        Me.Controls.Add(Me.UiLabel4)
        Me.Controls.Add(Me.DvtJgTB)
        Me.Controls.Add(Me.UiLabel5)
        Me.Controls.Add(Me.PeTB)
        Me.Controls.Add(Me.UiLabel6)
        Me.Controls.Add(Me.PeJgTB)
        Me.Controls.Add(Me.FhButton)
        Me.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Name = "Wells"
        Me.Text = "Wells"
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
    Friend WithEvents D1CB As UICheckBox
    Friend WithEvents D2CB As UICheckBox
    Friend WithEvents D3CB As UICheckBox
    Friend WithEvents D4CB As UICheckBox
    Friend WithEvents D5CB As UICheckBox
    Friend WithEvents D6CB As UICheckBox
    Friend WithEvents D7CB As UICheckBox
    Friend WithEvents D8CB As UICheckBox
    Friend WithEvents D9CB As UICheckBox
    Friend WithEvents D10CB As UICheckBox
    Friend WithEvents UiGroupBox2 As UIGroupBox
    Friend WithEvents P1CB As UICheckBox
    Friend WithEvents P2CB As UICheckBox
    Friend WithEvents P3CB As UICheckBox
    Friend WithEvents P4CB As UICheckBox
    Friend WithEvents P5CB As UICheckBox
    Friend WithEvents P6CB As UICheckBox
    Friend WithEvents P7CB As UICheckBox
    Friend WithEvents UiLabel3 As UILabel
    Friend WithEvents DvtTB As UITextBox
    Friend WithEvents UiLabel4 As UILabel
    Friend WithEvents DvtJgTB As UITextBox
    Friend WithEvents UiLabel5 As UILabel
    Friend WithEvents PeTB As UITextBox
    Friend WithEvents UiLabel6 As UILabel
    Friend WithEvents PeJgTB As UITextBox
    Friend WithEvents FhButton As UIButton
End Class
End Namespace
