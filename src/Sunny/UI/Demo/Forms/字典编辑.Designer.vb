Namespace Sunny.UI.Demo.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 字典编辑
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
        Me.FieldsPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.TjButton = New Sunny.UI.UIButton()
        Me.XgButton = New Sunny.UI.UIButton()
        Me.ScButton = New Sunny.UI.UIButton()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.ZsLB = New Sunny.UI.UILabel()
        Me.UiGroupBox1 = New Sunny.UI.UIGroupBox()
        Me.DGV1 = New Sunny.UI.UIDataGridView()
        Me.FieldsPanel.SuspendLayout()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FieldsPanel
        '
        Me.FieldsPanel.AutoSize = True
        Me.FieldsPanel.Controls.Add(Me.TjButton)
        Me.FieldsPanel.Controls.Add(Me.XgButton)
        Me.FieldsPanel.Controls.Add(Me.ScButton)
        Me.FieldsPanel.Controls.Add(Me.UiLabel1)
        Me.FieldsPanel.Controls.Add(Me.ZsLB)
        Me.FieldsPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.FieldsPanel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FieldsPanel.Name = "FieldsPanel"
        Me.FieldsPanel.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.FieldsPanel.TabIndex = 0
        '
        'TjButton
        '
        Me.TjButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TjButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TjButton.Name = "TjButton"
        Me.TjButton.Size = New System.Drawing.Size(85, 37)
        Me.TjButton.TabIndex = 1
        Me.TjButton.Text = "添加"
        '
        'XgButton
        '
        Me.XgButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.XgButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XgButton.Name = "XgButton"
        Me.XgButton.Size = New System.Drawing.Size(85, 37)
        Me.XgButton.TabIndex = 2
        Me.XgButton.Text = "修改"
        '
        'ScButton
        '
        Me.ScButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ScButton.Name = "ScButton"
        Me.ScButton.Size = New System.Drawing.Size(85, 37)
        Me.ScButton.TabIndex = 3
        Me.ScButton.Text = "删除"
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Margin = New System.Windows.Forms.Padding(10, 8, 0, 0)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Text = "总数："
        '
        'ZsLB
        '
        Me.ZsLB.AutoSize = True
        Me.ZsLB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZsLB.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.ZsLB.Name = "ZsLB"
        Me.ZsLB.Text = "000"
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.DGV1)
        Me.UiGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiGroupBox1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.TabIndex = 4
        Me.UiGroupBox1.Text = "数据表"
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeRows = False
        Me.DGV1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV1.BackgroundColor = System.Drawing.Color.White
        Me.DGV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.ReadOnly = True
        Me.DGV1.RowTemplate.Height = 29
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV1.TabIndex = 5
        '
        '字典编辑
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(721, 613)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.FieldsPanel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "字典编辑"
        Me.FieldsPanel.ResumeLayout(False)
        Me.FieldsPanel.PerformLayout()
        Me.UiGroupBox1.ResumeLayout(False)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FieldsPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TjButton As Sunny.UI.UIButton
    Friend WithEvents XgButton As Sunny.UI.UIButton
    Friend WithEvents ScButton As Sunny.UI.UIButton
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents ZsLB As Sunny.UI.UILabel
    Friend WithEvents UiGroupBox1 As Sunny.UI.UIGroupBox
    Friend WithEvents DGV1 As Sunny.UI.UIDataGridView
End Class
End Namespace
