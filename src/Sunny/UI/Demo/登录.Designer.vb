Namespace Sunny.UI.Demo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 登录
    Inherits UIForm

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
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.YhmTB = New Sunny.UI.UITextBox()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.MmTB = New Sunny.UI.UITextBox()
        Me.DlButton = New Sunny.UI.UIButton()
        Me.QxButton = New Sunny.UI.UIButton()
        Me.SuspendLayout()
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Location = New System.Drawing.Point(40, 40)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(80, 29)
        Me.UiLabel1.TabIndex = 0
        Me.UiLabel1.Text = "用户名："
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YhmTB
        '
        Me.YhmTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YhmTB.Location = New System.Drawing.Point(125, 40)
        Me.YhmTB.Name = "YhmTB"
        Me.YhmTB.Size = New System.Drawing.Size(200, 29)
        Me.YhmTB.TabIndex = 1
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(40, 85)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(80, 29)
        Me.UiLabel2.TabIndex = 2
        Me.UiLabel2.Text = "密码："
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MmTB
        '
        Me.MmTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.MmTB.Location = New System.Drawing.Point(125, 85)
        Me.MmTB.Name = "MmTB"
        Me.MmTB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MmTB.Size = New System.Drawing.Size(200, 29)
        Me.MmTB.TabIndex = 3
        '
        'DlButton
        '
        Me.DlButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DlButton.Location = New System.Drawing.Point(125, 135)
        Me.DlButton.Name = "DlButton"
        Me.DlButton.Size = New System.Drawing.Size(90, 35)
        Me.DlButton.TabIndex = 4
        Me.DlButton.Text = "登录"
        '
        'QxButton
        '
        Me.QxButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.QxButton.Location = New System.Drawing.Point(235, 135)
        Me.QxButton.Name = "QxButton"
        Me.QxButton.Size = New System.Drawing.Size(90, 35)
        Me.QxButton.TabIndex = 5
        Me.QxButton.Text = "取消"
        '
        '登录
        '
        Me.AcceptButton = Me.DlButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.QxButton
        Me.ClientSize = New System.Drawing.Size(380, 200)
        Me.Controls.Add(Me.QxButton)
        Me.Controls.Add(Me.DlButton)
        Me.Controls.Add(Me.MmTB)
        Me.Controls.Add(Me.UiLabel2)
        Me.Controls.Add(Me.YhmTB)
        Me.Controls.Add(Me.UiLabel1)
        Me.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "登录"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ICU质控软件 - 登录"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents YhmTB As Sunny.UI.UITextBox
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents MmTB As Sunny.UI.UITextBox
    Friend WithEvents DlButton As Sunny.UI.UIButton
    Friend WithEvents QxButton As Sunny.UI.UIButton
End Class
End Namespace
