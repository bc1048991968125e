Namespace Sunny.UI.Demo.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 趋势图
    Inherits UIForm

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    'UserForm 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private Sub InitializeComponent()
        Me.yearCB = New Sunny.UI.UIComboBox()
        Me.lxCB = New Sunny.UI.UIComboBox()
        Me.XMLabel = New Sunny.UI.UILabel()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.copyButton = New Sunny.UI.UIButton()
        Me.UiRadioButton1 = New Sunny.UI.UIRadioButton()
        Me.UiRadioButton2 = New Sunny.UI.UIRadioButton()
        Me.SuspendLayout()
        '
        'yearCB
        '
        Me.yearCB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.yearCB.FillColor = System.Drawing.Color.White
        Me.yearCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.yearCB.Location = New System.Drawing.Point(63, 56)
        Me.yearCB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yearCB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.yearCB.Name = "yearCB"
        Me.yearCB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.yearCB.Size = New System.Drawing.Size(76, 29)
        Me.yearCB.TabIndex = 0
        Me.yearCB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lxCB
        '
        Me.lxCB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.lxCB.FillColor = System.Drawing.Color.White
        Me.lxCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.lxCB.Location = New System.Drawing.Point(213, 56)
        Me.lxCB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.lxCB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.lxCB.Name = "lxCB"
        Me.lxCB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.lxCB.Size = New System.Drawing.Size(143, 29)
        Me.lxCB.TabIndex = 1
        Me.lxCB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XMLabel
        '
        Me.XMLabel.AutoSize = True
        Me.XMLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XMLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.XMLabel.Location = New System.Drawing.Point(18, 58)
        Me.XMLabel.Name = "XMLabel"
        Me.XMLabel.Size = New System.Drawing.Size(42, 21)
        Me.XMLabel.TabIndex = 300
        Me.XMLabel.Text = "年："
        Me.XMLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.UiLabel1.Location = New System.Drawing.Point(152, 58)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel1.TabIndex = 301
        Me.UiLabel1.Text = "类型："
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'copyButton
        '
        Me.copyButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.copyButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.copyButton.Location = New System.Drawing.Point(373, 52)
        Me.copyButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.copyButton.Name = "copyButton"
        Me.copyButton.Size = New System.Drawing.Size(85, 37)
        Me.copyButton.TabIndex = 371
        Me.copyButton.Text = "复制"
        '
        'UiRadioButton1
        '
        Me.UiRadioButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiRadioButton1.Location = New System.Drawing.Point(518, 56)
        Me.UiRadioButton1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton1.Name = "UiRadioButton1"
        Me.UiRadioButton1.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton1.Size = New System.Drawing.Size(86, 29)
        Me.UiRadioButton1.TabIndex = 372
        Me.UiRadioButton1.Text = "折线图"
        '
        'UiRadioButton2
        '
        Me.UiRadioButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UiRadioButton2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiRadioButton2.Location = New System.Drawing.Point(610, 56)
        Me.UiRadioButton2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiRadioButton2.Name = "UiRadioButton2"
        Me.UiRadioButton2.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.UiRadioButton2.Size = New System.Drawing.Size(86, 29)
        Me.UiRadioButton2.TabIndex = 373
        Me.UiRadioButton2.Text = "柱状图"
        '
        '趋势图
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ClientSize = New System.Drawing.Size(923, 617)
        Me.Controls.Add(Me.UiRadioButton2)
        Me.Controls.Add(Me.UiRadioButton1)
        Me.Controls.Add(Me.lxCB)
        Me.Controls.Add(Me.yearCB)
        Me.Controls.Add(Me.copyButton)
        Me.Controls.Add(Me.UiLabel1)
        Me.Controls.Add(Me.XMLabel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "趋势图"
        Me.Text = "趋势图"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents yearCB As UIComboBox
    Friend WithEvents lxCB As UIComboBox
    Friend WithEvents XMLabel As UILabel
    Friend WithEvents UiLabel1 As UILabel
    Friend WithEvents copyButton As UIButton
    Friend WithEvents UiRadioButton1 As UIRadioButton
    Friend WithEvents UiRadioButton2 As UIRadioButton
End Class
End Namespace
