Namespace Sunny.UI.Demo
Partial Public Class 录入
    Inherits UIPage


    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DDDsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DDDsTB.Location = New System.Drawing.Point(666, 31)
        Me.DDDsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DDDsTB.Maximum = 2147483647.0R
        Me.DDDsTB.Minimum = -2147483648.0R
        Me.DDDsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DDDsTB.Name = "DDDsTB"
        Me.DDDsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.DDDsTB.ReadOnly = True
        Me.DDDsTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.DDDsTB.Size = New System.Drawing.Size(42, 29)
        Me.DDDsTB.Style = CType(5, Sunny.UI.UIStyle)
        Me.DDDsTB.TabIndex = 390
        Me.DDDsTB.Text = "0"
        Me.DDDsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'AUDTB
        '
        Me.AUDTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AUDTB.FillColor = System.Drawing.Color.White
        Me.AUDTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.AUDTB.Location = New System.Drawing.Point(769, 31)
        Me.AUDTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.AUDTB.Maximum = 2147483647.0R
        Me.AUDTB.Minimum = -2147483648.0R
        Me.AUDTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.AUDTB.Name = "AUDTB"
        Me.AUDTB.Padding = New System.Windows.Forms.Padding(5)
        Me.AUDTB.ReadOnly = True
        Me.AUDTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.AUDTB.Size = New System.Drawing.Size(56, 29)
        Me.AUDTB.Style = CType(5, Sunny.UI.UIStyle)
        Me.AUDTB.TabIndex = 390
        Me.AUDTB.Text = "0"
        Me.AUDTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'YwsTB
        '
        Me.YwsTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YwsTB.FillColor = System.Drawing.Color.White
        Me.YwsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YwsTB.Location = New System.Drawing.Point(555, 31)
        Me.YwsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.YwsTB.Maximum = 2147483647.0R
        Me.YwsTB.Minimum = -2147483648.0R
        Me.YwsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.YwsTB.Name = "YwsTB"
        Me.YwsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.YwsTB.ReadOnly = True
        Me.YwsTB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.YwsTB.Size = New System.Drawing.Size(42, 29)
        Me.YwsTB.Style = CType(5, Sunny.UI.UIStyle)
        Me.YwsTB.TabIndex = 389
        Me.YwsTB.Text = "0"
        Me.YwsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'BysjCB
        '
        Me.BysjCB.CheckBoxColor = System.Drawing.Color.Red
        Me.BysjCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BysjCB.Font = New System.Drawing.Font("微软雅黑", 14.0!)
        Me.BysjCB.ImageSize = 18
        Me.BysjCB.Location = New System.Drawing.Point(873, 221)
        Me.BysjCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.BysjCB.Name = "BysjCB"
        Me.BysjCB.Padding = New System.Windows.Forms.Padding(24, 0, 0, 0)
        Me.BysjCB.Size = New System.Drawing.Size(106, 28)
        Me.BysjCB.Style = Sunny.UI.UIStyle.Custom
        Me.BysjCB.TabIndex = 500
        Me.BysjCB.Text = "病原送检"
        '
        'KjywCB
        '
        Me.KjywCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KjywCB.Enabled = False
        Me.KjywCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.KjywCB.Location = New System.Drawing.Point(351, 35)
        Me.KjywCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KjywCB.Name = "KjywCB"
        Me.KjywCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.KjywCB.Size = New System.Drawing.Size(123, 25)
        Me.KjywCB.Style = Sunny.UI.UIStyle.Custom
        Me.KjywCB.TabIndex = 499
        Me.KjywCB.Text = "使用抗菌药物"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(492, 35)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(74, 21)
        Me.Label18.TabIndex = 494
        Me.Label18.Text = "药物数："
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(608, 35)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(69, 21)
        Me.Label19.TabIndex = 495
        Me.Label19.Text = "DDDs："
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(719, 35)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(61, 21)
        Me.Label20.TabIndex = 497
        Me.Label20.Text = "AUD："
        '
        'UiLabel21
        '
        Me.UiLabel21.AutoSize = True
        Me.UiLabel21.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel21.Location = New System.Drawing.Point(342, 108)
        Me.UiLabel21.Name = "UiLabel21"
        Me.UiLabel21.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel21.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel21.TabIndex = 486
        Me.UiLabel21.Text = "查询："
        Me.UiLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label21.Location = New System.Drawing.Point(690, 79)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 20)
        Me.Label21.TabIndex = 437
        Me.Label21.Text = "单剂量"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(738, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 20)
        Me.Label8.TabIndex = 425
        Me.Label8.Text = "DDD值"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(844, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 20)
        Me.Label6.TabIndex = 413
        Me.Label6.Text = "DDDs"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label14.Location = New System.Drawing.Point(792, 79)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 20)
        Me.Label14.TabIndex = 391
        Me.Label14.Text = "总支数"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(551, 79)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 20)
        Me.Label13.TabIndex = 390
        Me.Label13.Text = "药物名称"
        '
        'UiGroupBox7
        '
        Me.UiGroupBox7.Controls.Add(Me.YwDGV1)
        Me.UiGroupBox7.Controls.Add(Me.ywzdButton)
        Me.UiGroupBox7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox7.Location = New System.Drawing.Point(12, 5)
        Me.UiGroupBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox7.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox7.Name = "UiGroupBox7"
        Me.UiGroupBox7.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox7.RectColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.UiGroupBox7.Size = New System.Drawing.Size(320, 580)
        Me.UiGroupBox7.Style = Sunny.UI.UIStyle.Custom
        Me.UiGroupBox7.TabIndex = 322
        Me.UiGroupBox7.Text = "药物列表"
        '
        'YwDGV1
        '
        Me.YwDGV1.AllowUserToAddRows = False
        Me.YwDGV1.AllowUserToDeleteRows = False
        Me.YwDGV1.AllowUserToResizeColumns = False
        Me.YwDGV1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YwDGV1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.YwDGV1.BackgroundColor = System.Drawing.Color.White
        Me.YwDGV1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.YwDGV1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.YwDGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.YwDGV1.DefaultCellStyle = DataGridViewCellStyle3
        Me.YwDGV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.YwDGV1.EnableHeadersVisualStyles = False
        Me.YwDGV1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YwDGV1.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YwDGV1.Location = New System.Drawing.Point(0, 32)
        Me.YwDGV1.Name = "YwDGV1"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.YwDGV1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.YwDGV1.RowTemplate.Height = 29
        Me.YwDGV1.SelectedIndex = -1
        Me.YwDGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.YwDGV1.ShowGridLine = True
        Me.YwDGV1.Size = New System.Drawing.Size(320, 548)
        Me.YwDGV1.Style = Sunny.UI.UIStyle.Custom
        Me.YwDGV1.TabIndex = 323
        '
        'ywzdButton
        '
        Me.ywzdButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ywzdButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ywzdButton.Location = New System.Drawing.Point(251, 0)
        Me.ywzdButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ywzdButton.Name = "ywzdButton"
        Me.ywzdButton.Size = New System.Drawing.Size(60, 30)
        Me.ywzdButton.Style = Sunny.UI.UIStyle.Custom
        Me.ywzdButton.TabIndex = 504
        Me.ywzdButton.Text = "字典"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.UiGroupBox2)
        Me.TabPage1.Controls.Add(Me.UiGroupBox5)
        Me.TabPage1.Controls.Add(Me.UiGroupBox3)
        Me.TabPage1.Controls.Add(Me.UiGroupBox6)
        Me.TabPage1.Controls.Add(Me.UiGroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(0, 40)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1022, 590)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "一般信息"
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Controls.Add(Me.FOURTB)
        Me.UiGroupBox2.Controls.Add(Me.GCSTB)
        Me.UiGroupBox2.Controls.Add(Me.FOURL)
        Me.UiGroupBox2.Controls.Add(Me.jxnssCB)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel42)
        Me.UiGroupBox2.Controls.Add(Me.SASTB)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel44)
        Me.UiGroupBox2.Controls.Add(Me.RASSTB)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel43)
        Me.UiGroupBox2.Controls.Add(Me.BPSTB)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel41)
        Me.UiGroupBox2.Controls.Add(Me.CPOTTB)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel26)
        Me.UiGroupBox2.Controls.Add(Me.NRSTB)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel24)
        Me.UiGroupBox2.Controls.Add(Me.NUTRICTB)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel18)
        Me.UiGroupBox2.Controls.Add(Me.L103)
        Me.UiGroupBox2.Controls.Add(Me.L102)
        Me.UiGroupBox2.Controls.Add(Me.SofaTB)
        Me.UiGroupBox2.Controls.Add(Me.ApacheTB)
        Me.UiGroupBox2.Controls.Add(Me.RTB)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel7)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel9)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel8)
        Me.UiGroupBox2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox2.Location = New System.Drawing.Point(280, 6)
        Me.UiGroupBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox2.RectColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.UiGroupBox2.Size = New System.Drawing.Size(719, 166)
        Me.UiGroupBox2.Style = Sunny.UI.UIStyle.Custom
        Me.UiGroupBox2.TabIndex = 322
        Me.UiGroupBox2.Text = Nothing
        '
        'FOURTB
        '
        Me.FOURTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FOURTB.Enabled = False
        Me.FOURTB.FillColor = System.Drawing.Color.White
        Me.FOURTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FOURTB.Location = New System.Drawing.Point(632, 124)
        Me.FOURTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FOURTB.Maximum = 2147483647.0R
        Me.FOURTB.Minimum = -2147483648.0R
        Me.FOURTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FOURTB.Name = "FOURTB"
        Me.FOURTB.Padding = New System.Windows.Forms.Padding(5)
        Me.FOURTB.Size = New System.Drawing.Size(48, 29)
        Me.FOURTB.Style = Sunny.UI.UIStyle.Custom
        Me.FOURTB.TabIndex = 359
        Me.FOURTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.UiToolTip1.SetToolTip(Me.FOURTB, "直接输入或点击空格键调出相关页面")
        '
        'GCSTB
        '
        Me.GCSTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GCSTB.Enabled = False
        Me.GCSTB.FillColor = System.Drawing.Color.White
        Me.GCSTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.GCSTB.Location = New System.Drawing.Point(460, 124)
        Me.GCSTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GCSTB.Maximum = 2147483647.0R
        Me.GCSTB.Minimum = -2147483648.0R
        Me.GCSTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.GCSTB.Name = "GCSTB"
        Me.GCSTB.Padding = New System.Windows.Forms.Padding(5)
        Me.GCSTB.Size = New System.Drawing.Size(48, 29)
        Me.GCSTB.Style = Sunny.UI.UIStyle.Custom
        Me.GCSTB.TabIndex = 357
        Me.GCSTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.UiToolTip1.SetToolTip(Me.GCSTB, "直接输入或点击空格键调出相关页面")
        '
        'FOURL
        '
        Me.FOURL.AutoSize = True
        Me.FOURL.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FOURL.Location = New System.Drawing.Point(540, 128)
        Me.FOURL.Name = "FOURL"
        Me.FOURL.Size = New System.Drawing.Size(102, 21)
        Me.FOURL.Style = Sunny.UI.UIStyle.Custom
        Me.FOURL.TabIndex = 358
        Me.FOURL.Text = "FOUR评分："
        Me.FOURL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiToolTip1.SetToolTip(Me.FOURL, "直接输入或点击空格键调出相关页面")
        '
        'jxnssCB
        '
        Me.jxnssCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.jxnssCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.jxnssCB.Location = New System.Drawing.Point(557, 79)
        Me.jxnssCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.jxnssCB.Name = "jxnssCB"
        Me.jxnssCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.jxnssCB.Size = New System.Drawing.Size(114, 25)
        Me.jxnssCB.Style = Sunny.UI.UIStyle.Custom
        Me.jxnssCB.TabIndex = 328
        Me.jxnssCB.Text = "急性脑损伤"
        '
        'UiLabel42
        '
        Me.UiLabel42.AutoSize = True
        Me.UiLabel42.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel42.Location = New System.Drawing.Point(376, 128)
        Me.UiLabel42.Name = "UiLabel42"
        Me.UiLabel42.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel42.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel42.TabIndex = 356
        Me.UiLabel42.Text = "GCS评分："
        Me.UiLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiToolTip1.SetToolTip(Me.UiLabel42, "直接输入或点击空格键调出相关页面")
        '
        'SASTB
        '
        Me.SASTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SASTB.FillColor = System.Drawing.Color.White
        Me.SASTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.SASTB.Location = New System.Drawing.Point(290, 124)
        Me.SASTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SASTB.Maximum = 2147483647.0R
        Me.SASTB.Minimum = -2147483648.0R
        Me.SASTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.SASTB.Name = "SASTB"
        Me.SASTB.Padding = New System.Windows.Forms.Padding(5)
        Me.SASTB.Size = New System.Drawing.Size(48, 29)
        Me.SASTB.Style = Sunny.UI.UIStyle.Custom
        Me.SASTB.TabIndex = 355
        Me.SASTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.UiToolTip1.SetToolTip(Me.SASTB, "直接输入或点击空格键调出相关页面")
        '
        'UiLabel44
        '
        Me.UiLabel44.AutoSize = True
        Me.UiLabel44.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel44.Location = New System.Drawing.Point(206, 128)
        Me.UiLabel44.Name = "UiLabel44"
        Me.UiLabel44.Size = New System.Drawing.Size(87, 21)
        Me.UiLabel44.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel44.TabIndex = 354
        Me.UiLabel44.Text = "SAS评分："
        Me.UiLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiToolTip1.SetToolTip(Me.UiLabel44, "直接输入或点击空格键调出相关页面")
        '
        'RASSTB
        '
        Me.RASSTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RASSTB.FillColor = System.Drawing.Color.White
        Me.RASSTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RASSTB.Location = New System.Drawing.Point(97, 124)
        Me.RASSTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RASSTB.Maximum = 2147483647.0R
        Me.RASSTB.Minimum = -2147483648.0R
        Me.RASSTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RASSTB.Name = "RASSTB"
        Me.RASSTB.Padding = New System.Windows.Forms.Padding(5)
        Me.RASSTB.Size = New System.Drawing.Size(48, 29)
        Me.RASSTB.Style = Sunny.UI.UIStyle.Custom
        Me.RASSTB.TabIndex = 353
        Me.RASSTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.UiToolTip1.SetToolTip(Me.RASSTB, "直接输入或点击空格键调出相关页面")
        '
        'UiLabel43
        '
        Me.UiLabel43.AutoSize = True
        Me.UiLabel43.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel43.Location = New System.Drawing.Point(6, 128)
        Me.UiLabel43.Name = "UiLabel43"
        Me.UiLabel43.Size = New System.Drawing.Size(97, 21)
        Me.UiLabel43.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel43.TabIndex = 352
        Me.UiLabel43.Text = "RASS评分："
        Me.UiLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiToolTip1.SetToolTip(Me.UiLabel43, "直接输入或点击空格键调出相关页面")
        '
        'BPSTB
        '
        Me.BPSTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BPSTB.FillColor = System.Drawing.Color.White
        Me.BPSTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BPSTB.Location = New System.Drawing.Point(460, 77)
        Me.BPSTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.BPSTB.Maximum = 2147483647.0R
        Me.BPSTB.Minimum = -2147483648.0R
        Me.BPSTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.BPSTB.Name = "BPSTB"
        Me.BPSTB.Padding = New System.Windows.Forms.Padding(5)
        Me.BPSTB.Size = New System.Drawing.Size(48, 29)
        Me.BPSTB.Style = Sunny.UI.UIStyle.Custom
        Me.BPSTB.TabIndex = 349
        Me.BPSTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.UiToolTip1.SetToolTip(Me.BPSTB, "直接输入或点击空格键调出相关页面")
        '
        'UiLabel41
        '
        Me.UiLabel41.AutoSize = True
        Me.UiLabel41.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel41.Location = New System.Drawing.Point(376, 81)
        Me.UiLabel41.Name = "UiLabel41"
        Me.UiLabel41.Size = New System.Drawing.Size(87, 21)
        Me.UiLabel41.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel41.TabIndex = 348
        Me.UiLabel41.Text = "BPS评分："
        Me.UiLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiToolTip1.SetToolTip(Me.UiLabel41, "直接输入或点击空格键调出相关页面")
        '
        'CPOTTB
        '
        Me.CPOTTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CPOTTB.FillColor = System.Drawing.Color.White
        Me.CPOTTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CPOTTB.Location = New System.Drawing.Point(290, 77)
        Me.CPOTTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CPOTTB.Maximum = 2147483647.0R
        Me.CPOTTB.Minimum = -2147483648.0R
        Me.CPOTTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CPOTTB.Name = "CPOTTB"
        Me.CPOTTB.Padding = New System.Windows.Forms.Padding(5)
        Me.CPOTTB.Size = New System.Drawing.Size(48, 29)
        Me.CPOTTB.Style = Sunny.UI.UIStyle.Custom
        Me.CPOTTB.TabIndex = 347
        Me.CPOTTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.UiToolTip1.SetToolTip(Me.CPOTTB, "直接输入或点击空格键调出相关页面")
        '
        'UiLabel26
        '
        Me.UiLabel26.AutoSize = True
        Me.UiLabel26.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel26.Location = New System.Drawing.Point(193, 81)
        Me.UiLabel26.Name = "UiLabel26"
        Me.UiLabel26.Size = New System.Drawing.Size(101, 21)
        Me.UiLabel26.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel26.TabIndex = 346
        Me.UiLabel26.Text = "CPOT评分："
        Me.UiLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiToolTip1.SetToolTip(Me.UiLabel26, "直接输入或点击空格键调出相关页面")
        '
        'NRSTB
        '
        Me.NRSTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NRSTB.FillColor = System.Drawing.Color.White
        Me.NRSTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NRSTB.Location = New System.Drawing.Point(97, 75)
        Me.NRSTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NRSTB.Maximum = 2147483647.0R
        Me.NRSTB.Minimum = -2147483648.0R
        Me.NRSTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.NRSTB.Name = "NRSTB"
        Me.NRSTB.Padding = New System.Windows.Forms.Padding(5)
        Me.NRSTB.Size = New System.Drawing.Size(48, 29)
        Me.NRSTB.Style = Sunny.UI.UIStyle.Custom
        Me.NRSTB.TabIndex = 345
        Me.NRSTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.UiToolTip1.SetToolTip(Me.NRSTB, "直接输入或点击空格键调出相关页面")
        Me.NRSTB.Watermark = ""
        '
        'UiLabel24
        '
        Me.UiLabel24.AutoSize = True
        Me.UiLabel24.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel24.Location = New System.Drawing.Point(13, 79)
        Me.UiLabel24.Name = "UiLabel24"
        Me.UiLabel24.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel24.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel24.TabIndex = 344
        Me.UiLabel24.Text = "NRS评分："
        Me.UiLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiToolTip1.SetToolTip(Me.UiLabel24, "直接输入或点击空格键调出相关页面")
        '
        'NUTRICTB
        '
        Me.NUTRICTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NUTRICTB.FillColor = System.Drawing.Color.White
        Me.NUTRICTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NUTRICTB.Location = New System.Drawing.Point(632, 27)
        Me.NUTRICTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NUTRICTB.Maximum = 2147483647.0R
        Me.NUTRICTB.Minimum = -2147483648.0R
        Me.NUTRICTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.NUTRICTB.Name = "NUTRICTB"
        Me.NUTRICTB.Padding = New System.Windows.Forms.Padding(5)
        Me.NUTRICTB.Size = New System.Drawing.Size(48, 29)
        Me.NUTRICTB.Style = Sunny.UI.UIStyle.Custom
        Me.NUTRICTB.TabIndex = 343
        Me.NUTRICTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.UiToolTip1.SetToolTip(Me.NUTRICTB, "直接输入或点击空格键调出相关页面")
        '
        'UiLabel18
        '
        Me.UiLabel18.AutoSize = True
        Me.UiLabel18.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel18.Location = New System.Drawing.Point(525, 31)
        Me.UiLabel18.Name = "UiLabel18"
        Me.UiLabel18.Size = New System.Drawing.Size(118, 21)
        Me.UiLabel18.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel18.TabIndex = 342
        Me.UiLabel18.Text = "NUTRIC评分："
        Me.UiLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiToolTip1.SetToolTip(Me.UiLabel18, "直接输入或点击空格键调出相关页面")
        '
        'L103
        '
        Me.L103.AutoSize = True
        Me.L103.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.L103.Location = New System.Drawing.Point(341, 32)
        Me.L103.Name = "L103"
        Me.L103.Size = New System.Drawing.Size(17, 21)
        Me.L103.Style = Sunny.UI.UIStyle.Custom
        Me.L103.TabIndex = 341
        Me.L103.Text = "*"
        Me.L103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiToolTip1.SetToolTip(Me.L103, "直接输入或点击空格键调出相关页面")
        '
        'L102
        '
        Me.L102.AutoSize = True
        Me.L102.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.L102.Location = New System.Drawing.Point(191, 31)
        Me.L102.Name = "L102"
        Me.L102.Size = New System.Drawing.Size(17, 21)
        Me.L102.Style = Sunny.UI.UIStyle.Custom
        Me.L102.TabIndex = 340
        Me.L102.Text = "*"
        Me.L102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiToolTip1.SetToolTip(Me.L102, "直接输入或点击空格键调出相关页面")
        '
        'SofaTB
        '
        Me.SofaTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SofaTB.FillColor = System.Drawing.Color.White
        Me.SofaTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.SofaTB.Location = New System.Drawing.Point(460, 27)
        Me.SofaTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SofaTB.Maximum = 2147483647.0R
        Me.SofaTB.Minimum = -2147483648.0R
        Me.SofaTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.SofaTB.Name = "SofaTB"
        Me.SofaTB.Padding = New System.Windows.Forms.Padding(5)
        Me.SofaTB.Size = New System.Drawing.Size(48, 29)
        Me.SofaTB.Style = Sunny.UI.UIStyle.Custom
        Me.SofaTB.TabIndex = 39
        Me.SofaTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.UiToolTip1.SetToolTip(Me.SofaTB, "直接输入或点击空格键调出相关页面")
        '
        'ApacheTB
        '
        Me.ApacheTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ApacheTB.FillColor = System.Drawing.Color.White
        Me.ApacheTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ApacheTB.Location = New System.Drawing.Point(140, 27)
        Me.ApacheTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ApacheTB.Maximum = 2147483647.0R
        Me.ApacheTB.Minimum = -2147483648.0R
        Me.ApacheTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ApacheTB.Name = "ApacheTB"
        Me.ApacheTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ApacheTB.Size = New System.Drawing.Size(48, 29)
        Me.ApacheTB.Style = Sunny.UI.UIStyle.Custom
        Me.ApacheTB.TabIndex = 35
        Me.ApacheTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.UiToolTip1.SetToolTip(Me.ApacheTB, "直接输入或点击空格键调出相关页面")
        Me.ApacheTB.Watermark = ""
        '
        'RTB
        '
        Me.RTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RTB.FillColor = System.Drawing.Color.White
        Me.RTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RTB.Location = New System.Drawing.Point(290, 27)
        Me.RTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RTB.Maximum = 2147483647.0R
        Me.RTB.Minimum = -2147483648.0R
        Me.RTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RTB.Name = "RTB"
        Me.RTB.Padding = New System.Windows.Forms.Padding(5)
        Me.RTB.Size = New System.Drawing.Size(48, 29)
        Me.RTB.Style = Sunny.UI.UIStyle.Custom
        Me.RTB.TabIndex = 37
        Me.RTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.UiToolTip1.SetToolTip(Me.RTB, "直接输入或点击空格键调出相关页面")
        '
        'UiLabel7
        '
        Me.UiLabel7.AutoSize = True
        Me.UiLabel7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel7.Location = New System.Drawing.Point(13, 31)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(137, 21)
        Me.UiLabel7.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel7.TabIndex = 34
        Me.UiLabel7.Text = "APACHE II评分："
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiToolTip1.SetToolTip(Me.UiLabel7, "直接输入或点击空格键调出相关页面")
        '
        'UiLabel9
        '
        Me.UiLabel9.AutoSize = True
        Me.UiLabel9.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel9.Location = New System.Drawing.Point(363, 31)
        Me.UiLabel9.Name = "UiLabel9"
        Me.UiLabel9.Size = New System.Drawing.Size(100, 21)
        Me.UiLabel9.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel9.TabIndex = 38
        Me.UiLabel9.Text = "SOFA评分："
        Me.UiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiToolTip1.SetToolTip(Me.UiLabel9, "直接输入或点击空格键调出相关页面")
        '
        'UiLabel8
        '
        Me.UiLabel8.AutoSize = True
        Me.UiLabel8.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel8.Location = New System.Drawing.Point(234, 31)
        Me.UiLabel8.Name = "UiLabel8"
        Me.UiLabel8.Size = New System.Drawing.Size(60, 21)
        Me.UiLabel8.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel8.TabIndex = 36
        Me.UiLabel8.Text = "R(%)："
        Me.UiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiToolTip1.SetToolTip(Me.UiLabel8, "直接输入或点击空格键调出相关页面")
        '
        'UiGroupBox5
        '
        Me.UiGroupBox5.Controls.Add(Me.en48CB)
        Me.UiGroupBox5.Controls.Add(Me.Cf48CB)
        Me.UiGroupBox5.Controls.Add(Me.FjhzrCB)
        Me.UiGroupBox5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox5.Location = New System.Drawing.Point(280, 166)
        Me.UiGroupBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox5.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox5.Name = "UiGroupBox5"
        Me.UiGroupBox5.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox5.RectColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.UiGroupBox5.Size = New System.Drawing.Size(719, 68)
        Me.UiGroupBox5.Style = Sunny.UI.UIStyle.Custom
        Me.UiGroupBox5.TabIndex = 325
        Me.UiGroupBox5.Text = Nothing
        '
        'en48CB
        '
        Me.en48CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.en48CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.en48CB.Location = New System.Drawing.Point(309, 30)
        Me.en48CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.en48CB.Name = "en48CB"
        Me.en48CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.en48CB.Size = New System.Drawing.Size(114, 25)
        Me.en48CB.Style = Sunny.UI.UIStyle.Custom
        Me.en48CB.TabIndex = 327
        Me.en48CB.Text = "48h内EN"
        '
        'Cf48CB
        '
        Me.Cf48CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cf48CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Cf48CB.Location = New System.Drawing.Point(173, 30)
        Me.Cf48CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Cf48CB.Name = "Cf48CB"
        Me.Cf48CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Cf48CB.Size = New System.Drawing.Size(114, 25)
        Me.Cf48CB.Style = Sunny.UI.UIStyle.Custom
        Me.Cf48CB.TabIndex = 326
        Me.Cf48CB.Text = "48h重返ICU"
        '
        'FjhzrCB
        '
        Me.FjhzrCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FjhzrCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FjhzrCB.Location = New System.Drawing.Point(17, 30)
        Me.FjhzrCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FjhzrCB.Name = "FjhzrCB"
        Me.FjhzrCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.FjhzrCB.Size = New System.Drawing.Size(134, 25)
        Me.FjhzrCB.Style = Sunny.UI.UIStyle.Custom
        Me.FjhzrCB.TabIndex = 325
        Me.FjhzrCB.Text = "非计划转入ICU"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Controls.Add(Me.Zcg48CB)
        Me.UiGroupBox3.Controls.Add(Me.RgqdCB)
        Me.UiGroupBox3.Controls.Add(Me.BgCB)
        Me.UiGroupBox3.Controls.Add(Me.UiLabel10)
        Me.UiGroupBox3.Controls.Add(Me.FjhbgCB)
        Me.UiGroupBox3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox3.Location = New System.Drawing.Point(280, 228)
        Me.UiGroupBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox3.RectColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.UiGroupBox3.Size = New System.Drawing.Size(719, 68)
        Me.UiGroupBox3.Style = Sunny.UI.UIStyle.Custom
        Me.UiGroupBox3.TabIndex = 341
        Me.UiGroupBox3.Text = Nothing
        '
        'Zcg48CB
        '
        Me.Zcg48CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Zcg48CB.Enabled = False
        Me.Zcg48CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Zcg48CB.Location = New System.Drawing.Point(328, 30)
        Me.Zcg48CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Zcg48CB.Name = "Zcg48CB"
        Me.Zcg48CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Zcg48CB.Size = New System.Drawing.Size(103, 25)
        Me.Zcg48CB.Style = Sunny.UI.UIStyle.Custom
        Me.Zcg48CB.TabIndex = 328
        Me.Zcg48CB.Text = "48h再插管"
        '
        'RgqdCB
        '
        Me.RgqdCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RgqdCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RgqdCB.Location = New System.Drawing.Point(92, 30)
        Me.RgqdCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RgqdCB.Name = "RgqdCB"
        Me.RgqdCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RgqdCB.Size = New System.Drawing.Size(40, 25)
        Me.RgqdCB.Style = Sunny.UI.UIStyle.Custom
        Me.RgqdCB.TabIndex = 329
        Me.RgqdCB.Text = "是"
        '
        'BgCB
        '
        Me.BgCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BgCB.Enabled = False
        Me.BgCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BgCB.Location = New System.Drawing.Point(143, 30)
        Me.BgCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.BgCB.Name = "BgCB"
        Me.BgCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.BgCB.Size = New System.Drawing.Size(57, 25)
        Me.BgCB.Style = Sunny.UI.UIStyle.Custom
        Me.BgCB.TabIndex = 330
        Me.BgCB.Text = "拔管"
        '
        'UiLabel10
        '
        Me.UiLabel10.AutoSize = True
        Me.UiLabel10.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel10.Location = New System.Drawing.Point(13, 30)
        Me.UiLabel10.Name = "UiLabel10"
        Me.UiLabel10.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel10.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel10.TabIndex = 40
        Me.UiLabel10.Text = "人工气道："
        Me.UiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FjhbgCB
        '
        Me.FjhbgCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FjhbgCB.Enabled = False
        Me.FjhbgCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FjhbgCB.Location = New System.Drawing.Point(211, 30)
        Me.FjhbgCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FjhbgCB.Name = "FjhbgCB"
        Me.FjhbgCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.FjhbgCB.Size = New System.Drawing.Size(106, 25)
        Me.FjhbgCB.Style = Sunny.UI.UIStyle.Custom
        Me.FjhbgCB.TabIndex = 327
        Me.FjhbgCB.Text = "非计划拔管"
        '
        'UiGroupBox6
        '
        Me.UiGroupBox6.Controls.Add(Me.TqtsTB)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel15)
        Me.UiGroupBox6.Controls.Add(Me.TqsjTB)
        Me.UiGroupBox6.Controls.Add(Me.DgtsTB)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel12)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel13)
        Me.UiGroupBox6.Controls.Add(Me.NgtsTB)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel11)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel19)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel16)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel20)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel14)
        Me.UiGroupBox6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox6.Location = New System.Drawing.Point(280, 291)
        Me.UiGroupBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox6.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox6.Name = "UiGroupBox6"
        Me.UiGroupBox6.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox6.RectColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.UiGroupBox6.Size = New System.Drawing.Size(719, 68)
        Me.UiGroupBox6.Style = Sunny.UI.UIStyle.Custom
        Me.UiGroupBox6.TabIndex = 325
        Me.UiGroupBox6.Text = Nothing
        '
        'TqtsTB
        '
        Me.TqtsTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TqtsTB.FillColor = System.Drawing.Color.White
        Me.TqtsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TqtsTB.Location = New System.Drawing.Point(636, 28)
        Me.TqtsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TqtsTB.Maximum = 2147483647.0R
        Me.TqtsTB.Minimum = -2147483648.0R
        Me.TqtsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TqtsTB.Name = "TqtsTB"
        Me.TqtsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.TqtsTB.Size = New System.Drawing.Size(48, 29)
        Me.TqtsTB.Style = Sunny.UI.UIStyle.Custom
        Me.TqtsTB.TabIndex = 341
        Me.TqtsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.TqtsTB.Visible = False
        '
        'UiLabel15
        '
        Me.UiLabel15.AutoSize = True
        Me.UiLabel15.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel15.Location = New System.Drawing.Point(486, 32)
        Me.UiLabel15.Name = "UiLabel15"
        Me.UiLabel15.Size = New System.Drawing.Size(20, 21)
        Me.UiLabel15.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel15.TabIndex = 339
        Me.UiLabel15.Text = "d"
        Me.UiLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TqsjTB
        '
        Me.TqsjTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TqsjTB.FillColor = System.Drawing.Color.White
        Me.TqsjTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TqsjTB.Location = New System.Drawing.Point(124, 28)
        Me.TqsjTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TqsjTB.Maximum = 2147483647.0R
        Me.TqsjTB.Minimum = -2147483648.0R
        Me.TqsjTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TqsjTB.Name = "TqsjTB"
        Me.TqsjTB.Padding = New System.Windows.Forms.Padding(5)
        Me.TqsjTB.Size = New System.Drawing.Size(48, 29)
        Me.TqsjTB.Style = Sunny.UI.UIStyle.Custom
        Me.TqsjTB.TabIndex = 332
        Me.TqsjTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'DgtsTB
        '
        Me.DgtsTB.Cursor = System.Windows.Forms.Cursors.IBeam
    End Sub

End Class
End Namespace
