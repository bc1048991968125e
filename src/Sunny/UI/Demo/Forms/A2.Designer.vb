Namespace Sunny.UI.Demo.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class A2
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
        Me.SsLabel = New Sunny.UI.UILabel()
        Me.FssRB = New Sunny.UI.UIRadioButton()
        Me.JzssRB = New Sunny.UI.UIRadioButton()
        Me.ZqssRB = New Sunny.UI.UIRadioButton()
        Me.JbLabel = New Sunny.UI.UILabel()
        Me.JbCBB = New Sunny.UI.UIComboBox()
        Me.QdButton = New Sunny.UI.UIButton()
        Me.SuspendLayout()
        '
        'SsLabel
        '
        Me.SsLabel.AutoSize = True
        Me.SsLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.SsLabel.Location = New System.Drawing.Point(20, 54)
        Me.SsLabel.Name = "SsLabel"
        Me.SsLabel.Size = New System.Drawing.Size(90, 21)
        Me.SsLabel.TabIndex = 0
        Me.SsLabel.Text = "手术情况："
        Me.SsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FssRB
        '
        Me.FssRB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FssRB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FssRB.Location = New System.Drawing.Point(120, 52)
        Me.FssRB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FssRB.Name = "FssRB"
        Me.FssRB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.FssRB.Size = New System.Drawing.Size(110, 25)
        Me.FssRB.TabIndex = 1
        Me.FssRB.Text = "非手术"
        '
        'JzssRB
        '
        Me.JzssRB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.JzssRB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.JzssRB.Location = New System.Drawing.Point(240, 52)
        Me.JzssRB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.JzssRB.Name = "JzssRB"
        Me.JzssRB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.JzssRB.Size = New System.Drawing.Size(130, 25)
        Me.JzssRB.TabIndex = 2
        Me.JzssRB.Text = "急诊手术后"
        '
        'ZqssRB
        '
        Me.ZqssRB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ZqssRB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZqssRB.Location = New System.Drawing.Point(380, 52)
        Me.ZqssRB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZqssRB.Name = "ZqssRB"
        Me.ZqssRB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.ZqssRB.Size = New System.Drawing.Size(130, 25)
        Me.ZqssRB.TabIndex = 3
        Me.ZqssRB.Text = "择期手术后"
        '
        'JbLabel
        '
        Me.JbLabel.AutoSize = True
        Me.JbLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.JbLabel.Location = New System.Drawing.Point(20, 104)
        Me.JbLabel.Name = "JbLabel"
        Me.JbLabel.Size = New System.Drawing.Size(58, 21)
        Me.JbLabel.TabIndex = 4
        Me.JbLabel.Text = "疾病："
        Me.JbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'JbCBB
        '
        Me.JbCBB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.JbCBB.FillColor = System.Drawing.Color.White
        Me.JbCBB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.JbCBB.Location = New System.Drawing.Point(120, 100)
        Me.JbCBB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JbCBB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.JbCBB.Name = "JbCBB"
        Me.JbCBB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.JbCBB.Size = New System.Drawing.Size(400, 29)
        Me.JbCBB.TabIndex = 5
        Me.JbCBB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'QdButton
        '
        Me.QdButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QdButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.QdButton.Location = New System.Drawing.Point(237, 154)
        Me.QdButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.QdButton.Name = "QdButton"
        Me.QdButton.Size = New System.Drawing.Size(85, 37)
        Me.QdButton.TabIndex = 6
        Me.QdButton.Text = "确定"
        '
        'A2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 210)
        Me.Controls.Add(Me.QdButton)
        Me.Controls.Add(Me.JbCBB)
        Me.Controls.Add(Me.JbLabel)
        Me.Controls.Add(Me.ZqssRB)
        Me.Controls.Add(Me.JzssRB)
        Me.Controls.Add(Me.FssRB)
        Me.Controls.Add(Me.SsLabel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "A2"
        Me.Text = "APACHE II评分~R值"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SsLabel As Sunny.UI.UILabel
    Friend WithEvents FssRB As Sunny.UI.UIRadioButton
    Friend WithEvents JzssRB As Sunny.UI.UIRadioButton
    Friend WithEvents ZqssRB As Sunny.UI.UIRadioButton
    Friend WithEvents JbLabel As Sunny.UI.UILabel
    Friend WithEvents JbCBB As Sunny.UI.UIComboBox
    Friend WithEvents QdButton As Sunny.UI.UIButton
End Class
End Namespace
