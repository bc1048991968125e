Namespace Sunny.UI.Demo.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 意识评估2
    Inherits Sunny.UI.UIForm

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer = Nothing

    '清理所有正在使用的资源。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器
    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CxButton = New Sunny.UI.UIButton()
        Me.ZyhTB = New Sunny.UI.UITextBox()
        Me.ZyhLabel = New Sunny.UI.UILabel()
        Me.XMLabel = New Sunny.UI.UILabel()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.ZsLB = New Sunny.UI.UILabel()
        Me.XmTB = New Sunny.UI.UITextBox()
        Me.DcButton = New Sunny.UI.UIButton()
        Me.ScButton = New Sunny.UI.UIButton()
        Me.UiGroupBox19 = New Sunny.UI.UIGroupBox()
        Me.grid = New unvell.ReoGrid.ReoGridControl()
        Me.DGV1 = New Sunny.UI.UIDataGridView()
        Me.UiGroupBox19.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CxButton
        '
        Me.CxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CxButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CxButton.Location = New System.Drawing.Point(383, 43)
        Me.CxButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CxButton.Name = "CxButton"
        Me.CxButton.Size = New System.Drawing.Size(85, 37)
        Me.CxButton.TabIndex = 356
        Me.CxButton.Text = "查询"
        '
        'ZyhTB
        '
        Me.ZyhTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZyhTB.FillColor = System.Drawing.Color.White
        Me.ZyhTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZyhTB.Location = New System.Drawing.Point(299, 47)
        Me.ZyhTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZyhTB.Maximum = 2147483647.0R
        Me.ZyhTB.Minimum = -2147483648.0R
        Me.ZyhTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZyhTB.Name = "ZyhTB"
        Me.ZyhTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZyhTB.Size = New System.Drawing.Size(75, 29)
        Me.ZyhTB.TabIndex = 360
        '
        'ZyhLabel
        '
        Me.ZyhLabel.AutoSize = True
        Me.ZyhLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZyhLabel.Location = New System.Drawing.Point(234, 51)
        Me.ZyhLabel.Name = "ZyhLabel"
        Me.ZyhLabel.Size = New System.Drawing.Size(74, 21)
        Me.ZyhLabel.TabIndex = 359
        Me.ZyhLabel.Text = "住院号："
        Me.ZyhLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XMLabel
        '
        Me.XMLabel.AutoSize = True
        Me.XMLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XMLabel.Location = New System.Drawing.Point(108, 51)
        Me.XMLabel.Name = "XMLabel"
        Me.XMLabel.Size = New System.Drawing.Size(58, 21)
        Me.XMLabel.TabIndex = 357
        Me.XMLabel.Text = "姓名："
        Me.XMLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Location = New System.Drawing.Point(15, 51)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel1.TabIndex = 361
        Me.UiLabel1.Text = "总数："
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZsLB
        '
        Me.ZsLB.AutoSize = True
        Me.ZsLB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZsLB.Location = New System.Drawing.Point(64, 51)
        Me.ZsLB.Name = "ZsLB"
        Me.ZsLB.Size = New System.Drawing.Size(37, 21)
        Me.ZsLB.TabIndex = 362
        Me.ZsLB.Text = "000"
        Me.ZsLB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XmTB
        '
        Me.XmTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XmTB.FillColor = System.Drawing.Color.White
        Me.XmTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XmTB.Location = New System.Drawing.Point(157, 47)
        Me.XmTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XmTB.Maximum = 2147483647.0R
        Me.XmTB.Minimum = -2147483648.0R
        Me.XmTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XmTB.Name = "XmTB"
        Me.XmTB.Padding = New System.Windows.Forms.Padding(5)
        Me.XmTB.Size = New System.Drawing.Size(75, 29)
        Me.XmTB.TabIndex = 361
        '
        'DcButton
        '
        Me.DcButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DcButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DcButton.Location = New System.Drawing.Point(570, 43)
        Me.DcButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DcButton.Name = "DcButton"
        Me.DcButton.Size = New System.Drawing.Size(85, 37)
        Me.DcButton.TabIndex = 379
        Me.DcButton.Text = "导至EXCEL"
        '
        'ScButton
        '
        Me.ScButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ScButton.Location = New System.Drawing.Point(477, 43)
        Me.ScButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ScButton.Name = "ScButton"
        Me.ScButton.Size = New System.Drawing.Size(85, 37)
        Me.ScButton.TabIndex = 378
        Me.ScButton.Text = "删除"
        '
        'UiGroupBox19
        '
        Me.UiGroupBox19.Controls.Add(Me.grid)
        Me.UiGroupBox19.Controls.Add(Me.DGV1)
        Me.UiGroupBox19.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox19.Location = New System.Drawing.Point(16, 85)
        Me.UiGroupBox19.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox19.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox19.Name = "UiGroupBox19"
        Me.UiGroupBox19.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox19.Size = New System.Drawing.Size(993, 335)
        Me.UiGroupBox19.TabIndex = 385
        Me.UiGroupBox19.Text = "数据表"
        '
        'grid
        '
        Me.grid.BackColor = System.Drawing.Color.White
        Me.grid.ColumnHeaderContextMenuStrip = Nothing
        Me.grid.LeadHeaderContextMenuStrip = Nothing
        Me.grid.Location = New System.Drawing.Point(619, 49)
        Me.grid.Name = "grid"
        Me.grid.RowHeaderContextMenuStrip = Nothing
        Me.grid.Script = Nothing
        Me.grid.SheetTabContextMenuStrip = Nothing
        Me.grid.SheetTabNewButtonVisible = True
        Me.grid.SheetTabVisible = True
        Me.grid.SheetTabWidth = 98
        Me.grid.ShowScrollEndSpacing = True
        Me.grid.Size = New System.Drawing.Size(291, 78)
        Me.grid.TabIndex = 343
        Me.grid.Text = "ReoGridControl1"
        Me.grid.Visible = False
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeColumns = False
        Me.DGV1.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGV1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV1.BackgroundColor = System.Drawing.Color.White
        Me.DGV1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV1.EnableHeadersVisualStyles = False
        Me.DGV1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DGV1.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGV1.Location = New System.Drawing.Point(0, 32)
        Me.DGV1.Name = "DGV1"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        Me.DGV1.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV1.RowTemplate.Height = 29
        Me.DGV1.SelectedIndex = -1
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV1.ShowGridLine = True
        Me.DGV1.Size = New System.Drawing.Size(993, 303)
        Me.DGV1.TabIndex = 342
        '
        '意识评估2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.ClientSize = New System.Drawing.Size(1022, 434)
        Me.Controls.Add(Me.UiGroupBox19)
        Me.Controls.Add(Me.DcButton)
        Me.Controls.Add(Me.ScButton)
        Me.Controls.Add(Me.XmTB)
        Me.Controls.Add(Me.ZsLB)
        Me.Controls.Add(Me.UiLabel1)
        Me.Controls.Add(Me.ZyhTB)
        Me.Controls.Add(Me.ZyhLabel)
        Me.Controls.Add(Me.XMLabel)
        Me.Controls.Add(Me.CxButton)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "意识评估2"
        Me.Text = "意识评估~查询"
        Me.UiGroupBox19.ResumeLayout(False)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CxButton As Sunny.UI.UIButton
    Friend WithEvents ZyhTB As Sunny.UI.UITextBox
    Friend WithEvents ZyhLabel As Sunny.UI.UILabel
    Friend WithEvents XMLabel As Sunny.UI.UILabel
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents ZsLB As Sunny.UI.UILabel
    Friend WithEvents XmTB As Sunny.UI.UITextBox
    Friend WithEvents DcButton As Sunny.UI.UIButton
    Friend WithEvents ScButton As Sunny.UI.UIButton
    Friend WithEvents UiGroupBox19 As Sunny.UI.UIGroupBox
    Friend WithEvents grid As unvell.ReoGrid.ReoGridControl
    Friend WithEvents DGV1 As Sunny.UI.UIDataGridView
End Class
End Namespace
