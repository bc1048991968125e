Namespace Sunny.UI.Demo
Partial Class 录入
    Inherits UIPage

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart5()
        Me.VTEpgsjCBB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.VTEpgsjCBB.Size = New System.Drawing.Size(169, 29)
        Me.VTEpgsjCBB.TabIndex = 529
        Me.VTEpgsjCBB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.VTEpgsjCBB.Watermark = ""
        '
        'UiLabel30
        '
        Me.UiLabel30.AutoSize = True
        Me.UiLabel30.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel30.Location = New System.Drawing.Point(659, 87)
        Me.UiLabel30.Name = "UiLabel30"
        Me.UiLabel30.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel30.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel30.TabIndex = 546
        Me.UiLabel30.Text = "药物："
        Me.UiLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel36
        '
        Me.UiLabel36.AutoSize = True
        Me.UiLabel36.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel36.Location = New System.Drawing.Point(237, 41)
        Me.UiLabel36.Name = "UiLabel36"
        Me.UiLabel36.Size = New System.Drawing.Size(17, 21)
        Me.UiLabel36.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel36.TabIndex = 522
        Me.UiLabel36.Text = "*"
        Me.UiLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VTEwlyfCTV
        '
        Me.VTEwlyfCTV.CheckBoxes = True
        Me.VTEwlyfCTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.VTEwlyfCTV.FillColor = System.Drawing.Color.White
        Me.VTEwlyfCTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.VTEwlyfCTV.Location = New System.Drawing.Point(387, 83)
        Me.VTEwlyfCTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.VTEwlyfCTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.VTEwlyfCTV.Name = "VTEwlyfCTV"
        Me.VTEwlyfCTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.VTEwlyfCTV.ShowLines = True
        Me.VTEwlyfCTV.Size = New System.Drawing.Size(260, 29)
        Me.VTEwlyfCTV.TabIndex = 543
        Me.VTEwlyfCTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.VTEwlyfCTV.Watermark = ""
        '
        'UiLabel37
        '
        Me.UiLabel37.AutoSize = True
        Me.UiLabel37.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel37.Location = New System.Drawing.Point(15, 41)
        Me.UiLabel37.Name = "UiLabel37"
        Me.UiLabel37.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel37.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel37.TabIndex = 528
        Me.UiLabel37.Text = "时机："
        Me.UiLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VTEjcyfCTV
        '
        Me.VTEjcyfCTV.CheckBoxes = True
        Me.VTEjcyfCTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.VTEjcyfCTV.FillColor = System.Drawing.Color.White
        Me.VTEjcyfCTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.VTEjcyfCTV.Location = New System.Drawing.Point(65, 83)
        Me.VTEjcyfCTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.VTEjcyfCTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.VTEjcyfCTV.Name = "VTEjcyfCTV"
        Me.VTEjcyfCTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.VTEjcyfCTV.ShowLines = True
        Me.VTEjcyfCTV.Size = New System.Drawing.Size(260, 29)
        Me.VTEjcyfCTV.TabIndex = 542
        Me.VTEjcyfCTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.VTEjcyfCTV.Watermark = ""
        '
        'PaduaTB2
        '
        Me.PaduaTB2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PaduaTB2.FillColor = System.Drawing.Color.White
        Me.PaduaTB2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PaduaTB2.Location = New System.Drawing.Point(665, 37)
        Me.PaduaTB2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PaduaTB2.Maximum = 2147483647.0R
        Me.PaduaTB2.Minimum = -2147483648.0R
        Me.PaduaTB2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.PaduaTB2.Name = "PaduaTB2"
        Me.PaduaTB2.Padding = New System.Windows.Forms.Padding(5)
        Me.PaduaTB2.ReadOnly = True
        Me.PaduaTB2.Size = New System.Drawing.Size(62, 29)
        Me.PaduaTB2.TabIndex = 527
        Me.PaduaTB2.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.PaduaTB2.Watermark = ""
        '
        'UiLabel31
        '
        Me.UiLabel31.AutoSize = True
        Me.UiLabel31.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel31.Location = New System.Drawing.Point(337, 87)
        Me.UiLabel31.Name = "UiLabel31"
        Me.UiLabel31.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel31.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel31.TabIndex = 544
        Me.UiLabel31.Text = "物理："
        Me.UiLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CapriniTB2
        '
        Me.CapriniTB2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CapriniTB2.FillColor = System.Drawing.Color.White
        Me.CapriniTB2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CapriniTB2.Location = New System.Drawing.Point(417, 37)
        Me.CapriniTB2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CapriniTB2.Maximum = 2147483647.0R
        Me.CapriniTB2.Minimum = -2147483648.0R
        Me.CapriniTB2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CapriniTB2.Name = "CapriniTB2"
        Me.CapriniTB2.Padding = New System.Windows.Forms.Padding(5)
        Me.CapriniTB2.ReadOnly = True
        Me.CapriniTB2.Size = New System.Drawing.Size(88, 29)
        Me.CapriniTB2.TabIndex = 526
        Me.CapriniTB2.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.CapriniTB2.Watermark = ""
        '
        'UiLabel32
        '
        Me.UiLabel32.AutoSize = True
        Me.UiLabel32.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel32.Location = New System.Drawing.Point(15, 87)
        Me.UiLabel32.Name = "UiLabel32"
        Me.UiLabel32.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel32.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel32.TabIndex = 327
        Me.UiLabel32.Text = "基础："
        Me.UiLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CxfxTB1
        '
        Me.CxfxTB1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CxfxTB1.FillColor = System.Drawing.Color.White
        Me.CxfxTB1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CxfxTB1.Location = New System.Drawing.Point(814, 37)
        Me.CxfxTB1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CxfxTB1.Maximum = 2147483647.0R
        Me.CxfxTB1.Minimum = -2147483648.0R
        Me.CxfxTB1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CxfxTB1.Name = "CxfxTB1"
        Me.CxfxTB1.Padding = New System.Windows.Forms.Padding(5)
        Me.CxfxTB1.Size = New System.Drawing.Size(62, 29)
        Me.CxfxTB1.TabIndex = 41
        Me.CxfxTB1.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.CxfxTB1.Watermark = "空格"
        '
        'PaduaTB1
        '
        Me.PaduaTB1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PaduaTB1.FillColor = System.Drawing.Color.White
        Me.PaduaTB1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.PaduaTB1.Location = New System.Drawing.Point(609, 37)
        Me.PaduaTB1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PaduaTB1.Maximum = 2147483647.0R
        Me.PaduaTB1.Minimum = -2147483648.0R
        Me.PaduaTB1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.PaduaTB1.Name = "PaduaTB1"
        Me.PaduaTB1.Padding = New System.Windows.Forms.Padding(5)
        Me.PaduaTB1.Size = New System.Drawing.Size(48, 29)
        Me.PaduaTB1.TabIndex = 39
        Me.PaduaTB1.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.PaduaTB1.Watermark = "空格"
        '
        'CapriniTB1
        '
        Me.CapriniTB1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CapriniTB1.FillColor = System.Drawing.Color.White
        Me.CapriniTB1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CapriniTB1.Location = New System.Drawing.Point(361, 37)
        Me.CapriniTB1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CapriniTB1.Maximum = 2147483647.0R
        Me.CapriniTB1.Minimum = -2147483648.0R
        Me.CapriniTB1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CapriniTB1.Name = "CapriniTB1"
        Me.CapriniTB1.Padding = New System.Windows.Forms.Padding(5)
        Me.CapriniTB1.Size = New System.Drawing.Size(48, 29)
        Me.CapriniTB1.TabIndex = 35
        Me.CapriniTB1.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.CapriniTB1.Watermark = "空格"
        '
        'UiLabel38
        '
        Me.UiLabel38.AutoSize = True
        Me.UiLabel38.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel38.Location = New System.Drawing.Point(732, 41)
        Me.UiLabel38.Name = "UiLabel38"
        Me.UiLabel38.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel38.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel38.TabIndex = 40
        Me.UiLabel38.Text = "出血风险："
        Me.UiLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel39
        '
        Me.UiLabel39.AutoSize = True
        Me.UiLabel39.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel39.Location = New System.Drawing.Point(256, 41)
        Me.UiLabel39.Name = "UiLabel39"
        Me.UiLabel39.Size = New System.Drawing.Size(112, 21)
        Me.UiLabel39.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel39.TabIndex = 34
        Me.UiLabel39.Text = "Caprini评分："
        Me.UiLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel40
        '
        Me.UiLabel40.AutoSize = True
        Me.UiLabel40.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel40.Location = New System.Drawing.Point(511, 41)
        Me.UiLabel40.Name = "UiLabel40"
        Me.UiLabel40.Size = New System.Drawing.Size(106, 21)
        Me.UiLabel40.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel40.TabIndex = 38
        Me.UiLabel40.Text = "Padua评分："
        Me.UiLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.UiGroupBox14)
        Me.TabPage6.Controls.Add(Me.UiGroupBox15)
        Me.TabPage6.Controls.Add(Me.UiLabel22)
        Me.TabPage6.Controls.Add(Me.TsjlRTB)
        Me.TabPage6.Location = New System.Drawing.Point(0, 40)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1022, 590)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "其他"
        '
        'UiGroupBox14
        '
        Me.UiGroupBox14.Controls.Add(Me.qtCTV)
        Me.UiGroupBox14.Controls.Add(Me.UiLabel23)
        Me.UiGroupBox14.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox14.Location = New System.Drawing.Point(372, 24)
        Me.UiGroupBox14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox14.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox14.Name = "UiGroupBox14"
        Me.UiGroupBox14.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox14.Size = New System.Drawing.Size(407, 91)
        Me.UiGroupBox14.TabIndex = 556
        Me.UiGroupBox14.Text = "其他"
        '
        'qtCTV
        '
        Me.qtCTV.CheckBoxes = True
        Me.qtCTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.qtCTV.FillColor = System.Drawing.Color.White
        Me.qtCTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.qtCTV.Location = New System.Drawing.Point(82, 39)
        Me.qtCTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.qtCTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.qtCTV.Name = "qtCTV"
        Me.qtCTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.qtCTV.ShowLines = True
        Me.qtCTV.Size = New System.Drawing.Size(312, 29)
        Me.qtCTV.TabIndex = 543
        Me.qtCTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.qtCTV.Watermark = ""
        '
        'UiLabel23
        '
        Me.UiLabel23.AutoSize = True
        Me.UiLabel23.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel23.Location = New System.Drawing.Point(15, 43)
        Me.UiLabel23.Name = "UiLabel23"
        Me.UiLabel23.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel23.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel23.TabIndex = 544
        Me.UiLabel23.Text = "自定义："
        Me.UiLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox15
        '
        Me.UiGroupBox15.Controls.Add(Me.ARDScb0)
        Me.UiGroupBox15.Controls.Add(Me.ARDScb2)
        Me.UiGroupBox15.Controls.Add(Me.ARDScb1)
        Me.UiGroupBox15.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox15.Location = New System.Drawing.Point(32, 24)
        Me.UiGroupBox15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox15.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox15.Name = "UiGroupBox15"
        Me.UiGroupBox15.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox15.RectColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.UiGroupBox15.Size = New System.Drawing.Size(321, 163)
        Me.UiGroupBox15.Style = Sunny.UI.UIStyle.Custom
        Me.UiGroupBox15.TabIndex = 555
        Me.UiGroupBox15.Text = "ARDS"
        '
        'ARDScb0
        '
        Me.ARDScb0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ARDScb0.Font = New System.Drawing.Font("微软雅黑", 14.0!)
        Me.ARDScb0.ImageSize = 20
        Me.ARDScb0.Location = New System.Drawing.Point(20, 42)
        Me.ARDScb0.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ARDScb0.Name = "ARDScb0"
        Me.ARDScb0.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ARDScb0.Size = New System.Drawing.Size(106, 28)
        Me.ARDScb0.Style = Sunny.UI.UIStyle.Custom
        Me.ARDScb0.TabIndex = 520
        Me.ARDScb0.Text = "ARDS"
        '
        'ARDScb2
        '
        Me.ARDScb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ARDScb2.Enabled = False
        Me.ARDScb2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ARDScb2.Location = New System.Drawing.Point(20, 123)
        Me.ARDScb2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ARDScb2.Name = "ARDScb2"
        Me.ARDScb2.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.ARDScb2.Size = New System.Drawing.Size(206, 25)
        Me.ARDScb2.Style = Sunny.UI.UIStyle.Custom
        Me.ARDScb2.TabIndex = 519
        Me.ARDScb2.Text = "俯卧位通气（中重度）"
        '
        'ARDScb1
        '
        Me.ARDScb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ARDScb1.Enabled = False
        Me.ARDScb1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ARDScb1.Location = New System.Drawing.Point(20, 84)
        Me.ARDScb1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ARDScb1.Name = "ARDScb1"
        Me.ARDScb1.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.ARDScb1.Size = New System.Drawing.Size(289, 25)
        Me.ARDScb1.Style = Sunny.UI.UIStyle.Custom
        Me.ARDScb1.TabIndex = 518
        Me.ARDScb1.Text = "小潮气量且限制平台压（中重度）"
        '
        'UiLabel22
        '
        Me.UiLabel22.AutoSize = True
        Me.UiLabel22.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel22.Location = New System.Drawing.Point(28, 244)
        Me.UiLabel22.Name = "UiLabel22"
        Me.UiLabel22.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel22.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel22.TabIndex = 539
        Me.UiLabel22.Text = "特殊记录："
        Me.UiLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TsjlRTB
        '
        Me.TsjlRTB.AutoWordSelection = True
        Me.TsjlRTB.FillColor = System.Drawing.Color.White
        Me.TsjlRTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TsjlRTB.Location = New System.Drawing.Point(29, 270)
        Me.TsjlRTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TsjlRTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TsjlRTB.Name = "TsjlRTB"
        Me.TsjlRTB.Padding = New System.Windows.Forms.Padding(2)
        Me.TsjlRTB.Size = New System.Drawing.Size(602, 110)
        Me.TsjlRTB.Style = Sunny.UI.UIStyle.Custom
        Me.TsjlRTB.TabIndex = 538
        '
        'L100
        '
        Me.L100.AutoSize = True
        Me.L100.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.L100.Location = New System.Drawing.Point(621, 25)
        Me.L100.Name = "L100"
        Me.L100.Size = New System.Drawing.Size(17, 21)
        Me.L100.TabIndex = 342
        Me.L100.Text = "*"
        Me.L100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HC2TB
        '
        Me.HC2TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HC2TB.FillColor = System.Drawing.Color.White
        Me.HC2TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HC2TB.Location = New System.Drawing.Point(398, 697)
        Me.HC2TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HC2TB.Maximum = 2147483647.0R
        Me.HC2TB.Minimum = -2147483648.0R
        Me.HC2TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HC2TB.Name = "HC2TB"
        Me.HC2TB.Padding = New System.Windows.Forms.Padding(5)
        Me.HC2TB.Size = New System.Drawing.Size(158, 29)
        Me.HC2TB.TabIndex = 344
        Me.HC2TB.Text = "2，缓存住院次数"
        Me.HC2TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.HC2TB.Visible = False
        '
        'HC3TB
        '
        Me.HC3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HC3TB.FillColor = System.Drawing.Color.White
        Me.HC3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HC3TB.Location = New System.Drawing.Point(560, 697)
        Me.HC3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HC3TB.Maximum = 2147483647.0R
        Me.HC3TB.Minimum = -2147483648.0R
        Me.HC3TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HC3TB.Name = "HC3TB"
        Me.HC3TB.Padding = New System.Windows.Forms.Padding(5)
        Me.HC3TB.Size = New System.Drawing.Size(158, 29)
        Me.HC3TB.TabIndex = 345
        Me.HC3TB.Text = "3，缓存唯一值"
        Me.HC3TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.HC3TB.Visible = False
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Button2.Location = New System.Drawing.Point(752, 16)
        Me.Button2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 37)
        Me.Button2.TabIndex = 346
        Me.Button2.Text = "取消"
        Me.Button2.Visible = False
        '
        'HC1TB
        '
        Me.HC1TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HC1TB.FillColor = System.Drawing.Color.White
        Me.HC1TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HC1TB.Location = New System.Drawing.Point(236, 697)
        Me.HC1TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HC1TB.Maximum = 2147483647.0R
        Me.HC1TB.Minimum = -2147483648.0R
        Me.HC1TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HC1TB.Name = "HC1TB"
        Me.HC1TB.Padding = New System.Windows.Forms.Padding(5)
        Me.HC1TB.Size = New System.Drawing.Size(158, 29)
        Me.HC1TB.TabIndex = 343
        Me.HC1TB.Text = "1，缓存住院号"
        Me.HC1TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.HC1TB.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "mz"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "djl"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Column2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "dddz"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Column3"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "zzs"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Column4"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ddds"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Column5"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'L99
        '
        Me.L99.AutoSize = True
        Me.L99.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.L99.Location = New System.Drawing.Point(379, 25)
        Me.L99.Name = "L99"
        Me.L99.Size = New System.Drawing.Size(17, 21)
        Me.L99.TabIndex = 347
        Me.L99.Text = "*"
        Me.L99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L98
        '
        Me.L98.AutoSize = True
        Me.L98.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.L98.Location = New System.Drawing.Point(190, 25)
        Me.L98.Name = "L98"
        Me.L98.Size = New System.Drawing.Size(17, 21)
        Me.L98.TabIndex = 348
        Me.L98.Text = "*"
        Me.L98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiToolTip1
        '
        Me.UiToolTip1.BackColor = System.Drawing.Color.Green
        Me.UiToolTip1.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.UiToolTip1.OwnerDraw = True
        '
        '录入
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 740)
        Me.Controls.Add(Me.L98)
        Me.Controls.Add(Me.L99)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.HC3TB)
        Me.Controls.Add(Me.HC2TB)
        Me.Controls.Add(Me.HC1TB)
        Me.Controls.Add(Me.L100)
        Me.Controls.Add(Me.UiTabControl1)
        Me.Controls.Add(Me.XbCB)
        Me.Controls.Add(Me.NlTB)
        Me.Controls.Add(Me.ChTB)
        Me.Controls.Add(Me.ChLabel)
        Me.Controls.Add(Me.NlLabel)
        Me.Controls.Add(Me.XbLabel)
        Me.Controls.Add(Me.ZyhTB)
        Me.Controls.Add(Me.ZyhLabel)
        Me.Controls.Add(Me.XmTB)
        Me.Controls.Add(Me.XMLabel)
        Me.Controls.Add(Me.Button1)
        Me.Name = "录入"
        Me.Text = "录入"
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.UiGroupBox12.ResumeLayout(False)
        CType(Me.ZdDGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.BundleDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox13.ResumeLayout(False)
        Me.UiGroupBox11.ResumeLayout(False)
        Me.UiGroupBox10.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.GrwswDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox9.ResumeLayout(False)
        CType(Me.WswDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox8.ResumeLayout(False)
        CType(Me.GrzdDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.YwDGV2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox7.ResumeLayout(False)
        CType(Me.YwDGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        Me.UiGroupBox5.ResumeLayout(False)
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.UiGroupBox6.ResumeLayout(False)
        Me.UiGroupBox6.PerformLayout()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.UiTabControl1.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        CType(Me.VTEDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox17.ResumeLayout(False)
        Me.UiGroupBox17.PerformLayout()
        Me.UiGroupBox18.ResumeLayout(False)
        Me.UiGroupBox18.PerformLayout()
        Me.UiGroupBox20.ResumeLayout(False)
        Me.UiGroupBox20.PerformLayout()
        Me.UiGroupBox21.ResumeLayout(False)
        Me.UiGroupBox21.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.UiGroupBox14.ResumeLayout(False)
        Me.UiGroupBox14.PerformLayout()
        Me.UiGroupBox15.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub

End Class
End Namespace
