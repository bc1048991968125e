Namespace Sunny.UI.Demo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 个人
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
        Me.YhmLB = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.YmmTB = New Sunny.UI.UITextBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.XmmTB = New Sunny.UI.UITextBox()
        Me.XgButton = New Sunny.UI.UIButton()
        Me.SuspendLayout()
        '
        'UiLabel1
        '
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Location = New System.Drawing.Point(30, 30)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(90, 29)
        Me.UiLabel1.TabIndex = 0
        Me.UiLabel1.Text = "用户："
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YhmLB
        '
        Me.YhmLB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YhmLB.Location = New System.Drawing.Point(125, 30)
        Me.YhmLB.Name = "YhmLB"
        Me.YhmLB.Size = New System.Drawing.Size(200, 29)
        Me.YhmLB.TabIndex = 1
        Me.YhmLB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel2
        '
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(30, 75)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(90, 29)
        Me.UiLabel2.TabIndex = 2
        Me.UiLabel2.Text = "原密码："
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'YmmTB
        '
        Me.YmmTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YmmTB.Location = New System.Drawing.Point(125, 75)
        Me.YmmTB.Name = "YmmTB"
        Me.YmmTB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.YmmTB.Size = New System.Drawing.Size(200, 29)
        Me.YmmTB.TabIndex = 3
        '
        'UiLabel3
        '
        Me.UiLabel3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel3.Location = New System.Drawing.Point(30, 120)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(90, 29)
        Me.UiLabel3.TabIndex = 4
        Me.UiLabel3.Text = "新密码："
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'XmmTB
        '
        Me.XmmTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XmmTB.Location = New System.Drawing.Point(125, 120)
        Me.XmmTB.Name = "XmmTB"
        Me.XmmTB.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.XmmTB.Size = New System.Drawing.Size(200, 29)
        Me.XmmTB.TabIndex = 5
        '
        'XgButton
        '
        Me.XgButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XgButton.Location = New System.Drawing.Point(125, 170)
        Me.XgButton.Name = "XgButton"
        Me.XgButton.Size = New System.Drawing.Size(120, 35)
        Me.XgButton.TabIndex = 6
        Me.XgButton.Text = "修改密码"
        '
        '个人
        '
        Me.AcceptButton = Me.XgButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 230)
        Me.Controls.Add(Me.XgButton)
        Me.Controls.Add(Me.XmmTB)
        Me.Controls.Add(Me.UiLabel3)
        Me.Controls.Add(Me.YmmTB)
        Me.Controls.Add(Me.UiLabel2)
        Me.Controls.Add(Me.YhmLB)
        Me.Controls.Add(Me.UiLabel1)
        Me.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "个人"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "个人"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents YhmLB As Sunny.UI.UILabel
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents YmmTB As Sunny.UI.UITextBox
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Friend WithEvents XmmTB As Sunny.UI.UITextBox
    Friend WithEvents XgButton As Sunny.UI.UIButton
End Class
End Namespace
