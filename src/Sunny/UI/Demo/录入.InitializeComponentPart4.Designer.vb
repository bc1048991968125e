Namespace Sunny.UI.Demo
Partial Class 录入
    Inherits UIPage

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'DgtsTB
        '
        Me.DgtsTB.FillColor = System.Drawing.Color.White
        Me.DgtsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DgtsTB.Location = New System.Drawing.Point(436, 28)
        Me.DgtsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DgtsTB.Maximum = 2147483647R
        Me.DgtsTB.Minimum = -2147483648R
        Me.DgtsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DgtsTB.Name = "DgtsTB"
        Me.DgtsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.DgtsTB.Size = New System.Drawing.Size(48, 29)
        Me.DgtsTB.Style = Sunny.UI.UIStyle.Custom
        Me.DgtsTB.TabIndex = 338
        Me.DgtsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel12
        '
        Me.UiLabel12.AutoSize = True
        Me.UiLabel12.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel12.Location = New System.Drawing.Point(174, 32)
        Me.UiLabel12.Name = "UiLabel12"
        Me.UiLabel12.Size = New System.Drawing.Size(20, 21)
        Me.UiLabel12.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel12.TabIndex = 333
        Me.UiLabel12.Text = "h"
        Me.UiLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel13
        '
        Me.UiLabel13.AutoSize = True
        Me.UiLabel13.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel13.Location = New System.Drawing.Point(306, 32)
        Me.UiLabel13.Name = "UiLabel13"
        Me.UiLabel13.Size = New System.Drawing.Size(20, 21)
        Me.UiLabel13.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel13.TabIndex = 336
        Me.UiLabel13.Text = "d"
        Me.UiLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NgtsTB
        '
        Me.NgtsTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NgtsTB.FillColor = System.Drawing.Color.White
        Me.NgtsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NgtsTB.Location = New System.Drawing.Point(256, 28)
        Me.NgtsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NgtsTB.Maximum = 2147483647R
        Me.NgtsTB.Minimum = -2147483648R
        Me.NgtsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.NgtsTB.Name = "NgtsTB"
        Me.NgtsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.NgtsTB.Size = New System.Drawing.Size(48, 29)
        Me.NgtsTB.Style = Sunny.UI.UIStyle.Custom
        Me.NgtsTB.TabIndex = 335
        Me.NgtsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel11
        '
        Me.UiLabel11.AutoSize = True
        Me.UiLabel11.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel11.Location = New System.Drawing.Point(13, 32)
        Me.UiLabel11.Name = "UiLabel11"
        Me.UiLabel11.Size = New System.Drawing.Size(122, 21)
        Me.UiLabel11.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel11.TabIndex = 331
        Me.UiLabel11.Text = "有创机械通气："
        Me.UiLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel19
        '
        Me.UiLabel19.AutoSize = True
        Me.UiLabel19.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel19.Location = New System.Drawing.Point(521, 32)
        Me.UiLabel19.Name = "UiLabel19"
        Me.UiLabel19.Size = New System.Drawing.Size(122, 21)
        Me.UiLabel19.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel19.TabIndex = 340
        Me.UiLabel19.Text = "机械通气天数："
        Me.UiLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel19.Visible = False
        '
        'UiLabel16
        '
        Me.UiLabel16.AutoSize = True
        Me.UiLabel16.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel16.Location = New System.Drawing.Point(341, 32)
        Me.UiLabel16.Name = "UiLabel16"
        Me.UiLabel16.Size = New System.Drawing.Size(106, 21)
        Me.UiLabel16.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel16.TabIndex = 337
        Me.UiLabel16.Text = "血管内导管："
        Me.UiLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel20
        '
        Me.UiLabel20.AutoSize = True
        Me.UiLabel20.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel20.Location = New System.Drawing.Point(686, 32)
        Me.UiLabel20.Name = "UiLabel20"
        Me.UiLabel20.Size = New System.Drawing.Size(20, 21)
        Me.UiLabel20.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel20.TabIndex = 342
        Me.UiLabel20.Text = "d"
        Me.UiLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UiLabel20.Visible = False
        '
        'UiLabel14
        '
        Me.UiLabel14.AutoSize = True
        Me.UiLabel14.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel14.Location = New System.Drawing.Point(209, 32)
        Me.UiLabel14.Name = "UiLabel14"
        Me.UiLabel14.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel14.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel14.TabIndex = 334
        Me.UiLabel14.Text = "尿管："
        Me.UiLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.YlzCBB)
        Me.UiGroupBox1.Controls.Add(Me.ZytsTB)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel17)
        Me.UiGroupBox1.Controls.Add(Me.RkrqDTP)
        Me.UiGroupBox1.Controls.Add(Me.ZycsTB)
        Me.UiGroupBox1.Controls.Add(Me.CkrqDTP)
        Me.UiGroupBox1.Controls.Add(Me.RkksCBB)
        Me.UiGroupBox1.Controls.Add(Me.CkqxCBB)
        Me.UiGroupBox1.Controls.Add(Me.L101)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel1)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel2)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel3)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel4)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel6)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel5)
        Me.UiGroupBox1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox1.Location = New System.Drawing.Point(25, 6)
        Me.UiGroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox1.RectColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.UiGroupBox1.Size = New System.Drawing.Size(247, 353)
        Me.UiGroupBox1.Style = Sunny.UI.UIStyle.Custom
        Me.UiGroupBox1.TabIndex = 321
        Me.UiGroupBox1.Text = Nothing
        '
        'YlzCBB
        '
        Me.YlzCBB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.YlzCBB.FillColor = System.Drawing.Color.White
        Me.YlzCBB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YlzCBB.Location = New System.Drawing.Point(96, 308)
        Me.YlzCBB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.YlzCBB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.YlzCBB.Name = "YlzCBB"
        Me.YlzCBB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.YlzCBB.Size = New System.Drawing.Size(135, 29)
        Me.YlzCBB.Style = Sunny.UI.UIStyle.Custom
        Me.YlzCBB.TabIndex = 326
        Me.YlzCBB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZytsTB
        '
        Me.ZytsTB.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.ZytsTB.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZytsTB.DoubleValue = 1.0R
        Me.ZytsTB.FillColor = System.Drawing.Color.White
        Me.ZytsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZytsTB.IntValue = 1
        Me.ZytsTB.Location = New System.Drawing.Point(99, 221)
        Me.ZytsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZytsTB.Maximum = 2147483647R
        Me.ZytsTB.Minimum = -2147483648R
        Me.ZytsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZytsTB.Name = "ZytsTB"
        Me.ZytsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZytsTB.ReadOnly = True
        Me.ZytsTB.Size = New System.Drawing.Size(48, 29)
        Me.ZytsTB.Style = Sunny.UI.UIStyle.Custom
        Me.ZytsTB.TabIndex = 18
        Me.ZytsTB.Text = "1"
        Me.ZytsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel17
        '
        Me.UiLabel17.AutoSize = True
        Me.UiLabel17.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel17.Location = New System.Drawing.Point(30, 312)
        Me.UiLabel17.Name = "UiLabel17"
        Me.UiLabel17.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel17.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel17.TabIndex = 340
        Me.UiLabel17.Text = "医疗组："
        Me.UiLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RkrqDTP
        '
        Me.RkrqDTP.FillColor = System.Drawing.Color.White
        Me.RkrqDTP.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RkrqDTP.Location = New System.Drawing.Point(99, 30)
        Me.RkrqDTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RkrqDTP.MaxLength = 10
        Me.RkrqDTP.MinimumSize = New System.Drawing.Size(63, 0)
        Me.RkrqDTP.Name = "RkrqDTP"
        Me.RkrqDTP.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.RkrqDTP.Size = New System.Drawing.Size(127, 29)
        Me.RkrqDTP.Style = Sunny.UI.UIStyle.Custom
        Me.RkrqDTP.SymbolDropDown = 61555
        Me.RkrqDTP.SymbolNormal = 61555
        Me.RkrqDTP.TabIndex = 28
        Me.RkrqDTP.Text = "2021-01-10"
        Me.RkrqDTP.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.RkrqDTP.Value = New Date(2021, 1, 10, 16, 38, 51, 823)
        '
        'ZycsTB
        '
        Me.ZycsTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZycsTB.DoubleValue = 1.0R
        Me.ZycsTB.FillColor = System.Drawing.Color.White
        Me.ZycsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZycsTB.IntValue = 1
        Me.ZycsTB.Location = New System.Drawing.Point(99, 262)
        Me.ZycsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZycsTB.Maximum = 2147483647R
        Me.ZycsTB.Minimum = -2147483648R
        Me.ZycsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZycsTB.Name = "ZycsTB"
        Me.ZycsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZycsTB.Size = New System.Drawing.Size(48, 29)
        Me.ZycsTB.Style = Sunny.UI.UIStyle.Custom
        Me.ZycsTB.TabIndex = 19
        Me.ZycsTB.Text = "1"
        Me.ZycsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'CkrqDTP
        '
        Me.CkrqDTP.FillColor = System.Drawing.Color.White
        Me.CkrqDTP.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CkrqDTP.Location = New System.Drawing.Point(99, 124)
        Me.CkrqDTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CkrqDTP.MaxLength = 10
        Me.CkrqDTP.MinimumSize = New System.Drawing.Size(63, 0)
        Me.CkrqDTP.Name = "CkrqDTP"
        Me.CkrqDTP.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.CkrqDTP.Size = New System.Drawing.Size(127, 29)
        Me.CkrqDTP.Style = Sunny.UI.UIStyle.Custom
        Me.CkrqDTP.SymbolDropDown = 61555
        Me.CkrqDTP.SymbolNormal = 61555
        Me.CkrqDTP.TabIndex = 29
        Me.CkrqDTP.Text = "2021-01-10"
        Me.CkrqDTP.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.CkrqDTP.Value = New Date(2021, 1, 10, 16, 38, 51, 823)
        '
        'RkksCBB
        '
        Me.RkksCBB.FillColor = System.Drawing.Color.White
        Me.RkksCBB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RkksCBB.Location = New System.Drawing.Point(99, 77)
        Me.RkksCBB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RkksCBB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.RkksCBB.Name = "RkksCBB"
        Me.RkksCBB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.RkksCBB.Size = New System.Drawing.Size(127, 29)
        Me.RkksCBB.Style = Sunny.UI.UIStyle.Custom
        Me.RkksCBB.TabIndex = 30
        Me.RkksCBB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.RkksCBB.Watermark = "选择或按空格"
        '
        'CkqxCBB
        '
        Me.CkqxCBB.FillColor = System.Drawing.Color.White
        Me.CkqxCBB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CkqxCBB.Location = New System.Drawing.Point(99, 171)
        Me.CkqxCBB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CkqxCBB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.CkqxCBB.Name = "CkqxCBB"
        Me.CkqxCBB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.CkqxCBB.Size = New System.Drawing.Size(127, 29)
        Me.CkqxCBB.Style = Sunny.UI.UIStyle.Custom
        Me.CkqxCBB.TabIndex = 31
        Me.CkqxCBB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.CkqxCBB.Watermark = "选择或按空格"
        '
        'L101
        '
        Me.L101.AutoSize = True
        Me.L101.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.L101.Location = New System.Drawing.Point(228, 82)
        Me.L101.Name = "L101"
        Me.L101.Size = New System.Drawing.Size(17, 21)
        Me.L101.Style = Sunny.UI.UIStyle.Custom
        Me.L101.TabIndex = 343
        Me.L101.Text = "*"
        Me.L101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Location = New System.Drawing.Point(14, 34)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel1.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel1.TabIndex = 24
        Me.UiLabel1.Text = "入科日期："
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(14, 81)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel2.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel2.TabIndex = 25
        Me.UiLabel2.Text = "入科科室："
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel3.Location = New System.Drawing.Point(14, 128)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel3.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel3.TabIndex = 26
        Me.UiLabel3.Text = "出科日期："
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel4.Location = New System.Drawing.Point(14, 175)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel4.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel4.TabIndex = 27
        Me.UiLabel4.Text = "出科去向："
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel6
        '
        Me.UiLabel6.AutoSize = True
        Me.UiLabel6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel6.Location = New System.Drawing.Point(14, 266)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel6.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel6.TabIndex = 33
        Me.UiLabel6.Text = "入科次数："
        Me.UiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel5
        '
        Me.UiLabel5.AutoSize = True
        Me.UiLabel5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel5.Location = New System.Drawing.Point(14, 225)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel5.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel5.TabIndex = 32
        Me.UiLabel5.Text = "住院天数："
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiTabControl1
        '
        Me.UiTabControl1.Controls.Add(Me.TabPage1)
        Me.UiTabControl1.Controls.Add(Me.TabPage2)
        Me.UiTabControl1.Controls.Add(Me.TabPage3)
        Me.UiTabControl1.Controls.Add(Me.TabPage4)
        Me.UiTabControl1.Controls.Add(Me.TabPage7)
        Me.UiTabControl1.Controls.Add(Me.TabPage5)
        Me.UiTabControl1.Controls.Add(Me.TabPage6)
        Me.UiTabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.UiTabControl1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiTabControl1.ItemSize = New System.Drawing.Size(145, 40)
        Me.UiTabControl1.Location = New System.Drawing.Point(0, 59)
        Me.UiTabControl1.MenuStyle = Sunny.UI.UIMenuStyle.Custom
        Me.UiTabControl1.Name = "UiTabControl1"
        Me.UiTabControl1.SelectedIndex = 0
        Me.UiTabControl1.Size = New System.Drawing.Size(1022, 630)
        Me.UiTabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.UiTabControl1.TabBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.UiTabControl1.TabIndex = 23
        Me.UiTabControl1.TabSelectedColor = System.Drawing.SystemColors.ButtonHighlight
        Me.UiTabControl1.TabUnSelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.VTECB)
        Me.TabPage7.Controls.Add(Me.PECB)
        Me.TabPage7.Controls.Add(Me.DVTCB)
        Me.TabPage7.Controls.Add(Me.VTEtjButton)
        Me.TabPage7.Controls.Add(Me.VTEscButton)
        Me.TabPage7.Controls.Add(Me.VTEDGV)
        Me.TabPage7.Controls.Add(Me.UiGroupBox17)
        Me.TabPage7.Controls.Add(Me.UiGroupBox18)
        Me.TabPage7.Controls.Add(Me.UiGroupBox20)
        Me.TabPage7.Controls.Add(Me.UiGroupBox21)
        Me.TabPage7.Location = New System.Drawing.Point(0, 40)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1022, 590)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "VTE"
        '
        'VTECB
        '
        Me.VTECB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VTECB.Enabled = False
        Me.VTECB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.VTECB.Location = New System.Drawing.Point(752, 233)
        Me.VTECB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.VTECB.Name = "VTECB"
        Me.VTECB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.VTECB.Size = New System.Drawing.Size(57, 25)
        Me.VTECB.Style = Sunny.UI.UIStyle.Custom
        Me.VTECB.TabIndex = 566
        Me.VTECB.Text = "VTE"
        '
        'PECB
        '
        Me.PECB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PECB.Enabled = False
        Me.PECB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.PECB.Location = New System.Drawing.Point(896, 233)
        Me.PECB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.PECB.Name = "PECB"
        Me.PECB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.PECB.Size = New System.Drawing.Size(43, 25)
        Me.PECB.Style = Sunny.UI.UIStyle.Custom
        Me.PECB.TabIndex = 565
        Me.PECB.Text = "PE"
        '
        'DVTCB
        '
        Me.DVTCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DVTCB.Enabled = False
        Me.DVTCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DVTCB.Location = New System.Drawing.Point(824, 233)
        Me.DVTCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DVTCB.Name = "DVTCB"
        Me.DVTCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.DVTCB.Size = New System.Drawing.Size(57, 25)
        Me.DVTCB.Style = Sunny.UI.UIStyle.Custom
        Me.DVTCB.TabIndex = 564
        Me.DVTCB.Text = "DVT"
        '
        'VTEtjButton
        '
        Me.VTEtjButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VTEtjButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.VTEtjButton.Location = New System.Drawing.Point(768, 266)
        Me.VTEtjButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.VTEtjButton.Name = "VTEtjButton"
        Me.VTEtjButton.Size = New System.Drawing.Size(80, 35)
        Me.VTEtjButton.Style = Sunny.UI.UIStyle.Custom
        Me.VTEtjButton.TabIndex = 563
        Me.VTEtjButton.Text = "添加"
        '
        'VTEscButton
        '
        Me.VTEscButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VTEscButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.VTEscButton.Location = New System.Drawing.Point(854, 266)
        Me.VTEscButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.VTEscButton.Name = "VTEscButton"
        Me.VTEscButton.Size = New System.Drawing.Size(80, 35)
        Me.VTEscButton.TabIndex = 561
        Me.VTEscButton.Text = "删除"
        '
        'VTEDGV
        '
        Me.VTEDGV.AllowUserToAddRows = False
        Me.VTEDGV.AllowUserToResizeColumns = False
        Me.VTEDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle61.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VTEDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle61
        Me.VTEDGV.BackgroundColor = System.Drawing.Color.White
        Me.VTEDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle62.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle62.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle62.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle62.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle62.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VTEDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle62
        Me.VTEDGV.ColumnHeadersHeight = 32
        Me.VTEDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle63.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle63.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VTEDGV.DefaultCellStyle = DataGridViewCellStyle63
        Me.VTEDGV.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.VTEDGV.EnableHeadersVisualStyles = False
        Me.VTEDGV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.VTEDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.VTEDGV.Location = New System.Drawing.Point(15, 313)
        Me.VTEDGV.Name = "VTEDGV"
        Me.VTEDGV.ReadOnly = True
        DataGridViewCellStyle64.BackColor = System.Drawing.Color.White
        Me.VTEDGV.RowsDefaultCellStyle = DataGridViewCellStyle64
        Me.VTEDGV.RowTemplate.Height = 29
        Me.VTEDGV.SelectedIndex = -1
        Me.VTEDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.VTEDGV.ShowGridLine = True
        Me.VTEDGV.Size = New System.Drawing.Size(984, 274)
        Me.VTEDGV.Style = Sunny.UI.UIStyle.Custom
        Me.VTEDGV.TabIndex = 560
        '
        'UiGroupBox17
        '
        Me.UiGroupBox17.Controls.Add(Me.VTExgsjCTV)
        Me.UiGroupBox17.Controls.Add(Me.UiLabel27)
        Me.UiGroupBox17.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox17.Location = New System.Drawing.Point(337, 220)
        Me.UiGroupBox17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox17.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox17.Name = "UiGroupBox17"
        Me.UiGroupBox17.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox17.Size = New System.Drawing.Size(340, 85)
        Me.UiGroupBox17.TabIndex = 559
        Me.UiGroupBox17.Text = "结局"
        '
        'VTExgsjCTV
        '
        Me.VTExgsjCTV.CheckBoxes = True
        Me.VTExgsjCTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.VTExgsjCTV.FillColor = System.Drawing.Color.White
        Me.VTExgsjCTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.VTExgsjCTV.Location = New System.Drawing.Point(124, 38)
        Me.VTExgsjCTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.VTExgsjCTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.VTExgsjCTV.Name = "VTExgsjCTV"
        Me.VTExgsjCTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.VTExgsjCTV.ShowLines = True
        Me.VTExgsjCTV.Size = New System.Drawing.Size(198, 29)
        Me.VTExgsjCTV.TabIndex = 543
        Me.VTExgsjCTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.VTExgsjCTV.Watermark = ""
        '
        'UiLabel27
        '
        Me.UiLabel27.AutoSize = True
        Me.UiLabel27.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel27.Location = New System.Drawing.Point(15, 42)
        Me.UiLabel27.Name = "UiLabel27"
        Me.UiLabel27.Size = New System.Drawing.Size(119, 21)
        Me.UiLabel27.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel27.TabIndex = 544
        Me.UiLabel27.Text = "VTE相关事件："
        Me.UiLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox18
        '
        Me.UiGroupBox18.Controls.Add(Me.VTEzlcsCTV)
        Me.UiGroupBox18.Controls.Add(Me.UiLabel28)
        Me.UiGroupBox18.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox18.Location = New System.Drawing.Point(15, 220)
        Me.UiGroupBox18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox18.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox18.Name = "UiGroupBox18"
        Me.UiGroupBox18.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox18.Size = New System.Drawing.Size(314, 85)
        Me.UiGroupBox18.TabIndex = 557
        Me.UiGroupBox18.Text = "治疗环节"
        '
        'VTEzlcsCTV
        '
        Me.VTEzlcsCTV.CheckBoxes = True
        Me.VTEzlcsCTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.VTEzlcsCTV.FillColor = System.Drawing.Color.White
        Me.VTEzlcsCTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.VTEzlcsCTV.Location = New System.Drawing.Point(100, 38)
        Me.VTEzlcsCTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.VTEzlcsCTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.VTEzlcsCTV.Name = "VTEzlcsCTV"
        Me.VTEzlcsCTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.VTEzlcsCTV.ShowLines = True
        Me.VTEzlcsCTV.Size = New System.Drawing.Size(198, 29)
        Me.VTEzlcsCTV.TabIndex = 543
        Me.VTEzlcsCTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.VTEzlcsCTV.Watermark = ""
        '
        'UiLabel28
        '
        Me.UiLabel28.AutoSize = True
        Me.UiLabel28.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel28.Location = New System.Drawing.Point(15, 42)
        Me.UiLabel28.Name = "UiLabel28"
        Me.UiLabel28.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel28.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel28.TabIndex = 544
        Me.UiLabel28.Text = "治疗措施："
        Me.UiLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox20
        '
        Me.UiGroupBox20.Controls.Add(Me.WellsTB4)
        Me.UiGroupBox20.Controls.Add(Me.WellsTB3)
        Me.UiGroupBox20.Controls.Add(Me.UiLabel33)
        Me.UiGroupBox20.Controls.Add(Me.PECB2)
        Me.UiGroupBox20.Controls.Add(Me.DVTCB2)
        Me.UiGroupBox20.Controls.Add(Me.VTEfzjcCTV)
        Me.UiGroupBox20.Controls.Add(Me.UiLabel34)
        Me.UiGroupBox20.Controls.Add(Me.WellsTB2)
        Me.UiGroupBox20.Controls.Add(Me.WellsTB1)
        Me.UiGroupBox20.Controls.Add(Me.UiLabel35)
        Me.UiGroupBox20.Controls.Add(Me.PECB1)
        Me.UiGroupBox20.Controls.Add(Me.DVTCB1)
        Me.UiGroupBox20.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox20.Location = New System.Drawing.Point(15, 133)
        Me.UiGroupBox20.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox20.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox20.Name = "UiGroupBox20"
        Me.UiGroupBox20.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox20.Size = New System.Drawing.Size(984, 85)
        Me.UiGroupBox20.TabIndex = 555
        Me.UiGroupBox20.Text = "诊断环节"
        '
        'WellsTB4
        '
        Me.WellsTB4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WellsTB4.FillColor = System.Drawing.Color.White
        Me.WellsTB4.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.WellsTB4.Location = New System.Drawing.Point(378, 38)
        Me.WellsTB4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.WellsTB4.Maximum = 2147483647R
        Me.WellsTB4.Minimum = -2147483648R
        Me.WellsTB4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.WellsTB4.Name = "WellsTB4"
        Me.WellsTB4.Padding = New System.Windows.Forms.Padding(5)
        Me.WellsTB4.ReadOnly = True
        Me.WellsTB4.Size = New System.Drawing.Size(62, 29)
        Me.WellsTB4.TabIndex = 549
        Me.WellsTB4.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.WellsTB4.Watermark = ""
        '
        'WellsTB3
        '
        Me.WellsTB3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WellsTB3.FillColor = System.Drawing.Color.White
        Me.WellsTB3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.WellsTB3.Location = New System.Drawing.Point(322, 38)
        Me.WellsTB3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.WellsTB3.Maximum = 2147483647R
        Me.WellsTB3.Minimum = -2147483648R
        Me.WellsTB3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.WellsTB3.Name = "WellsTB3"
        Me.WellsTB3.Padding = New System.Windows.Forms.Padding(5)
        Me.WellsTB3.Size = New System.Drawing.Size(48, 29)
        Me.WellsTB3.TabIndex = 548
        Me.WellsTB3.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.WellsTB3.Watermark = "空格"
        '
        'UiLabel33
        '
        Me.UiLabel33.AutoSize = True
        Me.UiLabel33.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel33.Location = New System.Drawing.Point(237, 42)
        Me.UiLabel33.Name = "UiLabel33"
        Me.UiLabel33.Size = New System.Drawing.Size(92, 21)
        Me.UiLabel33.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel33.TabIndex = 547
        Me.UiLabel33.Text = "Wells-PE："
        Me.UiLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PECB2
        '
        Me.PECB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PECB2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.PECB2.Location = New System.Drawing.Point(855, 53)
        Me.PECB2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.PECB2.Name = "PECB2"
        Me.PECB2.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.PECB2.Size = New System.Drawing.Size(113, 25)
        Me.PECB2.TabIndex = 546
        Me.PECB2.Text = "PE（带入）"
        '
        'DVTCB2
        '
        Me.DVTCB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DVTCB2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DVTCB2.Location = New System.Drawing.Point(730, 53)
        Me.DVTCB2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DVTCB2.Name = "DVTCB2"
        Me.DVTCB2.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.DVTCB2.Size = New System.Drawing.Size(119, 25)
        Me.DVTCB2.TabIndex = 545
        Me.DVTCB2.Text = "DVT（带入）"
        '
        'VTEfzjcCTV
        '
        Me.VTEfzjcCTV.CheckBoxes = True
        Me.VTEfzjcCTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.VTEfzjcCTV.FillColor = System.Drawing.Color.White
        Me.VTEfzjcCTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.VTEfzjcCTV.Location = New System.Drawing.Point(529, 38)
        Me.VTEfzjcCTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.VTEfzjcCTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.VTEfzjcCTV.Name = "VTEfzjcCTV"
        Me.VTEfzjcCTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.VTEfzjcCTV.ShowLines = True
        Me.VTEfzjcCTV.Size = New System.Drawing.Size(171, 29)
        Me.VTEfzjcCTV.TabIndex = 543
        Me.VTEfzjcCTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.VTEfzjcCTV.Watermark = ""
        '
        'UiLabel34
        '
        Me.UiLabel34.AutoSize = True
        Me.UiLabel34.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel34.Location = New System.Drawing.Point(447, 42)
        Me.UiLabel34.Name = "UiLabel34"
        Me.UiLabel34.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel34.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel34.TabIndex = 544
        Me.UiLabel34.Text = "辅助检查："
        Me.UiLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WellsTB2
        '
        Me.WellsTB2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WellsTB2.FillColor = System.Drawing.Color.White
        Me.WellsTB2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.WellsTB2.Location = New System.Drawing.Point(170, 38)
        Me.WellsTB2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.WellsTB2.Maximum = 2147483647R
        Me.WellsTB2.Minimum = -2147483648R
        Me.WellsTB2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.WellsTB2.Name = "WellsTB2"
        Me.WellsTB2.Padding = New System.Windows.Forms.Padding(5)
        Me.WellsTB2.ReadOnly = True
        Me.WellsTB2.Size = New System.Drawing.Size(62, 29)
        Me.WellsTB2.TabIndex = 520
        Me.WellsTB2.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.WellsTB2.Watermark = ""
        '
        'WellsTB1
        '
        Me.WellsTB1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WellsTB1.FillColor = System.Drawing.Color.White
        Me.WellsTB1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.WellsTB1.Location = New System.Drawing.Point(114, 38)
        Me.WellsTB1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.WellsTB1.Maximum = 2147483647R
        Me.WellsTB1.Minimum = -2147483648R
        Me.WellsTB1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.WellsTB1.Name = "WellsTB1"
        Me.WellsTB1.Padding = New System.Windows.Forms.Padding(5)
        Me.WellsTB1.Size = New System.Drawing.Size(48, 29)
        Me.WellsTB1.TabIndex = 346
        Me.WellsTB1.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.WellsTB1.Watermark = "空格"
        '
        'UiLabel35
        '
        Me.UiLabel35.AutoSize = True
        Me.UiLabel35.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel35.Location = New System.Drawing.Point(15, 42)
        Me.UiLabel35.Name = "UiLabel35"
        Me.UiLabel35.Size = New System.Drawing.Size(105, 21)
        Me.UiLabel35.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel35.TabIndex = 345
        Me.UiLabel35.Text = "Wells-DVT："
        Me.UiLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PECB1
        '
        Me.PECB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PECB1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.PECB1.Location = New System.Drawing.Point(855, 23)
        Me.PECB1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.PECB1.Name = "PECB1"
        Me.PECB1.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.PECB1.Size = New System.Drawing.Size(113, 25)
        Me.PECB1.TabIndex = 344
        Me.PECB1.Text = "PE（新发）"
        '
        'DVTCB1
        '
        Me.DVTCB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DVTCB1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DVTCB1.Location = New System.Drawing.Point(730, 23)
        Me.DVTCB1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DVTCB1.Name = "DVTCB1"
        Me.DVTCB1.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.DVTCB1.Size = New System.Drawing.Size(119, 25)
        Me.DVTCB1.TabIndex = 343
        Me.DVTCB1.Text = "DVT（新发）"
        '
        'UiGroupBox21
        '
        Me.UiGroupBox21.Controls.Add(Me.VTEywyfCTV)
        Me.UiGroupBox21.Controls.Add(Me.VTEpgsjCBB)
        Me.UiGroupBox21.Controls.Add(Me.UiLabel30)
        Me.UiGroupBox21.Controls.Add(Me.UiLabel36)
        Me.UiGroupBox21.Controls.Add(Me.VTEwlyfCTV)
        Me.UiGroupBox21.Controls.Add(Me.UiLabel37)
        Me.UiGroupBox21.Controls.Add(Me.VTEjcyfCTV)
        Me.UiGroupBox21.Controls.Add(Me.PaduaTB2)
        Me.UiGroupBox21.Controls.Add(Me.UiLabel31)
        Me.UiGroupBox21.Controls.Add(Me.CapriniTB2)
        Me.UiGroupBox21.Controls.Add(Me.UiLabel32)
        Me.UiGroupBox21.Controls.Add(Me.CxfxTB1)
        Me.UiGroupBox21.Controls.Add(Me.PaduaTB1)
        Me.UiGroupBox21.Controls.Add(Me.CapriniTB1)
        Me.UiGroupBox21.Controls.Add(Me.UiLabel38)
        Me.UiGroupBox21.Controls.Add(Me.UiLabel39)
        Me.UiGroupBox21.Controls.Add(Me.UiLabel40)
        Me.UiGroupBox21.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox21.Location = New System.Drawing.Point(15, 6)
        Me.UiGroupBox21.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox21.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox21.Name = "UiGroupBox21"
        Me.UiGroupBox21.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox21.Size = New System.Drawing.Size(984, 124)
        Me.UiGroupBox21.TabIndex = 554
        Me.UiGroupBox21.Text = "评估/预防环节"
        '
        'VTEywyfCTV
        '
        Me.VTEywyfCTV.CheckBoxes = True
        Me.VTEywyfCTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.VTEywyfCTV.FillColor = System.Drawing.Color.White
        Me.VTEywyfCTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.VTEywyfCTV.Location = New System.Drawing.Point(709, 83)
        Me.VTEywyfCTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.VTEywyfCTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.VTEywyfCTV.Name = "VTEywyfCTV"
        Me.VTEywyfCTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.VTEywyfCTV.ShowLines = True
        Me.VTEywyfCTV.Size = New System.Drawing.Size(260, 29)
        Me.VTEywyfCTV.TabIndex = 545
        Me.VTEywyfCTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.VTEywyfCTV.Watermark = ""
        '
        'VTEpgsjCBB
        '
        Me.VTEpgsjCBB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.VTEpgsjCBB.FillColor = System.Drawing.Color.White
        Me.VTEpgsjCBB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.VTEpgsjCBB.Location = New System.Drawing.Point(65, 37)
        Me.VTEpgsjCBB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.VTEpgsjCBB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.VTEpgsjCBB.Name = "VTEpgsjCBB"
    End Sub

End Class
End Namespace
