Namespace Sunny.UI.Demo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Home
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
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.YyTB = New Sunny.UI.UITextBox()
        Me.BcButton = New Sunny.UI.UIButton()
        Me.BBCheckBox = New Sunny.UI.UICheckBox()
        Me.SybLB = New Sunny.UI.UILabel()
        Me.SuspendLayout()
        '
        'BTLB
        '
        Me.BTLB.Font = New System.Drawing.Font("微软雅黑", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BTLB.Location = New System.Drawing.Point(0, 150)
        Me.BTLB.Name = "BTLB"
        Me.BTLB.Size = New System.Drawing.Size(1024, 80)
        Me.BTLB.TabIndex = 0
        Me.BTLB.Text = "ICU质控软件"
        Me.BTLB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Location = New System.Drawing.Point(250, 280)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(100, 29)
        Me.UiLabel1.TabIndex = 1
        Me.UiLabel1.Text = "医院名称："
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YyTB
        '
        Me.YyTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YyTB.Location = New System.Drawing.Point(355, 280)
        Me.YyTB.Name = "YyTB"
        Me.YyTB.Size = New System.Drawing.Size(300, 29)
        Me.YyTB.TabIndex = 2
        '
        'BcButton
        '
        Me.BcButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BcButton.Location = New System.Drawing.Point(670, 277)
        Me.BcButton.Name = "BcButton"
        Me.BcButton.Size = New System.Drawing.Size(90, 35)
        Me.BcButton.TabIndex = 3
        Me.BcButton.Text = "保存"
        '
        'BBCheckBox
        '
        Me.BBCheckBox.Enabled = False
        Me.BBCheckBox.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BBCheckBox.Location = New System.Drawing.Point(355, 330)
        Me.BBCheckBox.Name = "BBCheckBox"
        Me.BBCheckBox.Size = New System.Drawing.Size(120, 29)
        Me.BBCheckBox.TabIndex = 4
        Me.BBCheckBox.Text = "已注册"
        '
        'SybLB
        '
        Me.SybLB.AutoSize = True
        Me.SybLB.Font = New System.Drawing.Font("微软雅黑", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SybLB.Location = New System.Drawing.Point(440, 380)
        Me.SybLB.Name = "SybLB"
        Me.SybLB.Size = New System.Drawing.Size(146, 41)
        Me.SybLB.TabIndex = 5
        Me.SybLB.Text = "试用版本"
        Me.SybLB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SybLB.Visible = False
        '
        'Home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 781)
        Me.Controls.Add(Me.SybLB)
        Me.Controls.Add(Me.BBCheckBox)
        Me.Controls.Add(Me.BcButton)
        Me.Controls.Add(Me.YyTB)
        Me.Controls.Add(Me.UiLabel1)
        Me.Controls.Add(Me.BTLB)
        Me.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Name = "Home"
        Me.Text = "主页"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BTLB As Sunny.UI.UILabel
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents YyTB As Sunny.UI.UITextBox
    Friend WithEvents BcButton As Sunny.UI.UIButton
    Friend WithEvents BBCheckBox As Sunny.UI.UICheckBox
    Friend WithEvents SybLB As Sunny.UI.UILabel
End Class
End Namespace
