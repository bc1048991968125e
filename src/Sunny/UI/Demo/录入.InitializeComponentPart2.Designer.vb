Imports ClosedXML.Excel
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Chart
Imports unvell.ReoGrid.Utility
Imports unvell.ReoGrid.Data
Namespace Sunny.UI.Demo
Partial Class 录入
    Inherits UIPage
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()

        Me.TabPage3.Controls.Add(Me.YgCB)
        Me.TabPage3.Controls.Add(Me.TP3sxButton)
        Me.TabPage3.Controls.Add(Me.GrCB)
        Me.TabPage3.Controls.Add(Me.GrsTB)
        Me.TabPage3.Controls.Add(Me.TP3scButton)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.ny)
        Me.TabPage3.Controls.Add(Me.yg)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.ny1)
        Me.TabPage3.Controls.Add(Me.yg1)
        Me.TabPage3.Controls.Add(Me.wsw1d)
        Me.TabPage3.Controls.Add(Me.wsw1c)
        Me.TabPage3.Controls.Add(Me.wsw1b)
        Me.TabPage3.Controls.Add(Me.wsw1a)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.grzd1)
        Me.TabPage3.Controls.Add(Me.UiGroupBox9)
        Me.TabPage3.Controls.Add(Me.UiGroupBox8)
        Me.TabPage3.Location = New System.Drawing.Point(0, 40)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1022, 590)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "感染情况"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(728, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 21)
        Me.Label3.TabIndex = 543
        Me.Label3.Text = "微生物4"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(621, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 21)
        Me.Label2.TabIndex = 542
        Me.Label2.Text = "微生物3"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(514, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 21)
        Me.Label1.TabIndex = 541
        Me.Label1.Text = "微生物2"
        '
        'TP3tjButton
        '
        Me.TP3tjButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TP3tjButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TP3tjButton.Location = New System.Drawing.Point(565, 151)
        Me.TP3tjButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TP3tjButton.Name = "TP3tjButton"
        Me.TP3tjButton.Size = New System.Drawing.Size(80, 35)
        Me.TP3tjButton.Style = Sunny.UI.UIStyle.Custom
        Me.TP3tjButton.TabIndex = 540
        Me.TP3tjButton.Text = "添加"
        '
        'GrwswDGV
        '
        Me.GrwswDGV.AllowUserToAddRows = False
        Me.GrwswDGV.AllowUserToResizeColumns = False
        Me.GrwswDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrwswDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrwswDGV.BackgroundColor = System.Drawing.Color.White
        Me.GrwswDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrwswDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrwswDGV.ColumnHeadersHeight = 32
        Me.GrwswDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrwswDGV.DefaultCellStyle = DataGridViewCellStyle3
        Me.GrwswDGV.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.GrwswDGV.EnableHeadersVisualStyles = False
        Me.GrwswDGV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.GrwswDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrwswDGV.Location = New System.Drawing.Point(206, 202)
        Me.GrwswDGV.Name = "GrwswDGV"
        Me.GrwswDGV.ReadOnly = True
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.GrwswDGV.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.GrwswDGV.RowTemplate.Height = 29
        Me.GrwswDGV.SelectedIndex = -1
        Me.GrwswDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GrwswDGV.ShowGridLine = True
        Me.GrwswDGV.Size = New System.Drawing.Size(611, 383)
        Me.GrwswDGV.Style = Sunny.UI.UIStyle.Custom
        Me.GrwswDGV.TabIndex = 539
        '
        'CAUTICB
        '
        Me.CAUTICB.CheckBoxColor = System.Drawing.Color.Red
        Me.CAUTICB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAUTICB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CAUTICB.Location = New System.Drawing.Point(734, 29)
        Me.CAUTICB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CAUTICB.Name = "CAUTICB"
        Me.CAUTICB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CAUTICB.Size = New System.Drawing.Size(73, 25)
        Me.CAUTICB.Style = Sunny.UI.UIStyle.Custom
        Me.CAUTICB.TabIndex = 522
        Me.CAUTICB.Text = "CAUTI"
        '
        'CRBSICB
        '
        Me.CRBSICB.CheckBoxColor = System.Drawing.Color.Red
        Me.CRBSICB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CRBSICB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CRBSICB.Location = New System.Drawing.Point(658, 29)
        Me.CRBSICB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CRBSICB.Name = "CRBSICB"
        Me.CRBSICB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CRBSICB.Size = New System.Drawing.Size(70, 25)
        Me.CRBSICB.Style = Sunny.UI.UIStyle.Custom
        Me.CRBSICB.TabIndex = 521
        Me.CRBSICB.Text = "CRBSI"
        '
        'VAPCB
        '
        Me.VAPCB.CheckBoxColor = System.Drawing.Color.Red
        Me.VAPCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VAPCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.VAPCB.Location = New System.Drawing.Point(595, 29)
        Me.VAPCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.VAPCB.Name = "VAPCB"
        Me.VAPCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.VAPCB.Size = New System.Drawing.Size(57, 25)
        Me.VAPCB.Style = Sunny.UI.UIStyle.Custom
        Me.VAPCB.TabIndex = 520
        Me.VAPCB.Text = "VAP"
        '
        'NyCB
        '
        Me.NyCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NyCB.Enabled = False
        Me.NyCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NyCB.Location = New System.Drawing.Point(510, 29)
        Me.NyCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.NyCB.Name = "NyCB"
        Me.NyCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.NyCB.Size = New System.Drawing.Size(57, 25)
        Me.NyCB.Style = Sunny.UI.UIStyle.Custom
        Me.NyCB.TabIndex = 519
        Me.NyCB.Text = "耐药"
        '
        'YgCB
        '
        Me.YgCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.YgCB.Enabled = False
        Me.YgCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YgCB.Location = New System.Drawing.Point(446, 29)
        Me.YgCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.YgCB.Name = "YgCB"
        Me.YgCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.YgCB.Size = New System.Drawing.Size(57, 25)
        Me.YgCB.Style = Sunny.UI.UIStyle.Custom
        Me.YgCB.TabIndex = 518
        Me.YgCB.Text = "院感"
        '
        'TP3sxButton
        '
        Me.TP3sxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TP3sxButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TP3sxButton.Location = New System.Drawing.Point(737, 151)
        Me.TP3sxButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TP3sxButton.Name = "TP3sxButton"
        Me.TP3sxButton.Size = New System.Drawing.Size(80, 35)
        Me.TP3sxButton.TabIndex = 535
        Me.TP3sxButton.Text = "刷新"
        '
        'GrCB
        '
        Me.GrCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GrCB.Enabled = False
        Me.GrCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.GrCB.Location = New System.Drawing.Point(382, 29)
        Me.GrCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.GrCB.Name = "GrCB"
        Me.GrCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.GrCB.Size = New System.Drawing.Size(57, 25)
        Me.GrCB.Style = Sunny.UI.UIStyle.Custom
        Me.GrCB.TabIndex = 517
        Me.GrCB.Text = "感染"
        '
        'GrsTB
        '
        Me.GrsTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GrsTB.FillColor = System.Drawing.Color.White
        Me.GrsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.GrsTB.Location = New System.Drawing.Point(335, 27)
        Me.GrsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GrsTB.Maximum = 2147483647.0R
        Me.GrsTB.Minimum = -2147483648.0R
        Me.GrsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.GrsTB.Name = "GrsTB"
        Me.GrsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.GrsTB.ReadOnly = True
        Me.GrsTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.GrsTB.Size = New System.Drawing.Size(42, 29)
        Me.GrsTB.Style = Sunny.UI.UIStyle.Gray
        Me.GrsTB.TabIndex = 514
        Me.GrsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'TP3scButton
        '
        Me.TP3scButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TP3scButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TP3scButton.Location = New System.Drawing.Point(651, 151)
        Me.TP3scButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TP3scButton.Name = "TP3scButton"
        Me.TP3scButton.Size = New System.Drawing.Size(80, 35)
        Me.TP3scButton.TabIndex = 534
        Me.TP3scButton.Text = "删除"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(272, 31)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 21)
        Me.Label10.TabIndex = 515
        Me.Label10.Text = "感染数："
        '
        'ny
        '
        Me.ny.AutoSize = True
        Me.ny.Location = New System.Drawing.Point(346, 74)
        Me.ny.Name = "ny"
        Me.ny.Size = New System.Drawing.Size(42, 21)
        Me.ny.TabIndex = 513
        Me.ny.Text = "耐药"
        '
        'yg
        '
        Me.yg.AutoSize = True
        Me.yg.Location = New System.Drawing.Point(311, 74)
        Me.yg.Name = "yg"
        Me.yg.Size = New System.Drawing.Size(42, 21)
        Me.yg.TabIndex = 512
        Me.yg.Text = "院感"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(407, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 21)
        Me.Label9.TabIndex = 511
        Me.Label9.Text = "微生物1"
        '
        'ny1
        '
        Me.ny1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ny1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ny1.ImageSize = 20
        Me.ny1.Location = New System.Drawing.Point(353, 111)
        Me.ny1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ny1.Name = "ny1"
        Me.ny1.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ny1.Size = New System.Drawing.Size(23, 22)
        Me.ny1.Style = Sunny.UI.UIStyle.Custom
        Me.ny1.TabIndex = 501
        '
        'yg1
        '
        Me.yg1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yg1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.yg1.ImageSize = 20
        Me.yg1.Location = New System.Drawing.Point(324, 111)
        Me.yg1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yg1.Name = "yg1"
        Me.yg1.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.yg1.Size = New System.Drawing.Size(23, 22)
        Me.yg1.Style = Sunny.UI.UIStyle.Custom
        Me.yg1.TabIndex = 500
        '
        'wsw1d
        '
        Me.wsw1d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.wsw1d.FillColor = System.Drawing.Color.White
        Me.wsw1d.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.wsw1d.Location = New System.Drawing.Point(713, 108)
        Me.wsw1d.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.wsw1d.Maximum = 2147483647.0R
        Me.wsw1d.Minimum = -2147483648.0R
        Me.wsw1d.MinimumSize = New System.Drawing.Size(1, 1)
        Me.wsw1d.Name = "wsw1d"
        Me.wsw1d.Padding = New System.Windows.Forms.Padding(5)
        Me.wsw1d.Size = New System.Drawing.Size(105, 29)
        Me.wsw1d.TabIndex = 456
        '
        'wsw1c
        '
        Me.wsw1c.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.wsw1c.FillColor = System.Drawing.Color.White
        Me.wsw1c.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.wsw1c.Location = New System.Drawing.Point(604, 108)
        Me.wsw1c.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.wsw1c.Maximum = 2147483647.0R
        Me.wsw1c.Minimum = -2147483648.0R
        Me.wsw1c.MinimumSize = New System.Drawing.Size(1, 1)
        Me.wsw1c.Name = "wsw1c"
        Me.wsw1c.Padding = New System.Windows.Forms.Padding(5)
        Me.wsw1c.Size = New System.Drawing.Size(105, 29)
        Me.wsw1c.TabIndex = 456
        '
        'wsw1b
        '
        Me.wsw1b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.wsw1b.FillColor = System.Drawing.Color.White
        Me.wsw1b.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.wsw1b.Location = New System.Drawing.Point(495, 108)
        Me.wsw1b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.wsw1b.Maximum = 2147483647.0R
        Me.wsw1b.Minimum = -2147483648.0R
        Me.wsw1b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.wsw1b.Name = "wsw1b"
        Me.wsw1b.Padding = New System.Windows.Forms.Padding(5)
        Me.wsw1b.Size = New System.Drawing.Size(105, 29)
        Me.wsw1b.TabIndex = 456
        '
        'wsw1a
        '
        Me.wsw1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.wsw1a.FillColor = System.Drawing.Color.White
        Me.wsw1a.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.wsw1a.Location = New System.Drawing.Point(386, 108)
        Me.wsw1a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.wsw1a.Maximum = 2147483647.0R
        Me.wsw1a.Minimum = -2147483648.0R
        Me.wsw1a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.wsw1a.Name = "wsw1a"
        Me.wsw1a.Padding = New System.Windows.Forms.Padding(5)
        Me.wsw1a.Size = New System.Drawing.Size(105, 29)
        Me.wsw1a.TabIndex = 456
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(221, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 21)
        Me.Label7.TabIndex = 454
        Me.Label7.Text = "诊断名称"
        '
        'grzd1
        '
        Me.grzd1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.grzd1.FillColor = System.Drawing.Color.White
        Me.grzd1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.grzd1.Location = New System.Drawing.Point(207, 108)
        Me.grzd1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grzd1.Maximum = 2147483647.0R
        Me.grzd1.Minimum = -2147483648.0R
        Me.grzd1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.grzd1.Name = "grzd1"
        Me.grzd1.Padding = New System.Windows.Forms.Padding(5)
        Me.grzd1.ReadOnly = True
        Me.grzd1.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.grzd1.Size = New System.Drawing.Size(105, 29)
        Me.grzd1.Style = Sunny.UI.UIStyle.Gray
        Me.grzd1.TabIndex = 450
        '
        'UiGroupBox9
        '
        Me.UiGroupBox9.Controls.Add(Me.WswDGV)
        Me.UiGroupBox9.Controls.Add(Me.wswzdButton)
        Me.UiGroupBox9.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox9.Location = New System.Drawing.Point(824, 5)
        Me.UiGroupBox9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox9.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox9.Name = "UiGroupBox9"
        Me.UiGroupBox9.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox9.RectColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.UiGroupBox9.Size = New System.Drawing.Size(188, 580)
        Me.UiGroupBox9.Style = Sunny.UI.UIStyle.Custom
        Me.UiGroupBox9.TabIndex = 324
        Me.UiGroupBox9.Text = "微生物列表"
        '
        'WswDGV
        '
        Me.WswDGV.AllowUserToAddRows = False
        Me.WswDGV.AllowUserToDeleteRows = False
        Me.WswDGV.AllowUserToResizeColumns = False
        Me.WswDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WswDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.WswDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.WswDGV.BackgroundColor = System.Drawing.Color.White
        Me.WswDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.WswDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.WswDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.WswDGV.DefaultCellStyle = DataGridViewCellStyle7
        Me.WswDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WswDGV.EnableHeadersVisualStyles = False
        Me.WswDGV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.WswDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WswDGV.Location = New System.Drawing.Point(0, 32)
        Me.WswDGV.Name = "WswDGV"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        Me.WswDGV.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.WswDGV.RowTemplate.Height = 29
        Me.WswDGV.SelectedIndex = -1
        Me.WswDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.WswDGV.ShowGridLine = True
        Me.WswDGV.Size = New System.Drawing.Size(188, 548)
        Me.WswDGV.Style = Sunny.UI.UIStyle.Custom
        Me.WswDGV.TabIndex = 325
        '
        'wswzdButton
        '
        Me.wswzdButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.wswzdButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.wswzdButton.Location = New System.Drawing.Point(120, 0)
        Me.wswzdButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.wswzdButton.Name = "wswzdButton"
        Me.wswzdButton.Size = New System.Drawing.Size(60, 30)
        Me.wswzdButton.Style = Sunny.UI.UIStyle.Custom
        Me.wswzdButton.TabIndex = 537
        Me.wswzdButton.Text = "字典"
        '
        'UiGroupBox8
        '
        Me.UiGroupBox8.Controls.Add(Me.GrzdDGV)
        Me.UiGroupBox8.Controls.Add(Me.GrzdButton)
        Me.UiGroupBox8.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox8.Location = New System.Drawing.Point(12, 5)
        Me.UiGroupBox8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox8.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox8.Name = "UiGroupBox8"
        Me.UiGroupBox8.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox8.RectColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.UiGroupBox8.Size = New System.Drawing.Size(188, 580)
        Me.UiGroupBox8.Style = Sunny.UI.UIStyle.Custom
        Me.UiGroupBox8.TabIndex = 323
        Me.UiGroupBox8.Text = "诊断列表"
        '
        'GrzdDGV
        '
        Me.GrzdDGV.AllowUserToAddRows = False
        Me.GrzdDGV.AllowUserToDeleteRows = False
        Me.GrzdDGV.AllowUserToResizeColumns = False
        Me.GrzdDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrzdDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.GrzdDGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.GrzdDGV.BackgroundColor = System.Drawing.Color.White
        Me.GrzdDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrzdDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GrzdDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrzdDGV.DefaultCellStyle = DataGridViewCellStyle11
        Me.GrzdDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GrzdDGV.EnableHeadersVisualStyles = False
        Me.GrzdDGV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.GrzdDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrzdDGV.Location = New System.Drawing.Point(0, 32)
        Me.GrzdDGV.Name = "GrzdDGV"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        Me.GrzdDGV.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.GrzdDGV.RowTemplate.Height = 29
        Me.GrzdDGV.SelectedIndex = -1
        Me.GrzdDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GrzdDGV.ShowGridLine = True
        Me.GrzdDGV.Size = New System.Drawing.Size(188, 548)
        Me.GrzdDGV.Style = Sunny.UI.UIStyle.Custom
        Me.GrzdDGV.TabIndex = 324
        '
        'GrzdButton
        '
        Me.GrzdButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GrzdButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.GrzdButton.Location = New System.Drawing.Point(120, 0)
        Me.GrzdButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.GrzdButton.Name = "GrzdButton"
        Me.GrzdButton.Size = New System.Drawing.Size(60, 30)
        Me.GrzdButton.Style = Sunny.UI.UIStyle.Custom
        Me.GrzdButton.TabIndex = 536
        Me.GrzdButton.Text = "字典"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.kjywRB2)
        Me.TabPage2.Controls.Add(Me.kjywRB1)
        Me.TabPage2.Controls.Add(Me.bysj6TB)
        Me.TabPage2.Controls.Add(Me.bysj5CB)
        Me.TabPage2.Controls.Add(Me.bysj4CB)
        Me.TabPage2.Controls.Add(Me.bysj3CB)
        Me.TabPage2.Controls.Add(Me.bysj2CB)
        Me.TabPage2.Controls.Add(Me.bysj1CB)
        Me.TabPage2.Controls.Add(Me.YwDGV2)
        Me.TabPage2.Controls.Add(Me.tp2tjButton)
        Me.TabPage2.Controls.Add(Me.yw1d)
        Me.TabPage2.Controls.Add(Me.yw1c)
        Me.TabPage2.Controls.Add(Me.yw1b)
        Me.TabPage2.Controls.Add(Me.yw1a)
        Me.TabPage2.Controls.Add(Me.yw1)
        Me.TabPage2.Controls.Add(Me.TP2scButton)
        Me.TabPage2.Controls.Add(Me.YwCXTB)
        Me.TabPage2.Controls.Add(Me.TP2sxButton)
        Me.TabPage2.Controls.Add(Me.DDDsTB)
        Me.TabPage2.Controls.Add(Me.AUDTB)
        Me.TabPage2.Controls.Add(Me.YwsTB)
        Me.TabPage2.Controls.Add(Me.BysjCB)
        Me.TabPage2.Controls.Add(Me.KjywCB)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.UiLabel21)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.UiGroupBox7)
        Me.TabPage2.Location = New System.Drawing.Point(0, 40)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1022, 590)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "抗感染药物"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(874, 487)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 21)
        Me.Label4.TabIndex = 540
        Me.Label4.Text = "不包含PCT，IL6"
        '
        'kjywRB2
        '
        Me.kjywRB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kjywRB2.Enabled = False
        Me.kjywRB2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.kjywRB2.ImageSize = 20
        Me.kjywRB2.Location = New System.Drawing.Point(873, 187)
        Me.kjywRB2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.kjywRB2.Name = "kjywRB2"
        Me.kjywRB2.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.kjywRB2.RadioButtonColor = System.Drawing.Color.Red
        Me.kjywRB2.Size = New System.Drawing.Size(90, 25)
        Me.kjywRB2.Style = Sunny.UI.UIStyle.Custom
        Me.kjywRB2.TabIndex = 539
        Me.kjywRB2.Text = "预防"
        '
        'kjywRB1
        '
        Me.kjywRB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.kjywRB1.Enabled = False
        Me.kjywRB1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.kjywRB1.ImageSize = 20
        Me.kjywRB1.Location = New System.Drawing.Point(873, 156)
        Me.kjywRB1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.kjywRB1.Name = "kjywRB1"
        Me.kjywRB1.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.kjywRB1.RadioButtonColor = System.Drawing.Color.Red
        Me.kjywRB1.Size = New System.Drawing.Size(90, 25)
        Me.kjywRB1.Style = Sunny.UI.UIStyle.Custom
        Me.kjywRB1.TabIndex = 538
        Me.kjywRB1.Text = "治疗"
        '
        'bysj6TB
        '
        Me.bysj6TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bysj6TB.Enabled = False
        Me.bysj6TB.FillColor = System.Drawing.Color.White
        Me.bysj6TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bysj6TB.Location = New System.Drawing.Point(878, 416)
        Me.bysj6TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bysj6TB.Maximum = 2147483647.0R
        Me.bysj6TB.Minimum = -2147483648.0R
        Me.bysj6TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.bysj6TB.Name = "bysj6TB"
        Me.bysj6TB.Padding = New System.Windows.Forms.Padding(5)
        Me.bysj6TB.Size = New System.Drawing.Size(121, 29)
        Me.bysj6TB.TabIndex = 525
        '
        'bysj5CB
        '
        Me.bysj5CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bysj5CB.Enabled = False
        Me.bysj5CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bysj5CB.Location = New System.Drawing.Point(873, 384)
        Me.bysj5CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.bysj5CB.Name = "bysj5CB"
        Me.bysj5CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.bysj5CB.Size = New System.Drawing.Size(126, 25)
        Me.bysj5CB.Style = Sunny.UI.UIStyle.Custom
        Me.bysj5CB.TabIndex = 523
        Me.bysj5CB.Text = "相关标志物"
        '
        'bysj4CB
        '
        Me.bysj4CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bysj4CB.Enabled = False
        Me.bysj4CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bysj4CB.Location = New System.Drawing.Point(873, 352)
        Me.bysj4CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.bysj4CB.Name = "bysj4CB"
        Me.bysj4CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.bysj4CB.Size = New System.Drawing.Size(126, 25)
        Me.bysj4CB.Style = Sunny.UI.UIStyle.Custom
        Me.bysj4CB.TabIndex = 522
        Me.bysj4CB.Text = "分子快速诊断"
        '
        'bysj3CB
        '
        Me.bysj3CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bysj3CB.Enabled = False
        Me.bysj3CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bysj3CB.Location = New System.Drawing.Point(873, 320)
        Me.bysj3CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.bysj3CB.Name = "bysj3CB"
        Me.bysj3CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.bysj3CB.Size = New System.Drawing.Size(119, 25)
        Me.bysj3CB.Style = Sunny.UI.UIStyle.Custom
        Me.bysj3CB.TabIndex = 521
        Me.bysj3CB.Text = "免疫学检测"
        '
        'bysj2CB
        '
        Me.bysj2CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bysj2CB.Enabled = False
        Me.bysj2CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bysj2CB.Location = New System.Drawing.Point(873, 288)
        Me.bysj2CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.bysj2CB.Name = "bysj2CB"
        Me.bysj2CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.bysj2CB.Size = New System.Drawing.Size(126, 25)
        Me.bysj2CB.Style = Sunny.UI.UIStyle.Custom
        Me.bysj2CB.TabIndex = 520
        Me.bysj2CB.Text = "显微镜检查"
        '
        'bysj1CB
        '
        Me.bysj1CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bysj1CB.Enabled = False
        Me.bysj1CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bysj1CB.Location = New System.Drawing.Point(873, 256)
        Me.bysj1CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.bysj1CB.Name = "bysj1CB"
        Me.bysj1CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.bysj1CB.Size = New System.Drawing.Size(119, 25)
        Me.bysj1CB.Style = Sunny.UI.UIStyle.Custom
        Me.bysj1CB.TabIndex = 519
        Me.bysj1CB.Text = "培养及药敏"
        '
        'YwDGV2
        '
        Me.YwDGV2.AllowUserToAddRows = False
        Me.YwDGV2.AllowUserToResizeColumns = False
        Me.YwDGV2.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YwDGV2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.YwDGV2.BackgroundColor = System.Drawing.Color.White
        Me.YwDGV2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.YwDGV2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.YwDGV2.ColumnHeadersHeight = 32
        Me.YwDGV2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.YwDGV2.DefaultCellStyle = DataGridViewCellStyle15
        Me.YwDGV2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.YwDGV2.EnableHeadersVisualStyles = False
        Me.YwDGV2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YwDGV2.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YwDGV2.Location = New System.Drawing.Point(339, 152)
        Me.YwDGV2.Name = "YwDGV2"
        Me.YwDGV2.ReadOnly = True
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        Me.YwDGV2.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.YwDGV2.RowTemplate.Height = 29
        Me.YwDGV2.SelectedIndex = -1
        Me.YwDGV2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.YwDGV2.ShowGridLine = True
        Me.YwDGV2.Size = New System.Drawing.Size(520, 433)
        Me.YwDGV2.Style = Sunny.UI.UIStyle.Custom
        Me.YwDGV2.TabIndex = 507
        '
        'tp2tjButton
        '
        Me.tp2tjButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tp2tjButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.tp2tjButton.Location = New System.Drawing.Point(912, 101)
        Me.tp2tjButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.tp2tjButton.Name = "tp2tjButton"
        Me.tp2tjButton.Size = New System.Drawing.Size(80, 35)
        Me.tp2tjButton.Style = Sunny.UI.UIStyle.Custom
        Me.tp2tjButton.TabIndex = 506
        Me.tp2tjButton.Text = "添加"
        '
        'yw1d
        '
        Me.yw1d.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yw1d.FillColor = System.Drawing.Color.White
        Me.yw1d.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.yw1d.Location = New System.Drawing.Point(846, 104)
        Me.yw1d.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yw1d.Maximum = 2147483647.0R
        Me.yw1d.Minimum = -2147483648.0R
        Me.yw1d.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yw1d.Name = "yw1d"
        Me.yw1d.Padding = New System.Windows.Forms.Padding(5)
        Me.yw1d.ReadOnly = True
        Me.yw1d.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.yw1d.Size = New System.Drawing.Size(42, 29)
        Me.yw1d.Style = Sunny.UI.UIStyle.Gray
        Me.yw1d.TabIndex = 388
        Me.yw1d.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'yw1c
        '
        Me.yw1c.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yw1c.FillColor = System.Drawing.Color.White
        Me.yw1c.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.yw1c.Location = New System.Drawing.Point(795, 104)
        Me.yw1c.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yw1c.Maximum = 2147483647.0R
        Me.yw1c.Minimum = -2147483648.0R
        Me.yw1c.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yw1c.Name = "yw1c"
        Me.yw1c.Padding = New System.Windows.Forms.Padding(5)
        Me.yw1c.RectColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.yw1c.Size = New System.Drawing.Size(42, 29)
        Me.yw1c.Style = Sunny.UI.UIStyle.Red
        Me.yw1c.TabIndex = 388
        Me.yw1c.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'yw1b
        '
        Me.yw1b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yw1b.FillColor = System.Drawing.Color.White
        Me.yw1b.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.yw1b.Location = New System.Drawing.Point(744, 104)
        Me.yw1b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yw1b.Maximum = 2147483647.0R
        Me.yw1b.Minimum = -2147483648.0R
        Me.yw1b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yw1b.Name = "yw1b"
        Me.yw1b.Padding = New System.Windows.Forms.Padding(5)
        Me.yw1b.ReadOnly = True
        Me.yw1b.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.yw1b.Size = New System.Drawing.Size(42, 29)
        Me.yw1b.Style = Sunny.UI.UIStyle.Gray
        Me.yw1b.TabIndex = 388
        Me.yw1b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'yw1a
        '
        Me.yw1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yw1a.FillColor = System.Drawing.Color.White
        Me.yw1a.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.yw1a.Location = New System.Drawing.Point(693, 104)
        Me.yw1a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yw1a.Maximum = 2147483647.0R
        Me.yw1a.Minimum = -2147483648.0R
        Me.yw1a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yw1a.Name = "yw1a"
        Me.yw1a.Padding = New System.Windows.Forms.Padding(5)
        Me.yw1a.ReadOnly = True
        Me.yw1a.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.yw1a.Size = New System.Drawing.Size(42, 29)
        Me.yw1a.Style = Sunny.UI.UIStyle.Gray
        Me.yw1a.TabIndex = 387
        Me.yw1a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'yw1
        '
        Me.yw1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yw1.FillColor = System.Drawing.Color.White
        Me.yw1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.yw1.Location = New System.Drawing.Point(472, 104)
        Me.yw1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yw1.Maximum = 2147483647.0R
        Me.yw1.Minimum = -2147483648.0R
        Me.yw1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yw1.Name = "yw1"
        Me.yw1.Padding = New System.Windows.Forms.Padding(5)
        Me.yw1.ReadOnly = True
        Me.yw1.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.yw1.Size = New System.Drawing.Size(213, 29)
        Me.yw1.Style = Sunny.UI.UIStyle.Gray
        Me.yw1.TabIndex = 386
        '
        'TP2scButton
        '
        Me.TP2scButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TP2scButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TP2scButton.Location = New System.Drawing.Point(912, 60)
        Me.TP2scButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TP2scButton.Name = "TP2scButton"
        Me.TP2scButton.Size = New System.Drawing.Size(80, 35)
        Me.TP2scButton.Style = Sunny.UI.UIStyle.Custom
        Me.TP2scButton.TabIndex = 502
        Me.TP2scButton.Text = "删除"
        '
        'YwCXTB
        '
        Me.YwCXTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YwCXTB.FillColor = System.Drawing.Color.White
        Me.YwCXTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YwCXTB.Location = New System.Drawing.Point(392, 104)
        Me.YwCXTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.YwCXTB.Maximum = 2147483647.0R
        Me.YwCXTB.Minimum = -2147483648.0R
        Me.YwCXTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.YwCXTB.Name = "YwCXTB"
        Me.YwCXTB.Padding = New System.Windows.Forms.Padding(5)
        Me.YwCXTB.Size = New System.Drawing.Size(70, 29)
        Me.YwCXTB.TabIndex = 0
        '
        'TP2sxButton
        '
        Me.TP2sxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TP2sxButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TP2sxButton.Location = New System.Drawing.Point(912, 19)
        Me.TP2sxButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TP2sxButton.Name = "TP2sxButton"
        Me.TP2sxButton.Size = New System.Drawing.Size(80, 35)
        Me.TP2sxButton.TabIndex = 503
        Me.TP2sxButton.Text = "刷新"
        '
        'DDDsTB
        '
        Me.DDDsTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DDDsTB.FillColor = System.Drawing.Color.White
    End Sub
End Class
End Namespace
