Namespace Sunny.UI.Demo
Partial Class 查询
  Inherits Sunny.UI.UIPage

  Private Sub InitializeComponentPart3()
    Me.gr1b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    Me.gr1a.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.gr1a.FillColor = System.Drawing.Color.White
    Me.gr1a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.gr1a.Location = New System.Drawing.Point(97, 12)
    Me.gr1a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.gr1a.Maximum = 2147483647R
    Me.gr1a.Minimum = -2147483648R
    Me.gr1a.MinimumSize = New System.Drawing.Size(1, 1)
    Me.gr1a.Name = "gr1a"
    Me.gr1a.Padding = New System.Windows.Forms.Padding(5)
    Me.gr1a.ReadOnly = True
    Me.gr1a.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
    Me.gr1a.Size = New System.Drawing.Size(50, 25)
    Me.gr1a.Style = Sunny.UI.UIStyle.Gray
    Me.gr1a.TabIndex = 336
    Me.gr1a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'GrxxkCB
    '
    Me.GrxxkCB.Cursor = System.Windows.Forms.Cursors.Hand
    Me.GrxxkCB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.GrxxkCB.Location = New System.Drawing.Point(611, 14)
    Me.GrxxkCB.MinimumSize = New System.Drawing.Size(1, 1)
    Me.GrxxkCB.Name = "GrxxkCB"
    Me.GrxxkCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
    Me.GrxxkCB.Size = New System.Drawing.Size(92, 21)
    Me.GrxxkCB.TabIndex = 345
    Me.GrxxkCB.Text = "感染性休克"
    '
    'gr3b
    '
    Me.gr3b.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.gr3b.FillColor = System.Drawing.Color.White
    Me.gr3b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.gr3b.Location = New System.Drawing.Point(495, 12)
    Me.gr3b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.gr3b.Maximum = 2147483647R
    Me.gr3b.Minimum = -2147483648R
    Me.gr3b.MinimumSize = New System.Drawing.Size(1, 1)
    Me.gr3b.Name = "gr3b"
    Me.gr3b.Padding = New System.Windows.Forms.Padding(5)
    Me.gr3b.ReadOnly = True
    Me.gr3b.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
    Me.gr3b.Size = New System.Drawing.Size(50, 25)
    Me.gr3b.Style = Sunny.UI.UIStyle.Gray
    Me.gr3b.TabIndex = 344
    Me.gr3b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'gr2b
    '
    Me.gr2b.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.gr2b.FillColor = System.Drawing.Color.White
    Me.gr2b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.gr2b.Location = New System.Drawing.Point(331, 12)
    Me.gr2b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.gr2b.Maximum = 2147483647R
    Me.gr2b.Minimum = -2147483648R
    Me.gr2b.MinimumSize = New System.Drawing.Size(1, 1)
    Me.gr2b.Name = "gr2b"
    Me.gr2b.Padding = New System.Windows.Forms.Padding(5)
    Me.gr2b.ReadOnly = True
    Me.gr2b.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
    Me.gr2b.Size = New System.Drawing.Size(50, 25)
    Me.gr2b.Style = Sunny.UI.UIStyle.Gray
    Me.gr2b.TabIndex = 341
    Me.gr2b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'UiLabel105
    '
    Me.UiLabel105.AutoSize = True
    Me.UiLabel105.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.UiLabel105.Location = New System.Drawing.Point(398, 14)
    Me.UiLabel105.Name = "UiLabel105"
    Me.UiLabel105.Size = New System.Drawing.Size(37, 20)
    Me.UiLabel105.Style = Sunny.UI.UIStyle.Custom
    Me.UiLabel105.TabIndex = 343
    Me.UiLabel105.Text = "耐药"
    Me.UiLabel105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'UiTabControl3
    '
    Me.UiTabControl3.Controls.Add(Me.TabPage1)
    Me.UiTabControl3.Controls.Add(Me.TabPage2)
    Me.UiTabControl3.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
    Me.UiTabControl3.Font = New System.Drawing.Font("微软雅黑", 11.0!)
    Me.UiTabControl3.ItemSize = New System.Drawing.Size(130, 32)
    Me.UiTabControl3.Location = New System.Drawing.Point(0, 47)
    Me.UiTabControl3.MenuStyle = Sunny.UI.UIMenuStyle.Custom
    Me.UiTabControl3.Name = "UiTabControl3"
    Me.UiTabControl3.SelectedIndex = 0
    Me.UiTabControl3.Size = New System.Drawing.Size(889, 274)
    Me.UiTabControl3.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
    Me.UiTabControl3.TabBackColor = System.Drawing.SystemColors.GradientActiveCaption
    Me.UiTabControl3.TabIndex = 340
    Me.UiTabControl3.TabSelectedColor = System.Drawing.SystemColors.ButtonHighlight
    Me.UiTabControl3.TabUnSelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
    '
    'TabPage1
    '
    Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.TabPage1.Controls.Add(Me.UiGroupBox18)
    Me.TabPage1.Controls.Add(Me.UiGroupBox15)
    Me.TabPage1.Controls.Add(Me.UiGroupBox14)
    Me.TabPage1.Location = New System.Drawing.Point(0, 32)
    Me.TabPage1.Name = "TabPage1"
    Me.TabPage1.Size = New System.Drawing.Size(889, 242)
    Me.TabPage1.TabIndex = 0
    Me.TabPage1.Text = "感染部位"
    '
    'UiGroupBox18
    '
    Me.UiGroupBox18.Controls.Add(Me.CRBSIc)
    Me.UiGroupBox18.Controls.Add(Me.CAUTIc)
    Me.UiGroupBox18.Controls.Add(Me.CRBSIb)
    Me.UiGroupBox18.Controls.Add(Me.VAPc)
    Me.UiGroupBox18.Controls.Add(Me.CAUTIb)
    Me.UiGroupBox18.Controls.Add(Me.UiLabel78)
    Me.UiGroupBox18.Controls.Add(Me.VAPb)
    Me.UiGroupBox18.Controls.Add(Me.UiLabel107)
    Me.UiGroupBox18.Controls.Add(Me.UiLabel108)
    Me.UiGroupBox18.Controls.Add(Me.CRBSIa)
    Me.UiGroupBox18.Controls.Add(Me.CAUTIa)
    Me.UiGroupBox18.Controls.Add(Me.CAUTIL)
    Me.UiGroupBox18.Controls.Add(Me.CRBSIL)
    Me.UiGroupBox18.Controls.Add(Me.VAPa)
    Me.UiGroupBox18.Controls.Add(Me.VAPL)
    Me.UiGroupBox18.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.UiGroupBox18.Location = New System.Drawing.Point(540, 2)
    Me.UiGroupBox18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.UiGroupBox18.MinimumSize = New System.Drawing.Size(1, 1)
    Me.UiGroupBox18.Name = "UiGroupBox18"
    Me.UiGroupBox18.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
    Me.UiGroupBox18.Size = New System.Drawing.Size(275, 231)
    Me.UiGroupBox18.TabIndex = 359
    Me.UiGroupBox18.Text = "三管率"
    '
    'CRBSIc
    '
    Me.CRBSIc.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.CRBSIc.FillColor = System.Drawing.Color.White
    Me.CRBSIc.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.CRBSIc.Location = New System.Drawing.Point(211, 79)
    Me.CRBSIc.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.CRBSIc.Maximum = 2147483647R
    Me.CRBSIc.Minimum = -2147483648R
    Me.CRBSIc.MinimumSize = New System.Drawing.Size(1, 1)
    Me.CRBSIc.Name = "CRBSIc"
    Me.CRBSIc.Padding = New System.Windows.Forms.Padding(5)
    Me.CRBSIc.ReadOnly = True
    Me.CRBSIc.Size = New System.Drawing.Size(50, 25)
    Me.CRBSIc.TabIndex = 359
    Me.CRBSIc.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'CAUTIc
    '
    Me.CAUTIc.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.CAUTIc.FillColor = System.Drawing.Color.White
    Me.CAUTIc.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.CAUTIc.Location = New System.Drawing.Point(211, 117)
    Me.CAUTIc.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.CAUTIc.Maximum = 2147483647R
    Me.CAUTIc.Minimum = -2147483648R
    Me.CAUTIc.MinimumSize = New System.Drawing.Size(1, 1)
    Me.CAUTIc.Name = "CAUTIc"
    Me.CAUTIc.Padding = New System.Windows.Forms.Padding(5)
    Me.CAUTIc.ReadOnly = True
    Me.CAUTIc.Size = New System.Drawing.Size(50, 25)
    Me.CAUTIc.TabIndex = 360
    Me.CAUTIc.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'CRBSIb
    '
    Me.CRBSIb.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.CRBSIb.FillColor = System.Drawing.Color.White
    Me.CRBSIb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.CRBSIb.Location = New System.Drawing.Point(149, 79)
    Me.CRBSIb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.CRBSIb.Maximum = 2147483647R
    Me.CRBSIb.Minimum = -2147483648R
    Me.CRBSIb.MinimumSize = New System.Drawing.Size(1, 1)
    Me.CRBSIb.Name = "CRBSIb"
    Me.CRBSIb.Padding = New System.Windows.Forms.Padding(5)
    Me.CRBSIb.ReadOnly = True
    Me.CRBSIb.Size = New System.Drawing.Size(50, 25)
    Me.CRBSIb.TabIndex = 355
    Me.CRBSIb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'VAPc
    '
    Me.VAPc.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VAPc.FillColor = System.Drawing.Color.White
    Me.VAPc.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.VAPc.Location = New System.Drawing.Point(211, 41)
    Me.VAPc.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.VAPc.Maximum = 2147483647R
    Me.VAPc.Minimum = -2147483648R
    Me.VAPc.MinimumSize = New System.Drawing.Size(1, 1)
    Me.VAPc.Name = "VAPc"
    Me.VAPc.Padding = New System.Windows.Forms.Padding(5)
    Me.VAPc.ReadOnly = True
    Me.VAPc.Size = New System.Drawing.Size(50, 25)
    Me.VAPc.TabIndex = 358
    Me.VAPc.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'CAUTIb
    '
    Me.CAUTIb.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.CAUTIb.FillColor = System.Drawing.Color.White
    Me.CAUTIb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.CAUTIb.Location = New System.Drawing.Point(149, 117)
    Me.CAUTIb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.CAUTIb.Maximum = 2147483647R
    Me.CAUTIb.Minimum = -2147483648R
    Me.CAUTIb.MinimumSize = New System.Drawing.Size(1, 1)
    Me.CAUTIb.Name = "CAUTIb"
    Me.CAUTIb.Padding = New System.Windows.Forms.Padding(5)
    Me.CAUTIb.ReadOnly = True
    Me.CAUTIb.Size = New System.Drawing.Size(50, 25)
    Me.CAUTIb.TabIndex = 356
    Me.CAUTIb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'UiLabel78
    '
    Me.UiLabel78.AutoSize = True
    Me.UiLabel78.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.UiLabel78.Location = New System.Drawing.Point(217, 6)
    Me.UiLabel78.Name = "UiLabel78"
    Me.UiLabel78.Size = New System.Drawing.Size(41, 20)
    Me.UiLabel78.Style = Sunny.UI.UIStyle.Custom
    Me.UiLabel78.TabIndex = 357
    Me.UiLabel78.Text = "率‰"
    Me.UiLabel78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'VAPb
    '
    Me.VAPb.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VAPb.FillColor = System.Drawing.Color.White
    Me.VAPb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.VAPb.Location = New System.Drawing.Point(148, 41)
    Me.VAPb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.VAPb.Maximum = 2147483647R
    Me.VAPb.Minimum = -2147483648R
    Me.VAPb.MinimumSize = New System.Drawing.Size(1, 1)
    Me.VAPb.Name = "VAPb"
    Me.VAPb.Padding = New System.Windows.Forms.Padding(5)
    Me.VAPb.ReadOnly = True
    Me.VAPb.Size = New System.Drawing.Size(50, 25)
    Me.VAPb.TabIndex = 354
    Me.VAPb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'UiLabel107
    '
    Me.UiLabel107.AutoSize = True
    Me.UiLabel107.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.UiLabel107.Location = New System.Drawing.Point(145, 6)
    Me.UiLabel107.Name = "UiLabel107"
    Me.UiLabel107.Size = New System.Drawing.Size(51, 20)
    Me.UiLabel107.Style = Sunny.UI.UIStyle.Custom
    Me.UiLabel107.TabIndex = 352
    Me.UiLabel107.Text = "总天数"
    Me.UiLabel107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'UiLabel108
    '
    Me.UiLabel108.AutoSize = True
    Me.UiLabel108.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.UiLabel108.Location = New System.Drawing.Point(91, 6)
    Me.UiLabel108.Name = "UiLabel108"
    Me.UiLabel108.Size = New System.Drawing.Size(37, 20)
    Me.UiLabel108.Style = Sunny.UI.UIStyle.Custom
    Me.UiLabel108.TabIndex = 351
    Me.UiLabel108.Text = "例次"
    Me.UiLabel108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CRBSIa
    '
    Me.CRBSIa.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.CRBSIa.FillColor = System.Drawing.Color.White
    Me.CRBSIa.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.CRBSIa.Location = New System.Drawing.Point(85, 79)
    Me.CRBSIa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.CRBSIa.Maximum = 2147483647R
    Me.CRBSIa.Minimum = -2147483648R
    Me.CRBSIa.MinimumSize = New System.Drawing.Size(1, 1)
    Me.CRBSIa.Name = "CRBSIa"
    Me.CRBSIa.Padding = New System.Windows.Forms.Padding(5)
    Me.CRBSIa.ReadOnly = True
    Me.CRBSIa.Size = New System.Drawing.Size(50, 25)
    Me.CRBSIa.TabIndex = 341
    Me.CRBSIa.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'CAUTIa
    '
    Me.CAUTIa.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.CAUTIa.FillColor = System.Drawing.Color.White
    Me.CAUTIa.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.CAUTIa.Location = New System.Drawing.Point(85, 117)
    Me.CAUTIa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.CAUTIa.Maximum = 2147483647R
    Me.CAUTIa.Minimum = -2147483648R
    Me.CAUTIa.MinimumSize = New System.Drawing.Size(1, 1)
    Me.CAUTIa.Name = "CAUTIa"
    Me.CAUTIa.Padding = New System.Windows.Forms.Padding(5)
    Me.CAUTIa.ReadOnly = True
    Me.CAUTIa.Size = New System.Drawing.Size(50, 25)
    Me.CAUTIa.TabIndex = 342
    Me.CAUTIa.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'CAUTIL
    '
    Me.CAUTIL.AutoSize = True
    Me.CAUTIL.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.CAUTIL.Location = New System.Drawing.Point(21, 119)
    Me.CAUTIL.Name = "CAUTIL"
    Me.CAUTIL.Size = New System.Drawing.Size(50, 20)
    Me.CAUTIL.Style = Sunny.UI.UIStyle.Custom
    Me.CAUTIL.TabIndex = 344
    Me.CAUTIL.Text = "CAUTI"
    Me.CAUTIL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CRBSIL
    '
    Me.CRBSIL.AutoSize = True
    Me.CRBSIL.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.CRBSIL.Location = New System.Drawing.Point(22, 81)
    Me.CRBSIL.Name = "CRBSIL"
    Me.CRBSIL.Size = New System.Drawing.Size(48, 20)
    Me.CRBSIL.Style = Sunny.UI.UIStyle.Custom
    Me.CRBSIL.TabIndex = 343
    Me.CRBSIL.Text = "CRBSI"
    Me.CRBSIL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'VAPa
    '
    Me.VAPa.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.VAPa.FillColor = System.Drawing.Color.White
    Me.VAPa.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.VAPa.Location = New System.Drawing.Point(85, 41)
    Me.VAPa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.VAPa.Maximum = 2147483647R
    Me.VAPa.Minimum = -2147483648R
    Me.VAPa.MinimumSize = New System.Drawing.Size(1, 1)
    Me.VAPa.Name = "VAPa"
    Me.VAPa.Padding = New System.Windows.Forms.Padding(5)
    Me.VAPa.ReadOnly = True
    Me.VAPa.Size = New System.Drawing.Size(50, 25)
    Me.VAPa.TabIndex = 340
    Me.VAPa.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'VAPL
    '
    Me.VAPL.AutoSize = True
    Me.VAPL.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.VAPL.Location = New System.Drawing.Point(28, 43)
    Me.VAPL.Name = "VAPL"
    Me.VAPL.Size = New System.Drawing.Size(37, 20)
    Me.VAPL.Style = Sunny.UI.UIStyle.Custom
    Me.VAPL.TabIndex = 339
    Me.VAPL.Text = "VAP"
    Me.VAPL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'UiGroupBox15
    '
    Me.UiGroupBox15.Controls.Add(Me.grbw5b)
    Me.UiGroupBox15.Controls.Add(Me.grbw2b)
    Me.UiGroupBox15.Controls.Add(Me.grbw3b)
    Me.UiGroupBox15.Controls.Add(Me.grbw4b)
    Me.UiGroupBox15.Controls.Add(Me.grbw1b)
    Me.UiGroupBox15.Controls.Add(Me.UiLabel83)
    Me.UiGroupBox15.Controls.Add(Me.UiLabel84)
    Me.UiGroupBox15.Controls.Add(Me.grbw5a)
    Me.UiGroupBox15.Controls.Add(Me.grbw2a)
    Me.UiGroupBox15.Controls.Add(Me.grbw3a)
    Me.UiGroupBox15.Controls.Add(Me.grbw5L)
    Me.UiGroupBox15.Controls.Add(Me.grbw3L)
    Me.UiGroupBox15.Controls.Add(Me.grbw4a)
    Me.UiGroupBox15.Controls.Add(Me.grbw2L)
    Me.UiGroupBox15.Controls.Add(Me.grbw4L)
    Me.UiGroupBox15.Controls.Add(Me.grbw1a)
    Me.UiGroupBox15.Controls.Add(Me.grbw1L)
    Me.UiGroupBox15.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.UiGroupBox15.Location = New System.Drawing.Point(2, 2)
    Me.UiGroupBox15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.UiGroupBox15.MinimumSize = New System.Drawing.Size(1, 1)
    Me.UiGroupBox15.Name = "UiGroupBox15"
    Me.UiGroupBox15.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
    Me.UiGroupBox15.Size = New System.Drawing.Size(261, 231)
    Me.UiGroupBox15.TabIndex = 337
    Me.UiGroupBox15.Text = Nothing
    '
    'grbw5b
    '
    Me.grbw5b.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw5b.FillColor = System.Drawing.Color.White
    Me.grbw5b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw5b.Location = New System.Drawing.Point(197, 193)
    Me.grbw5b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw5b.Maximum = 2147483647R
    Me.grbw5b.Minimum = -2147483648R
    Me.grbw5b.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw5b.Name = "grbw5b"
    Me.grbw5b.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw5b.ReadOnly = True
    Me.grbw5b.Size = New System.Drawing.Size(50, 25)
    Me.grbw5b.TabIndex = 358
    Me.grbw5b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw2b
    '
    Me.grbw2b.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw2b.FillColor = System.Drawing.Color.White
    Me.grbw2b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw2b.Location = New System.Drawing.Point(197, 79)
    Me.grbw2b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw2b.Maximum = 2147483647R
    Me.grbw2b.Minimum = -2147483648R
    Me.grbw2b.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw2b.Name = "grbw2b"
    Me.grbw2b.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw2b.ReadOnly = True
    Me.grbw2b.Size = New System.Drawing.Size(50, 25)
    Me.grbw2b.TabIndex = 355
    Me.grbw2b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw3b
    '
    Me.grbw3b.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw3b.FillColor = System.Drawing.Color.White
    Me.grbw3b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw3b.Location = New System.Drawing.Point(197, 117)
    Me.grbw3b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw3b.Maximum = 2147483647R
    Me.grbw3b.Minimum = -2147483648R
    Me.grbw3b.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw3b.Name = "grbw3b"
    Me.grbw3b.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw3b.ReadOnly = True
    Me.grbw3b.Size = New System.Drawing.Size(50, 25)
    Me.grbw3b.TabIndex = 356
    Me.grbw3b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw4b
    '
    Me.grbw4b.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw4b.FillColor = System.Drawing.Color.White
    Me.grbw4b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw4b.Location = New System.Drawing.Point(197, 155)
    Me.grbw4b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw4b.Maximum = 2147483647R
    Me.grbw4b.Minimum = -2147483648R
    Me.grbw4b.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw4b.Name = "grbw4b"
    Me.grbw4b.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw4b.ReadOnly = True
    Me.grbw4b.Size = New System.Drawing.Size(50, 25)
    Me.grbw4b.TabIndex = 357
    Me.grbw4b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw1b
    '
    Me.grbw1b.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw1b.FillColor = System.Drawing.Color.White
    Me.grbw1b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw1b.Location = New System.Drawing.Point(197, 41)
    Me.grbw1b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw1b.Maximum = 2147483647R
    Me.grbw1b.Minimum = -2147483648R
    Me.grbw1b.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw1b.Name = "grbw1b"
    Me.grbw1b.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw1b.ReadOnly = True
    Me.grbw1b.Size = New System.Drawing.Size(50, 25)
    Me.grbw1b.TabIndex = 354
    Me.grbw1b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'UiLabel83
    '
    Me.UiLabel83.AutoSize = True
    Me.UiLabel83.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.UiLabel83.Location = New System.Drawing.Point(204, 6)
    Me.UiLabel83.Name = "UiLabel83"
    Me.UiLabel83.Size = New System.Drawing.Size(35, 20)
    Me.UiLabel83.Style = Sunny.UI.UIStyle.Custom
    Me.UiLabel83.TabIndex = 352
    Me.UiLabel83.Text = "率%"
    Me.UiLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'UiLabel84
    '
    Me.UiLabel84.AutoSize = True
    Me.UiLabel84.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.UiLabel84.Location = New System.Drawing.Point(140, 6)
    Me.UiLabel84.Name = "UiLabel84"
    Me.UiLabel84.Size = New System.Drawing.Size(37, 20)
    Me.UiLabel84.Style = Sunny.UI.UIStyle.Custom
    Me.UiLabel84.TabIndex = 351
    Me.UiLabel84.Text = "人数"
    Me.UiLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'grbw5a
    '
    Me.grbw5a.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw5a.FillColor = System.Drawing.Color.White
    Me.grbw5a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw5a.Location = New System.Drawing.Point(134, 193)
    Me.grbw5a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw5a.Maximum = 2147483647R
    Me.grbw5a.Minimum = -2147483648R
    Me.grbw5a.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw5a.Name = "grbw5a"
    Me.grbw5a.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw5a.ReadOnly = True
    Me.grbw5a.Size = New System.Drawing.Size(50, 25)
    Me.grbw5a.TabIndex = 347
    Me.grbw5a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw2a
    '
    Me.grbw2a.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw2a.FillColor = System.Drawing.Color.White
    Me.grbw2a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw2a.Location = New System.Drawing.Point(134, 79)
    Me.grbw2a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw2a.Maximum = 2147483647R
    Me.grbw2a.Minimum = -2147483648R
    Me.grbw2a.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw2a.Name = "grbw2a"
    Me.grbw2a.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw2a.ReadOnly = True
    Me.grbw2a.Size = New System.Drawing.Size(50, 25)
    Me.grbw2a.TabIndex = 341
    Me.grbw2a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw3a
    '
    Me.grbw3a.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw3a.FillColor = System.Drawing.Color.White
    Me.grbw3a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw3a.Location = New System.Drawing.Point(134, 117)
    Me.grbw3a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw3a.Maximum = 2147483647R
    Me.grbw3a.Minimum = -2147483648R
    Me.grbw3a.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw3a.Name = "grbw3a"
    Me.grbw3a.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw3a.ReadOnly = True
    Me.grbw3a.Size = New System.Drawing.Size(50, 25)
    Me.grbw3a.TabIndex = 342
    Me.grbw3a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw5L
    '
    Me.grbw5L.AutoSize = True
    Me.grbw5L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw5L.Location = New System.Drawing.Point(14, 195)
    Me.grbw5L.Name = "grbw5L"
    Me.grbw5L.Size = New System.Drawing.Size(107, 20)
    Me.grbw5L.Style = Sunny.UI.UIStyle.Custom
    Me.grbw5L.TabIndex = 349
    Me.grbw5L.Text = "皮肤软组织感染"
    Me.grbw5L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'grbw3L
    '
    Me.grbw3L.AutoSize = True
    Me.grbw3L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw3L.Location = New System.Drawing.Point(35, 119)
    Me.grbw3L.Name = "grbw3L"
    Me.grbw3L.Size = New System.Drawing.Size(65, 20)
    Me.grbw3L.Style = Sunny.UI.UIStyle.Custom
    Me.grbw3L.TabIndex = 344
    Me.grbw3L.Text = "血流感染"
    Me.grbw3L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'grbw4a
    '
    Me.grbw4a.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw4a.FillColor = System.Drawing.Color.White
    Me.grbw4a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw4a.Location = New System.Drawing.Point(134, 155)
    Me.grbw4a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw4a.Maximum = 2147483647R
    Me.grbw4a.Minimum = -2147483648R
    Me.grbw4a.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw4a.Name = "grbw4a"
    Me.grbw4a.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw4a.ReadOnly = True
    Me.grbw4a.Size = New System.Drawing.Size(50, 25)
    Me.grbw4a.TabIndex = 346
    Me.grbw4a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw2L
    '
    Me.grbw2L.AutoSize = True
    Me.grbw2L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw2L.Location = New System.Drawing.Point(35, 81)
    Me.grbw2L.Name = "grbw2L"
    Me.grbw2L.Size = New System.Drawing.Size(65, 20)
    Me.grbw2L.Style = Sunny.UI.UIStyle.Custom
    Me.grbw2L.TabIndex = 343
    Me.grbw2L.Text = "腹腔感染"
    Me.grbw2L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'grbw4L
    '
    Me.grbw4L.AutoSize = True
    Me.grbw4L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw4L.Location = New System.Drawing.Point(28, 157)
    Me.grbw4L.Name = "grbw4L"
    Me.grbw4L.Size = New System.Drawing.Size(79, 20)
    Me.grbw4L.Style = Sunny.UI.UIStyle.Custom
    Me.grbw4L.TabIndex = 345
    Me.grbw4L.Text = "泌尿系感染"
    Me.grbw4L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'grbw1a
    '
    Me.grbw1a.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw1a.FillColor = System.Drawing.Color.White
    Me.grbw1a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw1a.Location = New System.Drawing.Point(134, 41)
    Me.grbw1a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw1a.Maximum = 2147483647R
    Me.grbw1a.Minimum = -2147483648R
    Me.grbw1a.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw1a.Name = "grbw1a"
    Me.grbw1a.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw1a.ReadOnly = True
    Me.grbw1a.Size = New System.Drawing.Size(50, 25)
    Me.grbw1a.TabIndex = 340
    Me.grbw1a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw1L
    '
    Me.grbw1L.AutoSize = True
    Me.grbw1L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw1L.Location = New System.Drawing.Point(35, 43)
    Me.grbw1L.Name = "grbw1L"
    Me.grbw1L.Size = New System.Drawing.Size(65, 20)
    Me.grbw1L.Style = Sunny.UI.UIStyle.Custom
    Me.grbw1L.TabIndex = 339
    Me.grbw1L.Text = "肺部感染"
    Me.grbw1L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'UiGroupBox14
    '
    Me.UiGroupBox14.Controls.Add(Me.grbw7b)
    Me.UiGroupBox14.Controls.Add(Me.grbw8b)
    Me.UiGroupBox14.Controls.Add(Me.grbw9b)
    Me.UiGroupBox14.Controls.Add(Me.grbw6b)
    Me.UiGroupBox14.Controls.Add(Me.UiLabel75)
    Me.UiGroupBox14.Controls.Add(Me.UiLabel76)
    Me.UiGroupBox14.Controls.Add(Me.grbw7a)
    Me.UiGroupBox14.Controls.Add(Me.grbw8a)
    Me.UiGroupBox14.Controls.Add(Me.grbw8L)
    Me.UiGroupBox14.Controls.Add(Me.grbw9a)
    Me.UiGroupBox14.Controls.Add(Me.grbw7L)
    Me.UiGroupBox14.Controls.Add(Me.grbw9L)
    Me.UiGroupBox14.Controls.Add(Me.grbw6a)
    Me.UiGroupBox14.Controls.Add(Me.grbw6L)
    Me.UiGroupBox14.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.UiGroupBox14.Location = New System.Drawing.Point(271, 2)
    Me.UiGroupBox14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.UiGroupBox14.MinimumSize = New System.Drawing.Size(1, 1)
    Me.UiGroupBox14.Name = "UiGroupBox14"
    Me.UiGroupBox14.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
    Me.UiGroupBox14.Size = New System.Drawing.Size(261, 231)
    Me.UiGroupBox14.TabIndex = 338
    Me.UiGroupBox14.Text = Nothing
    '
    'grbw7b
    '
    Me.grbw7b.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw7b.FillColor = System.Drawing.Color.White
    Me.grbw7b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw7b.Location = New System.Drawing.Point(197, 79)
    Me.grbw7b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw7b.Maximum = 2147483647R
    Me.grbw7b.Minimum = -2147483648R
    Me.grbw7b.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw7b.Name = "grbw7b"
    Me.grbw7b.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw7b.ReadOnly = True
    Me.grbw7b.Size = New System.Drawing.Size(50, 25)
    Me.grbw7b.TabIndex = 355
    Me.grbw7b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw8b
    '
    Me.grbw8b.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw8b.FillColor = System.Drawing.Color.White
    Me.grbw8b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw8b.Location = New System.Drawing.Point(197, 117)
    Me.grbw8b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw8b.Maximum = 2147483647R
    Me.grbw8b.Minimum = -2147483648R
    Me.grbw8b.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw8b.Name = "grbw8b"
    Me.grbw8b.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw8b.ReadOnly = True
    Me.grbw8b.Size = New System.Drawing.Size(50, 25)
    Me.grbw8b.TabIndex = 356
    Me.grbw8b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw9b
    '
    Me.grbw9b.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw9b.FillColor = System.Drawing.Color.White
    Me.grbw9b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw9b.Location = New System.Drawing.Point(197, 155)
    Me.grbw9b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw9b.Maximum = 2147483647R
    Me.grbw9b.Minimum = -2147483648R
    Me.grbw9b.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw9b.Name = "grbw9b"
    Me.grbw9b.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw9b.ReadOnly = True
    Me.grbw9b.Size = New System.Drawing.Size(50, 25)
    Me.grbw9b.TabIndex = 357
    Me.grbw9b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw6b
    '
    Me.grbw6b.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw6b.FillColor = System.Drawing.Color.White
    Me.grbw6b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw6b.Location = New System.Drawing.Point(197, 41)
    Me.grbw6b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw6b.Maximum = 2147483647R
    Me.grbw6b.Minimum = -2147483648R
    Me.grbw6b.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw6b.Name = "grbw6b"
    Me.grbw6b.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw6b.ReadOnly = True
    Me.grbw6b.Size = New System.Drawing.Size(50, 25)
    Me.grbw6b.TabIndex = 354
    Me.grbw6b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'UiLabel75
    '
    Me.UiLabel75.AutoSize = True
    Me.UiLabel75.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.UiLabel75.Location = New System.Drawing.Point(204, 6)
    Me.UiLabel75.Name = "UiLabel75"
    Me.UiLabel75.Size = New System.Drawing.Size(35, 20)
    Me.UiLabel75.Style = Sunny.UI.UIStyle.Custom
    Me.UiLabel75.TabIndex = 352
    Me.UiLabel75.Text = "率%"
    Me.UiLabel75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'UiLabel76
    '
    Me.UiLabel76.AutoSize = True
    Me.UiLabel76.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.UiLabel76.Location = New System.Drawing.Point(140, 6)
    Me.UiLabel76.Name = "UiLabel76"
    Me.UiLabel76.Size = New System.Drawing.Size(37, 20)
    Me.UiLabel76.Style = Sunny.UI.UIStyle.Custom
    Me.UiLabel76.TabIndex = 351
    Me.UiLabel76.Text = "人数"
    Me.UiLabel76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'grbw7a
    '
    Me.grbw7a.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw7a.FillColor = System.Drawing.Color.White
    Me.grbw7a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw7a.Location = New System.Drawing.Point(134, 79)
    Me.grbw7a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw7a.Maximum = 2147483647R
    Me.grbw7a.Minimum = -2147483648R
    Me.grbw7a.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw7a.Name = "grbw7a"
    Me.grbw7a.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw7a.ReadOnly = True
    Me.grbw7a.Size = New System.Drawing.Size(50, 25)
    Me.grbw7a.TabIndex = 341
    Me.grbw7a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw8a
    '
    Me.grbw8a.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw8a.FillColor = System.Drawing.Color.White
    Me.grbw8a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw8a.Location = New System.Drawing.Point(134, 117)
    Me.grbw8a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw8a.Maximum = 2147483647R
    Me.grbw8a.Minimum = -2147483648R
    Me.grbw8a.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw8a.Name = "grbw8a"
    Me.grbw8a.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw8a.ReadOnly = True
    Me.grbw8a.Size = New System.Drawing.Size(50, 25)
    Me.grbw8a.TabIndex = 342
    Me.grbw8a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw8L
    '
    Me.grbw8L.AutoSize = True
    Me.grbw8L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw8L.Location = New System.Drawing.Point(29, 119)
    Me.grbw8L.Name = "grbw8L"
    Me.grbw8L.Size = New System.Drawing.Size(79, 20)
    Me.grbw8L.Style = Sunny.UI.UIStyle.Custom
    Me.grbw8L.TabIndex = 344
    Me.grbw8L.Text = "胃肠道感染"
    Me.grbw8L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'grbw9a
    '
    Me.grbw9a.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw9a.FillColor = System.Drawing.Color.White
    Me.grbw9a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw9a.Location = New System.Drawing.Point(134, 155)
    Me.grbw9a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw9a.Maximum = 2147483647R
    Me.grbw9a.Minimum = -2147483648R
    Me.grbw9a.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw9a.Name = "grbw9a"
    Me.grbw9a.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw9a.ReadOnly = True
    Me.grbw9a.Size = New System.Drawing.Size(50, 25)
    Me.grbw9a.TabIndex = 346
    Me.grbw9a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw7L
    '
    Me.grbw7L.AutoSize = True
    Me.grbw7L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw7L.Location = New System.Drawing.Point(36, 81)
    Me.grbw7L.Name = "grbw7L"
    Me.grbw7L.Size = New System.Drawing.Size(65, 20)
    Me.grbw7L.Style = Sunny.UI.UIStyle.Custom
    Me.grbw7L.TabIndex = 343
    Me.grbw7L.Text = "胆道感染"
    Me.grbw7L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'grbw9L
    '
    Me.grbw9L.AutoSize = True
    Me.grbw9L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw9L.Location = New System.Drawing.Point(36, 157)
    Me.grbw9L.Name = "grbw9L"
    Me.grbw9L.Size = New System.Drawing.Size(65, 20)
    Me.grbw9L.Style = Sunny.UI.UIStyle.Custom
    Me.grbw9L.TabIndex = 345
    Me.grbw9L.Text = "骨髓感染"
    Me.grbw9L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'grbw6a
    '
    Me.grbw6a.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.grbw6a.FillColor = System.Drawing.Color.White
    Me.grbw6a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw6a.Location = New System.Drawing.Point(134, 41)
    Me.grbw6a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
    Me.grbw6a.Maximum = 2147483647R
    Me.grbw6a.Minimum = -2147483648R
    Me.grbw6a.MinimumSize = New System.Drawing.Size(1, 1)
    Me.grbw6a.Name = "grbw6a"
    Me.grbw6a.Padding = New System.Windows.Forms.Padding(5)
    Me.grbw6a.ReadOnly = True
    Me.grbw6a.Size = New System.Drawing.Size(50, 25)
    Me.grbw6a.TabIndex = 340
    Me.grbw6a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
    '
    'grbw6L
    '
    Me.grbw6L.AutoSize = True
    Me.grbw6L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    Me.grbw6L.Location = New System.Drawing.Point(8, 43)
    Me.grbw6L.Name = "grbw6L"
    Me.grbw6L.Size = New System.Drawing.Size(121, 20)
    Me.grbw6L.Style = Sunny.UI.UIStyle.Custom
    Me.grbw6L.TabIndex = 339
    Me.grbw6L.Text = "中枢神经系统感染"
    Me.grbw6L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TabPage2
    '
    Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.TabPage2.Controls.Add(Me.UiGroupBox16)
    Me.TabPage2.Controls.Add(Me.UiGroupBox17)
    Me.TabPage2.Location = New System.Drawing.Point(0, 32)
    Me.TabPage2.Name = "TabPage2"
    Me.TabPage2.Size = New System.Drawing.Size(889, 242)
    Me.TabPage2.TabIndex = 1
    Me.TabPage2.Text = "致病菌"
  End Sub

End Class
End Namespace
