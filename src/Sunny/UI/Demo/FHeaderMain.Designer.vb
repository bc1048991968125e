Namespace Sunny.UI.Demo
Partial Class FHeaderMain
    Inherits UIHeaderMainFrame

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer = Nothing

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("主页")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("录入")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("查询")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("字典")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("APACHE II")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SOFA")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Caprini")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Padua")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("出血评估")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Wells")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("VTE", New System.Windows.Forms.TreeNode() {TreeNode7, TreeNode8, TreeNode9, TreeNode10})
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("镇痛镇静")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("意识评估")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("NUTRIC")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("评分", New System.Windows.Forms.TreeNode() {TreeNode5, TreeNode6, TreeNode11, TreeNode12, TreeNode13, TreeNode14})
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("帮助")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FHeaderMain))
        Me.YhmLL = New Sunny.UI.UILinkLabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.Header.SuspendLayout()
        Me.SuspendLayout()
        '
        'Header
        '
        Me.Header.Controls.Add(Me.YhmLL)
        Me.Header.Controls.Add(Me.UiLabel2)
        Me.Header.NodeInterval = 10
        TreeNode1.Name = "节点0"
        TreeNode1.Text = "主页"
        TreeNode2.Name = "节点0"
        TreeNode2.Text = "录入"
        TreeNode3.Name = "节点1"
        TreeNode3.Text = "查询"
        TreeNode4.Name = "节点2"
        TreeNode4.Text = "字典"
        TreeNode5.Name = "节点0"
        TreeNode5.Text = "APACHE II"
        TreeNode6.Name = "节点1"
        TreeNode6.Text = "SOFA"
        TreeNode7.Name = "节点3"
        TreeNode7.Text = "Caprini"
        TreeNode8.Name = "节点8"
        TreeNode8.Text = "Padua"
        TreeNode9.Name = "节点9"
        TreeNode9.Text = "出血评估"
        TreeNode10.Name = "节点10"
        TreeNode10.Text = "Wells"
        TreeNode11.Name = "节点2"
        TreeNode11.Text = "VTE"
        TreeNode12.Name = "节点2"
        TreeNode12.Text = "镇痛镇静"
        TreeNode13.Name = "节点0"
        TreeNode13.Text = "意识评估"
        TreeNode14.Name = "节点2"
        TreeNode14.Text = "NUTRIC"
        TreeNode15.Name = "节点3"
        TreeNode15.Text = "评分"
        TreeNode16.Name = "节点4"
        TreeNode16.Text = "帮助"
        Me.Header.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode15, TreeNode16})
        Me.Header.NodeSize = New System.Drawing.Size(120, 45)
        Me.Header.Size = New System.Drawing.Size(1024, 49)
        '
        'YhmLL
        '
        Me.YhmLL.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.YhmLL.AutoSize = True
        Me.YhmLL.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.YhmLL.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.YhmLL.LinkColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YhmLL.Location = New System.Drawing.Point(67, 15)
        Me.YhmLL.Name = "YhmLL"
        Me.YhmLL.Size = New System.Drawing.Size(40, 22)
        Me.YhmLL.Style = Sunny.UI.UIStyle.Custom
        Me.YhmLL.TabIndex = 673
        Me.YhmLL.TabStop = True
        Me.YhmLL.Text = "000"
        Me.YhmLL.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(20, 15)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel2.TabIndex = 672
        Me.UiLabel2.Text = "用户："
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FHeaderMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 830)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FHeaderMain"
        Me.Text = "ICU质控软件"
        Me.Header.ResumeLayout(False)
        Me.Header.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents YhmLL As UILinkLabel
    Friend WithEvents UiLabel2 As UILabel
End Class
End Namespace
