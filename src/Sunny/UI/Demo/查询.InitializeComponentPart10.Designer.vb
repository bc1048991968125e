Namespace Sunny.UI.Demo
Partial Class 查询
    Inherits UIPage

    Private Sub InitializeComponentPart10()
        Dim DataGridViewCellStyle1 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Me.RcyPtTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.RcyPtTB.Size = New System.Drawing.Size(50, 25)
        Me.RcyPtTB.Style = Sunny.UI.UIStyle.Gray
        Me.RcyPtTB.TabIndex = 347
        Me.RcyPtTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel114
        '
        Me.UiLabel114.AutoSize = True
        Me.UiLabel114.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel114.Location = New System.Drawing.Point(598, 15)
        Me.UiLabel114.Name = "UiLabel114"
        Me.UiLabel114.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel114.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel114.TabIndex = 345
        Me.UiLabel114.Text = "急诊"
        Me.UiLabel114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RcyJzTB
        '
        Me.RcyJzTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RcyJzTB.FillColor = System.Drawing.Color.White
        Me.RcyJzTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.RcyJzTB.Location = New System.Drawing.Point(638, 13)
        Me.RcyJzTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RcyJzTB.Maximum = 2147483647.0R
        Me.RcyJzTB.Minimum = -2147483648.0R
        Me.RcyJzTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RcyJzTB.Name = "RcyJzTB"
        Me.RcyJzTB.Padding = New System.Windows.Forms.Padding(5)
        Me.RcyJzTB.ReadOnly = True
        Me.RcyJzTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.RcyJzTB.Size = New System.Drawing.Size(50, 25)
        Me.RcyJzTB.Style = Sunny.UI.UIStyle.Gray
        Me.RcyJzTB.TabIndex = 344
        Me.RcyJzTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'GrwswDGV
        '
        Me.GrwswDGV.AllowUserToAddRows = False
        Me.GrwswDGV.AllowUserToDeleteRows = False
        Me.GrwswDGV.AllowUserToResizeColumns = False
        Me.GrwswDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrwswDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrwswDGV.BackgroundColor = System.Drawing.Color.White
        Me.GrwswDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrwswDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrwswDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrwswDGV.DefaultCellStyle = DataGridViewCellStyle3
        Me.GrwswDGV.EnableHeadersVisualStyles = False
        Me.GrwswDGV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.GrwswDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrwswDGV.Location = New System.Drawing.Point(21, 90)
        Me.GrwswDGV.Name = "GrwswDGV"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.GrwswDGV.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.GrwswDGV.RowTemplate.Height = 29
        Me.GrwswDGV.SelectedIndex = -1
        Me.GrwswDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GrwswDGV.ShowGridLine = True
        Me.GrwswDGV.Size = New System.Drawing.Size(243, 57)
        Me.GrwswDGV.TabIndex = 346
        Me.GrwswDGV.Visible = False
        '
        'jbxxDGV
        '
        Me.jbxxDGV.AllowUserToAddRows = False
        Me.jbxxDGV.AllowUserToDeleteRows = False
        Me.jbxxDGV.AllowUserToResizeColumns = False
        Me.jbxxDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.jbxxDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.jbxxDGV.BackgroundColor = System.Drawing.Color.White
        Me.jbxxDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.jbxxDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.jbxxDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.jbxxDGV.DefaultCellStyle = DataGridViewCellStyle7
        Me.jbxxDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.jbxxDGV.EnableHeadersVisualStyles = False
        Me.jbxxDGV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.jbxxDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.jbxxDGV.Location = New System.Drawing.Point(0, 32)
        Me.jbxxDGV.Name = "jbxxDGV"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        Me.jbxxDGV.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.jbxxDGV.RowTemplate.Height = 29
        Me.jbxxDGV.SelectedIndex = -1
        Me.jbxxDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.jbxxDGV.ShowGridLine = True
        Me.jbxxDGV.Size = New System.Drawing.Size(1002, 261)
        Me.jbxxDGV.TabIndex = 342
        '
        'UiGroupBox19
        '
        Me.UiGroupBox19.Controls.Add(Me.VTEDGV)
        Me.UiGroupBox19.Controls.Add(Me.Grid)
        Me.UiGroupBox19.Controls.Add(Me.BundleDGV)
        Me.UiGroupBox19.Controls.Add(Me.GrwswDGV)
        Me.UiGroupBox19.Controls.Add(Me.jbxxDGV)
        Me.UiGroupBox19.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox19.Location = New System.Drawing.Point(12, 438)
        Me.UiGroupBox19.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox19.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox19.Name = "UiGroupBox19"
        Me.UiGroupBox19.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox19.Size = New System.Drawing.Size(1002, 293)
        Me.UiGroupBox19.TabIndex = 343
        Me.UiGroupBox19.Text = "数据表"
        '
        'VTEDGV
        '
        Me.VTEDGV.AllowUserToAddRows = False
        Me.VTEDGV.AllowUserToDeleteRows = False
        Me.VTEDGV.AllowUserToResizeColumns = False
        Me.VTEDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VTEDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle21
        Me.VTEDGV.BackgroundColor = System.Drawing.Color.White
        Me.VTEDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle22.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VTEDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.VTEDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VTEDGV.DefaultCellStyle = DataGridViewCellStyle23
        Me.VTEDGV.EnableHeadersVisualStyles = False
        Me.VTEDGV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.VTEDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VTEDGV.Location = New System.Drawing.Point(571, 90)
        Me.VTEDGV.Name = "VTEDGV"
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.White
        Me.VTEDGV.RowsDefaultCellStyle = DataGridViewCellStyle24
        Me.VTEDGV.RowTemplate.Height = 29
        Me.VTEDGV.SelectedIndex = -1
        Me.VTEDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.VTEDGV.ShowGridLine = True
        Me.VTEDGV.Size = New System.Drawing.Size(312, 57)
        Me.VTEDGV.TabIndex = 350
        Me.VTEDGV.Visible = False
        '
        'Grid
        '
        Me.Grid.BackColor = System.Drawing.Color.White
        Me.Grid.ColumnHeaderContextMenuStrip = Nothing
        Me.Grid.LeadHeaderContextMenuStrip = Nothing
        Me.Grid.Location = New System.Drawing.Point(62, 176)
        Me.Grid.Name = "Grid"
        Me.Grid.RowHeaderContextMenuStrip = Nothing
        Me.Grid.Script = Nothing
        Me.Grid.SheetTabContextMenuStrip = Nothing
        Me.Grid.SheetTabNewButtonVisible = True
        Me.Grid.SheetTabVisible = True
        Me.Grid.SheetTabWidth = 98
        Me.Grid.ShowScrollEndSpacing = True
        Me.Grid.Size = New System.Drawing.Size(291, 78)
        Me.Grid.TabIndex = 349
        Me.Grid.Text = "ReoGridControl1"
        Me.Grid.Visible = False
        '
        'BundleDGV
        '
        Me.BundleDGV.AllowUserToAddRows = False
        Me.BundleDGV.AllowUserToDeleteRows = False
        Me.BundleDGV.AllowUserToResizeColumns = False
        Me.BundleDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BundleDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.BundleDGV.BackgroundColor = System.Drawing.Color.White
        Me.BundleDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle26.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BundleDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.BundleDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle27.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BundleDGV.DefaultCellStyle = DataGridViewCellStyle27
        Me.BundleDGV.EnableHeadersVisualStyles = False
        Me.BundleDGV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BundleDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BundleDGV.Location = New System.Drawing.Point(276, 90)
        Me.BundleDGV.Name = "BundleDGV"
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.White
        Me.BundleDGV.RowsDefaultCellStyle = DataGridViewCellStyle28
        Me.BundleDGV.RowTemplate.Height = 29
        Me.BundleDGV.SelectedIndex = -1
        Me.BundleDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BundleDGV.ShowGridLine = True
        Me.BundleDGV.Size = New System.Drawing.Size(278, 57)
        Me.BundleDGV.TabIndex = 347
        Me.BundleDGV.Visible = False
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.RadioB2)
        Me.UiGroupBox1.Controls.Add(Me.RadioB1)
        Me.UiGroupBox1.Controls.Add(Me.Month)
        Me.UiGroupBox1.Controls.Add(Me.Year)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel3)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel4)
        Me.UiGroupBox1.Controls.Add(Me.KjcxCB)
        Me.UiGroupBox1.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiGroupBox1.Location = New System.Drawing.Point(681, 4)
        Me.UiGroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox1.Size = New System.Drawing.Size(221, 71)
        Me.UiGroupBox1.TabIndex = 345
        Me.UiGroupBox1.Text = "快捷查询"
        '
        'RadioB2
        '
        Me.RadioB2.Checked = True
        Me.RadioB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioB2.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.RadioB2.Location = New System.Drawing.Point(177, 33)
        Me.RadioB2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RadioB2.Name = "RadioB2"
        Me.RadioB2.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RadioB2.Size = New System.Drawing.Size(37, 21)
        Me.RadioB2.TabIndex = 334
        Me.RadioB2.Text = "出"
        '
        'RadioB1
        '
        Me.RadioB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadioB1.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.RadioB1.Location = New System.Drawing.Point(140, 33)
        Me.RadioB1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RadioB1.Name = "RadioB1"
        Me.RadioB1.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RadioB1.Size = New System.Drawing.Size(37, 21)
        Me.RadioB1.TabIndex = 333
        Me.RadioB1.Text = "入"
        '
        'Month
        '
        Me.Month.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Month.FillColor = System.Drawing.Color.White
        Me.Month.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Month.Location = New System.Drawing.Point(115, 31)
        Me.Month.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Month.Maximum = 2147483647.0R
        Me.Month.Minimum = -2147483648.0R
        Me.Month.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Month.Name = "Month"
        Me.Month.Padding = New System.Windows.Forms.Padding(5)
        Me.Month.Size = New System.Drawing.Size(25, 25)
        Me.Month.TabIndex = 332
        '
        'Year
        '
        Me.Year.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Year.FillColor = System.Drawing.Color.White
        Me.Year.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Year.Location = New System.Drawing.Point(48, 31)
        Me.Year.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Year.Maximum = 2147483647.0R
        Me.Year.Minimum = -2147483648.0R
        Me.Year.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Year.Name = "Year"
        Me.Year.Padding = New System.Windows.Forms.Padding(5)
        Me.Year.Size = New System.Drawing.Size(44, 25)
        Me.Year.TabIndex = 331
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel3.Location = New System.Drawing.Point(92, 33)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(23, 20)
        Me.UiLabel3.TabIndex = 330
        Me.UiLabel3.Text = "月"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel4.Location = New System.Drawing.Point(25, 33)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(23, 20)
        Me.UiLabel4.TabIndex = 329
        Me.UiLabel4.Text = "年"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KjcxCB
        '
        Me.KjcxCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KjcxCB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.KjcxCB.Location = New System.Drawing.Point(6, 34)
        Me.KjcxCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KjcxCB.Name = "KjcxCB"
        Me.KjcxCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.KjcxCB.Size = New System.Drawing.Size(19, 18)
        Me.KjcxCB.TabIndex = 325
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Controls.Add(Me.RB2)
        Me.UiGroupBox3.Controls.Add(Me.RB1)
        Me.UiGroupBox3.Controls.Add(Me.PictureBox4)
        Me.UiGroupBox3.Controls.Add(Me.JsrqDTP)
        Me.UiGroupBox3.Controls.Add(Me.YlzCBB)
        Me.UiGroupBox3.Controls.Add(Me.UiLabel2)
        Me.UiGroupBox3.Controls.Add(Me.KsrqDTP)
        Me.UiGroupBox3.Controls.Add(Me.PictureBox3)
        Me.UiGroupBox3.Controls.Add(Me.YlzCB)
        Me.UiGroupBox3.Controls.Add(Me.XmTB)
        Me.UiGroupBox3.Controls.Add(Me.XMLabel)
        Me.UiGroupBox3.Controls.Add(Me.RkrqCB)
        Me.UiGroupBox3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox3.Location = New System.Drawing.Point(13, 4)
        Me.UiGroupBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox3.Size = New System.Drawing.Size(662, 71)
        Me.UiGroupBox3.TabIndex = 344
        Me.UiGroupBox3.Text = "筛选"
        '
        'RB2
        '
        Me.RB2.Checked = True
        Me.RB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB2.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.RB2.Location = New System.Drawing.Point(196, 33)
        Me.RB2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB2.Name = "RB2"
        Me.RB2.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB2.Size = New System.Drawing.Size(37, 21)
        Me.RB2.TabIndex = 336
        Me.RB2.Text = "出"
        '
        'RB1
        '
        Me.RB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB1.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.RB1.Location = New System.Drawing.Point(159, 33)
        Me.RB1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB1.Name = "RB1"
        Me.RB1.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB1.Size = New System.Drawing.Size(37, 21)
        Me.RB1.TabIndex = 335
        Me.RB1.Text = "入"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.PictureBox4.Location = New System.Drawing.Point(499, 29)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1, 28)
        Me.PictureBox4.TabIndex = 331
        Me.PictureBox4.TabStop = False
        '
        'JsrqDTP
        '
        Me.JsrqDTP.FillColor = System.Drawing.Color.White
        Me.JsrqDTP.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.JsrqDTP.Location = New System.Drawing.Point(387, 31)
        Me.JsrqDTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JsrqDTP.MaxLength = 10
        Me.JsrqDTP.MinimumSize = New System.Drawing.Size(63, 0)
        Me.JsrqDTP.Name = "JsrqDTP"
        Me.JsrqDTP.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.JsrqDTP.Size = New System.Drawing.Size(107, 25)
        Me.JsrqDTP.SymbolDropDown = 61555
        Me.JsrqDTP.SymbolNormal = 61555
        Me.JsrqDTP.TabIndex = 326
        Me.JsrqDTP.Text = "2021-01-10"
        Me.JsrqDTP.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.JsrqDTP.Value = New Date(2021, 1, 10, 16, 38, 51, 823)
        '
        'YlzCBB
        '
        Me.YlzCBB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.YlzCBB.FillColor = System.Drawing.Color.White
        Me.YlzCBB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.YlzCBB.Items.AddRange(New Object() {"男", "女"})
        Me.YlzCBB.Location = New System.Drawing.Point(568, 31)
        Me.YlzCBB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.YlzCBB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.YlzCBB.Name = "YlzCBB"
        Me.YlzCBB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.YlzCBB.Size = New System.Drawing.Size(85, 25)
        Me.YlzCBB.TabIndex = 327
        Me.YlzCBB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(359, 33)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(19, 20)
        Me.UiLabel2.TabIndex = 330
        Me.UiLabel2.Text = "~"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KsrqDTP
        '
        Me.KsrqDTP.FillColor = System.Drawing.Color.White
        Me.KsrqDTP.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.KsrqDTP.Location = New System.Drawing.Point(245, 31)
        Me.KsrqDTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KsrqDTP.MaxLength = 10
        Me.KsrqDTP.MinimumSize = New System.Drawing.Size(63, 0)
        Me.KsrqDTP.Name = "KsrqDTP"
        Me.KsrqDTP.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.KsrqDTP.Size = New System.Drawing.Size(107, 25)
        Me.KsrqDTP.SymbolDropDown = 61555
        Me.KsrqDTP.SymbolNormal = 61555
        Me.KsrqDTP.TabIndex = 325
        Me.KsrqDTP.Text = "2021-01-10"
        Me.KsrqDTP.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.KsrqDTP.Value = New Date(2021, 1, 10, 16, 38, 51, 823)
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.PictureBox3.Location = New System.Drawing.Point(128, 29)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(1, 28)
        Me.PictureBox3.TabIndex = 328
        Me.PictureBox3.TabStop = False
        '
        'YlzCB
        '
        Me.YlzCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YlzCB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.YlzCB.Location = New System.Drawing.Point(501, 33)
        Me.YlzCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.YlzCB.Name = "YlzCB"
        Me.YlzCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.YlzCB.Size = New System.Drawing.Size(64, 21)
        Me.YlzCB.TabIndex = 326
        Me.YlzCB.Text = "医疗组"
        '
        'XmTB
        '
        Me.XmTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XmTB.FillColor = System.Drawing.Color.White
        Me.XmTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.XmTB.Location = New System.Drawing.Point(49, 31)
        Me.XmTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XmTB.Maximum = 2147483647.0R
        Me.XmTB.Minimum = -2147483648.0R
        Me.XmTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XmTB.Name = "XmTB"
        Me.XmTB.Padding = New System.Windows.Forms.Padding(5)
        Me.XmTB.Size = New System.Drawing.Size(72, 25)
        Me.XmTB.TabIndex = 1
        '
        'XMLabel
        '
        Me.XMLabel.AutoSize = True
        Me.XMLabel.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.XMLabel.Location = New System.Drawing.Point(9, 33)
        Me.XMLabel.Name = "XMLabel"
        Me.XMLabel.Size = New System.Drawing.Size(37, 20)
        Me.XMLabel.TabIndex = 325
        Me.XMLabel.Text = "姓名"
        Me.XMLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RkrqCB
        '
        Me.RkrqCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RkrqCB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.RkrqCB.Location = New System.Drawing.Point(132, 33)
        Me.RkrqCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RkrqCB.Name = "RkrqCB"
        Me.RkrqCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RkrqCB.Size = New System.Drawing.Size(22, 21)
        Me.RkrqCB.TabIndex = 325
        '
        'UiToolTip1
        '
        Me.UiToolTip1.BackColor = System.Drawing.Color.Green
        Me.UiToolTip1.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.UiToolTip1.OwnerDraw = True
        '
        '查询
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 740)
        Me.Controls.Add(Me.UiGroupBox2)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.kjyCB)
        Me.Controls.Add(Me.UiGroupBox19)
        Me.Name = "查询"
        Me.Text = "FPage2"
        Me.UiGroupBox2.ResumeLayout(False)
        Me.kjyCB.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.UiGroupBox6.ResumeLayout(False)
        Me.UiGroupBox6.PerformLayout()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.UiTabControl3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.UiGroupBox18.ResumeLayout(False)
        Me.UiGroupBox18.PerformLayout()
        Me.UiGroupBox15.ResumeLayout(False)
        Me.UiGroupBox15.PerformLayout()
        Me.UiGroupBox14.ResumeLayout(False)
        Me.UiGroupBox14.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.UiGroupBox16.ResumeLayout(False)
        Me.UiGroupBox16.PerformLayout()
        Me.UiGroupBox17.ResumeLayout(False)
        Me.UiGroupBox17.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.UiGroupBox12.ResumeLayout(False)
        Me.UiGroupBox12.PerformLayout()
        Me.UiGroupBox11.ResumeLayout(False)
        Me.UiGroupBox11.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.UiTabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.UiGroupBox8.ResumeLayout(False)
        Me.UiGroupBox8.PerformLayout()
        Me.UiGroupBox22.ResumeLayout(False)
        Me.UiGroupBox22.PerformLayout()
        Me.UiGroupBox21.ResumeLayout(False)
        Me.UiGroupBox21.PerformLayout()
        Me.UiGroupBox7.ResumeLayout(False)
        Me.UiGroupBox7.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.UiGroupBox10.ResumeLayout(False)
        Me.UiGroupBox10.PerformLayout()
        Me.UiGroupBox9.ResumeLayout(False)
        Me.UiGroupBox9.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.UiTabControl4.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.UiGroupBox25.ResumeLayout(False)
        Me.UiGroupBox25.PerformLayout()
        Me.UiGroupBox26.ResumeLayout(False)
        Me.UiGroupBox26.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.UiGroupBox28.ResumeLayout(False)
        Me.UiGroupBox28.PerformLayout()
        Me.UiGroupBox29.ResumeLayout(False)
        Me.UiGroupBox29.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.UiGroupBox24.ResumeLayout(False)
        Me.UiGroupBox24.PerformLayout()
        Me.UiGroupBox23.ResumeLayout(False)
        Me.UiGroupBox23.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        CType(Me.YwyljgDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cyksDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ryksDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrwswDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jbxxDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox19.ResumeLayout(False)
        CType(Me.VTEDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BundleDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
