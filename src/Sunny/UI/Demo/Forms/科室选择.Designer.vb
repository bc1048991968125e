Namespace Sunny.UI.Demo.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 科室选择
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
        Me.CxTB = New Sunny.UI.UITextBox()
        Me.QdButton = New Sunny.UI.UIButton()
        Me.DGV1 = New Sunny.UI.UIDataGridView()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Location = New System.Drawing.Point(12, 16)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Text = "名称或拼音简码："
        '
        'CxTB
        '
        Me.CxTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CxTB.Location = New System.Drawing.Point(155, 12)
        Me.CxTB.Name = "CxTB"
        Me.CxTB.Size = New System.Drawing.Size(115, 29)
        Me.CxTB.TabIndex = 0
        '
        'QdButton
        '
        Me.QdButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QdButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.QdButton.Location = New System.Drawing.Point(280, 8)
        Me.QdButton.Name = "QdButton"
        Me.QdButton.Size = New System.Drawing.Size(85, 37)
        Me.QdButton.TabIndex = 1
        Me.QdButton.Text = "确定"
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeRows = False
        Me.DGV1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGV1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV1.BackgroundColor = System.Drawing.Color.White
        Me.DGV1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DGV1.Location = New System.Drawing.Point(12, 55)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.ReadOnly = True
        Me.DGV1.RowTemplate.Height = 29
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV1.Size = New System.Drawing.Size(353, 380)
        Me.DGV1.TabIndex = 2
        '
        '科室选择
        '
        Me.AcceptButton = Me.QdButton
        Me.ClientSize = New System.Drawing.Size(377, 447)
        Me.Controls.Add(Me.DGV1)
        Me.Controls.Add(Me.QdButton)
        Me.Controls.Add(Me.CxTB)
        Me.Controls.Add(Me.UiLabel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "科室选择"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents CxTB As Sunny.UI.UITextBox
    Friend WithEvents QdButton As Sunny.UI.UIButton
    Friend WithEvents DGV1 As Sunny.UI.UIDataGridView
End Class
End Namespace
