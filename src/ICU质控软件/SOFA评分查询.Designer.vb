Namespace ICU质控软件
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SOFA评分查询
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.HfButton = New System.Windows.Forms.Button()
        Me.BfButton = New System.Windows.Forms.Button()
        Me.DrButton = New System.Windows.Forms.Button()
        Me.ScButton = New System.Windows.Forms.Button()
        Me.CxButton = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DcButton = New System.Windows.Forms.Button()
        Me.DyButton = New System.Windows.Forms.Button()
        Me.ZyhTB = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.XmTB = New System.Windows.Forms.TextBox()
        Me.grid = New unvell.ReoGrid.ReoGridControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HfButton
        '
        Me.HfButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.HfButton.Location = New System.Drawing.Point(1158, 12)
        Me.HfButton.Margin = New System.Windows.Forms.Padding(4)
        Me.HfButton.Name = "HfButton"
        Me.HfButton.Size = New System.Drawing.Size(105, 40)
        Me.HfButton.TabIndex = 184
        Me.HfButton.Text = "恢复"
        Me.HfButton.UseVisualStyleBackColor = True
        '
        'BfButton
        '
        Me.BfButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.BfButton.Location = New System.Drawing.Point(1041, 12)
        Me.BfButton.Margin = New System.Windows.Forms.Padding(4)
        Me.BfButton.Name = "BfButton"
        Me.BfButton.Size = New System.Drawing.Size(105, 40)
        Me.BfButton.TabIndex = 183
        Me.BfButton.Text = "备份"
        Me.BfButton.UseVisualStyleBackColor = True
        '
        'DrButton
        '
        Me.DrButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.DrButton.Location = New System.Drawing.Point(924, 12)
        Me.DrButton.Margin = New System.Windows.Forms.Padding(4)
        Me.DrButton.Name = "DrButton"
        Me.DrButton.Size = New System.Drawing.Size(105, 40)
        Me.DrButton.TabIndex = 182
        Me.DrButton.Text = "导入"
        Me.DrButton.UseVisualStyleBackColor = True
        '
        'ScButton
        '
        Me.ScButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ScButton.Location = New System.Drawing.Point(690, 12)
        Me.ScButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ScButton.Name = "ScButton"
        Me.ScButton.Size = New System.Drawing.Size(105, 40)
        Me.ScButton.TabIndex = 172
        Me.ScButton.Text = "删除"
        Me.ScButton.UseVisualStyleBackColor = True
        '
        'CxButton
        '
        Me.CxButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.CxButton.Location = New System.Drawing.Point(456, 12)
        Me.CxButton.Margin = New System.Windows.Forms.Padding(4)
        Me.CxButton.Name = "CxButton"
        Me.CxButton.Size = New System.Drawing.Size(105, 40)
        Me.CxButton.TabIndex = 169
        Me.CxButton.Text = "查询"
        Me.CxButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(67, 22)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 20)
        Me.Label5.TabIndex = 171
        Me.Label5.Text = "9999"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(13, 24)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 17)
        Me.Label4.TabIndex = 170
        Me.Label4.Text = "总数:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(136, 24)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 17)
        Me.Label1.TabIndex = 167
        Me.Label1.Text = "姓名："
        '
        'DcButton
        '
        Me.DcButton.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.DcButton.Location = New System.Drawing.Point(807, 12)
        Me.DcButton.Margin = New System.Windows.Forms.Padding(4)
        Me.DcButton.Name = "DcButton"
        Me.DcButton.Size = New System.Drawing.Size(105, 40)
        Me.DcButton.TabIndex = 177
        Me.DcButton.Text = "导出到EXCEL"
        Me.DcButton.UseVisualStyleBackColor = True
        '
        'DyButton
        '
        Me.DyButton.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.DyButton.Location = New System.Drawing.Point(573, 12)
        Me.DyButton.Margin = New System.Windows.Forms.Padding(4)
        Me.DyButton.Name = "DyButton"
        Me.DyButton.Size = New System.Drawing.Size(105, 40)
        Me.DyButton.TabIndex = 176
        Me.DyButton.Text = "打印"
        Me.DyButton.UseVisualStyleBackColor = True
        '
        'ZyhTB
        '
        Me.ZyhTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.ZyhTB.Location = New System.Drawing.Point(364, 19)
        Me.ZyhTB.Margin = New System.Windows.Forms.Padding(4)
        Me.ZyhTB.Name = "ZyhTB"
        Me.ZyhTB.Size = New System.Drawing.Size(84, 27)
        Me.ZyhTB.TabIndex = 175
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(288, 24)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 17)
        Me.Label2.TabIndex = 174
        Me.Label2.Text = "住院号："
        '
        'XmTB
        '
        Me.XmTB.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.XmTB.Location = New System.Drawing.Point(194, 19)
        Me.XmTB.Margin = New System.Windows.Forms.Padding(4)
        Me.XmTB.Name = "XmTB"
        Me.XmTB.Size = New System.Drawing.Size(84, 27)
        Me.XmTB.TabIndex = 168
        '
        'grid
        '
        Me.grid.BackColor = System.Drawing.Color.White
        Me.grid.ColumnHeaderContextMenuStrip = Nothing
        Me.grid.LeadHeaderContextMenuStrip = Nothing
        Me.grid.Location = New System.Drawing.Point(527, 92)
        Me.grid.Margin = New System.Windows.Forms.Padding(4)
        Me.grid.Name = "grid"
        Me.grid.RowHeaderContextMenuStrip = Nothing
        Me.grid.Script = Nothing
        Me.grid.SheetTabContextMenuStrip = Nothing
        Me.grid.SheetTabNewButtonVisible = True
        Me.grid.SheetTabVisible = True
        Me.grid.SheetTabWidth = 131
        Me.grid.ShowScrollEndSpacing = True
        Me.grid.Size = New System.Drawing.Size(388, 98)
        Me.grid.TabIndex = 259
        Me.grid.Text = "ReoGridControl1"
        Me.grid.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(8, 39)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DataGridView1.RowHeadersWidth = 51
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1249, 390)
        Me.DataGridView1.TabIndex = 9
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.grid)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 67)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1265, 430)
        Me.GroupBox1.TabIndex = 173
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "数据表"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("宋体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(100, 0)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(1006, 30)
        Me.Label11.TabIndex = 185
        Me.Label11.Text = "试用版本，只能保存10条数据，请购买后使用全部功能，详情查看帮助！"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Visible = False
        '
        'SOFA评分查询
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1281, 514)
        Me.Controls.Add(Me.XmTB)
        Me.Controls.Add(Me.HfButton)
        Me.Controls.Add(Me.BfButton)
        Me.Controls.Add(Me.DrButton)
        Me.Controls.Add(Me.ScButton)
        Me.Controls.Add(Me.CxButton)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DcButton)
        Me.Controls.Add(Me.DyButton)
        Me.Controls.Add(Me.ZyhTB)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SOFA评分查询"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SOFA评分~数据查询"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HfButton As System.Windows.Forms.Button
    Friend WithEvents BfButton As System.Windows.Forms.Button
    Friend WithEvents DrButton As System.Windows.Forms.Button
    Friend WithEvents ScButton As System.Windows.Forms.Button
    Friend WithEvents CxButton As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DcButton As System.Windows.Forms.Button
    Friend WithEvents DyButton As System.Windows.Forms.Button
    Friend WithEvents ZyhTB As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents XmTB As System.Windows.Forms.TextBox
    Friend WithEvents grid As unvell.ReoGrid.ReoGridControl
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
End Namespace
