Namespace Sunny.UI.Demo
Partial Class 查询
    Inherits UIPage

    Private Sub InitializeComponentPart9()
        Dim DataGridViewCellStyle1 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As DataGridViewCellStyle = New DataGridViewCellStyle()
        '
        'vte5TBa
        '
        vte5TBa.Cursor = Cursors.IBeam
        vte5TBa.FillColor = Color.White
        vte5TBa.Font = New Font("微软雅黑", 10.0!)
        vte5TBa.Location = New Point(86, 123)
        vte5TBa.Margin = New Padding(4, 5, 4, 5)
        vte5TBa.Maximum = 2147483647
        vte5TBa.Minimum = -2147483648
        vte5TBa.MinimumSize = New Size(1, 1)
        vte5TBa.Name = "vte5TBa"
        vte5TBa.Padding = New Padding(5)
        vte5TBa.ReadOnly = True
        vte5TBa.Size = New Size(50, 25)
        vte5TBa.TabIndex = 380
        vte5TBa.TextAlignment = ContentAlignment.BottomCenter
        vte5TBa.Watermark = ""
        '
        'vte6TBa
        '
        vte6TBa.Cursor = Cursors.IBeam
        vte6TBa.FillColor = Color.White
        vte6TBa.Font = New Font("微软雅黑", 10.0!)
        vte6TBa.Location = New Point(86, 163)
        vte6TBa.Margin = New Padding(4, 5, 4, 5)
        vte6TBa.Maximum = 2147483647
        vte6TBa.Minimum = -2147483648
        vte6TBa.MinimumSize = New Size(1, 1)
        vte6TBa.Name = "vte6TBa"
        vte6TBa.Padding = New Padding(5)
        vte6TBa.ReadOnly = True
        vte6TBa.Size = New Size(50, 25)
        vte6TBa.TabIndex = 378
        vte6TBa.TextAlignment = ContentAlignment.BottomCenter
        vte6TBa.Watermark = ""
        '
        'vte6TBb
        '
        vte6TBb.Cursor = Cursors.IBeam
        vte6TBb.FillColor = Color.White
        vte6TBb.Font = New Font("微软雅黑", 10.0!)
        vte6TBb.Location = New Point(148, 163)
        vte6TBb.Margin = New Padding(4, 5, 4, 5)
        vte6TBb.Maximum = 2147483647
        vte6TBb.Minimum = -2147483648
        vte6TBb.MinimumSize = New Size(1, 1)
        vte6TBb.Name = "vte6TBb"
        vte6TBb.Padding = New Padding(5)
        vte6TBb.ReadOnly = True
        vte6TBb.Size = New Size(50, 25)
        vte6TBb.TabIndex = 379
        vte6TBb.TextAlignment = ContentAlignment.BottomCenter
        vte6TBb.Watermark = ""
        '
        'VTErsTBb
        '
        VTErsTBb.Cursor = Cursors.IBeam
        VTErsTBb.FillColor = Color.White
        VTErsTBb.Font = New Font("微软雅黑", 10.0!)
        VTErsTBb.Location = New Point(153, 12)
        VTErsTBb.Margin = New Padding(4, 5, 4, 5)
        VTErsTBb.Maximum = 2147483647
        VTErsTBb.Minimum = -2147483648
        VTErsTBb.MinimumSize = New Size(1, 1)
        VTErsTBb.Name = "VTErsTBb"
        VTErsTBb.Padding = New Padding(5)
        VTErsTBb.ReadOnly = True
        VTErsTBb.RectColor = Color.FromArgb(CByte(140), CByte(140), CByte(140))
        VTErsTBb.Size = New Size(50, 25)
        VTErsTBb.Style = UIStyle.Gray
        VTErsTBb.TabIndex = 347
        VTErsTBb.TextAlignment = ContentAlignment.BottomCenter
        '
        'VTErsTBa
        '
        VTErsTBa.Cursor = Cursors.IBeam
        VTErsTBa.FillColor = Color.White
        VTErsTBa.Font = New Font("微软雅黑", 10.0!)
        VTErsTBa.Location = New Point(97, 12)
        VTErsTBa.Margin = New Padding(4, 5, 4, 5)
        VTErsTBa.Maximum = 2147483647
        VTErsTBa.Minimum = -2147483648
        VTErsTBa.MinimumSize = New Size(1, 1)
        VTErsTBa.Name = "VTErsTBa"
        VTErsTBa.Padding = New Padding(5)
        VTErsTBa.ReadOnly = True
        VTErsTBa.RectColor = Color.FromArgb(CByte(140), CByte(140), CByte(140))
        VTErsTBa.Size = New Size(50, 25)
        VTErsTBa.Style = UIStyle.Gray
        VTErsTBa.TabIndex = 345
        VTErsTBa.TextAlignment = ContentAlignment.BottomCenter
        '
        'PErsTBb
        '
        PErsTBb.Cursor = Cursors.IBeam
        PErsTBb.FillColor = Color.White
        PErsTBb.Font = New Font("微软雅黑", 10.0!)
        PErsTBb.Location = New Point(485, 12)
        PErsTBb.Margin = New Padding(4, 5, 4, 5)
        PErsTBb.Maximum = 2147483647
        PErsTBb.Minimum = -2147483648
        PErsTBb.MinimumSize = New Size(1, 1)
        PErsTBb.Name = "PErsTBb"
        PErsTBb.Padding = New Padding(5)
        PErsTBb.ReadOnly = True
        PErsTBb.RectColor = Color.FromArgb(CByte(140), CByte(140), CByte(140))
        PErsTBb.Size = New Size(50, 25)
        PErsTBb.Style = UIStyle.Gray
        PErsTBb.TabIndex = 353
        PErsTBb.TextAlignment = ContentAlignment.BottomCenter
        '
        'DVTrsTBb
        '
        DVTrsTBb.Cursor = Cursors.IBeam
        DVTrsTBb.FillColor = Color.White
        DVTrsTBb.Font = New Font("微软雅黑", 10.0!)
        DVTrsTBb.Location = New Point(331, 12)
        DVTrsTBb.Margin = New Padding(4, 5, 4, 5)
        DVTrsTBb.Maximum = 2147483647
        DVTrsTBb.Minimum = -2147483648
        DVTrsTBb.MinimumSize = New Size(1, 1)
        DVTrsTBb.Name = "DVTrsTBb"
        DVTrsTBb.Padding = New Padding(5)
        DVTrsTBb.ReadOnly = True
        DVTrsTBb.RectColor = Color.FromArgb(CByte(140), CByte(140), CByte(140))
        DVTrsTBb.Size = New Size(50, 25)
        DVTrsTBb.Style = UIStyle.Gray
        DVTrsTBb.TabIndex = 350
        DVTrsTBb.TextAlignment = ContentAlignment.BottomCenter
        '
        'PErsTBa
        '
        PErsTBa.Cursor = Cursors.IBeam
        PErsTBa.FillColor = Color.White
        PErsTBa.Font = New Font("微软雅黑", 10.0!)
        PErsTBa.Location = New Point(429, 12)
        PErsTBa.Margin = New Padding(4, 5, 4, 5)
        PErsTBa.Maximum = 2147483647
        PErsTBa.Minimum = -2147483648
        PErsTBa.MinimumSize = New Size(1, 1)
        PErsTBa.Name = "PErsTBa"
        PErsTBa.Padding = New Padding(5)
        PErsTBa.ReadOnly = True
        PErsTBa.RectColor = Color.FromArgb(CByte(140), CByte(140), CByte(140))
        PErsTBa.Size = New Size(50, 25)
        PErsTBa.Style = UIStyle.Gray
        PErsTBa.TabIndex = 351
        PErsTBa.TextAlignment = ContentAlignment.BottomCenter
        '
        'DVTrsTBa
        '
        DVTrsTBa.Cursor = Cursors.IBeam
        DVTrsTBa.FillColor = Color.White
        DVTrsTBa.Font = New Font("微软雅黑", 10.0!)
        DVTrsTBa.Location = New Point(275, 12)
        DVTrsTBa.Margin = New Padding(4, 5, 4, 5)
        DVTrsTBa.Maximum = 2147483647
        DVTrsTBa.Minimum = -2147483648
        DVTrsTBa.MinimumSize = New Size(1, 1)
        DVTrsTBa.Name = "DVTrsTBa"
        DVTrsTBa.Padding = New Padding(5)
        DVTrsTBa.ReadOnly = True
        DVTrsTBa.RectColor = Color.FromArgb(CByte(140), CByte(140), CByte(140))
        DVTrsTBa.Size = New Size(50, 25)
        DVTrsTBa.Style = UIStyle.Gray
        DVTrsTBa.TabIndex = 348
        DVTrsTBa.TextAlignment = ContentAlignment.BottomCenter
        '
        'TabPage6
        '
        TabPage6.BackColor = Color.FromArgb(CByte(235), CByte(243), CByte(255))
        TabPage6.Controls.Add(UiGroupBox24)
        TabPage6.Controls.Add(UiGroupBox23)
        TabPage6.Location = New Point(0, 40)
        TabPage6.Name = "TabPage6"
        TabPage6.Size = New Size(889, 324)
        TabPage6.TabIndex = 5
        TabPage6.Text = "其它"
        '
        'UiGroupBox24
        '
        UiGroupBox24.Controls.Add(UiLabel115)
        UiGroupBox24.Controls.Add(qtTBb)
        UiGroupBox24.Controls.Add(qtCBB)
        UiGroupBox24.Controls.Add(qtTBa)
        UiGroupBox24.Font = New Font("微软雅黑", 10.0!)
        UiGroupBox24.Location = New Point(386, 10)
        UiGroupBox24.Margin = New Padding(4, 5, 4, 5)
        UiGroupBox24.MinimumSize = New Size(1, 1)
        UiGroupBox24.Name = "UiGroupBox24"
        UiGroupBox24.Padding = New Padding(0, 32, 0, 0)
        UiGroupBox24.Size = New Size(431, 307)
        UiGroupBox24.TabIndex = 360
        UiGroupBox24.Text = "其他"
        '
        'UiLabel115
        '
        UiLabel115.AutoSize = True
        UiLabel115.Font = New Font("微软雅黑", 10.0!)
        UiLabel115.Location = New Point(12, 41)
        UiLabel115.Name = "UiLabel115"
        UiLabel115.Size = New Size(51, 20)
        UiLabel115.Style = UIStyle.Custom
        UiLabel115.TabIndex = 548
        UiLabel115.Text = "自定义"
        UiLabel115.TextAlign = ContentAlignment.MiddleLeft
        '
        'qtTBb
        '
        qtTBb.Cursor = Cursors.IBeam
        qtTBb.FillColor = Color.White
        qtTBb.Font = New Font("微软雅黑", 10.0!)
        qtTBb.Location = New Point(361, 41)
        qtTBb.Margin = New Padding(4, 5, 4, 5)
        qtTBb.Maximum = 2147483647
        qtTBb.Minimum = -2147483648
        qtTBb.MinimumSize = New Size(1, 1)
        qtTBb.Name = "qtTBb"
        qtTBb.Padding = New Padding(5)
        qtTBb.ReadOnly = True
        qtTBb.Size = New Size(50, 25)
        qtTBb.TabIndex = 551
        qtTBb.TextAlignment = ContentAlignment.BottomCenter
        qtTBb.Watermark = ""
        '
        'qtCBB
        '
        qtCBB.DropDownStyle = UIDropDownStyle.DropDownList
        qtCBB.FillColor = Color.White
        qtCBB.Font = New Font("微软雅黑", 12.0!)
        qtCBB.Location = New Point(70, 39)
        qtCBB.Margin = New Padding(4, 5, 4, 5)
        qtCBB.MinimumSize = New Size(63, 0)
        qtCBB.Name = "qtCBB"
        qtCBB.Padding = New Padding(0, 0, 30, 2)
        qtCBB.Size = New Size(204, 29)
        qtCBB.TabIndex = 549
        qtCBB.TextAlignment = ContentAlignment.MiddleLeft
        qtCBB.Watermark = ""
        '
        'qtTBa
        '
        qtTBa.Cursor = Cursors.IBeam
        qtTBa.FillColor = Color.White
        qtTBa.Font = New Font("微软雅黑", 10.0!)
        qtTBa.Location = New Point(299, 41)
        qtTBa.Margin = New Padding(4, 5, 4, 5)
        qtTBa.Maximum = 2147483647
        qtTBa.Minimum = -2147483648
        qtTBa.MinimumSize = New Size(1, 1)
        qtTBa.Name = "qtTBa"
        qtTBa.Padding = New Padding(5)
        qtTBa.ReadOnly = True
        qtTBa.Size = New Size(50, 25)
        qtTBa.TabIndex = 550
        qtTBa.TextAlignment = ContentAlignment.BottomCenter
        qtTBa.Watermark = ""
        '
        'UiGroupBox23
        '
        UiGroupBox23.Controls.Add(enTB2b)
        UiGroupBox23.Controls.Add(enTB1b)
        UiGroupBox23.Controls.Add(enTB2a)
        UiGroupBox23.Controls.Add(UiLabel143)
        UiGroupBox23.Controls.Add(enTB1a)
        UiGroupBox23.Controls.Add(UiLabel142)
        UiGroupBox23.Controls.Add(jxnssTB1b)
        UiGroupBox23.Controls.Add(jxnssTB1a)
        UiGroupBox23.Controls.Add(UiLabel138)
        UiGroupBox23.Controls.Add(jxnssTB2b)
        UiGroupBox23.Controls.Add(ARDSTB0b)
        UiGroupBox23.Controls.Add(jxnssTB2a)
        UiGroupBox23.Controls.Add(ARDSTB0a)
        UiGroupBox23.Controls.Add(UiLabel137)
        UiGroupBox23.Controls.Add(UiLabel110)
        UiGroupBox23.Controls.Add(ARDSTB1b)
        UiGroupBox23.Controls.Add(ARDSTB2b)
        UiGroupBox23.Controls.Add(UiLabel39)
        UiGroupBox23.Controls.Add(UiLabel40)
        UiGroupBox23.Controls.Add(ARDSTB1a)
        UiGroupBox23.Controls.Add(ARDSTB2a)
        UiGroupBox23.Controls.Add(UiLabel41)
        UiGroupBox23.Controls.Add(UiLabel104)
        UiGroupBox23.Font = New Font("微软雅黑", 10.0!)
        UiGroupBox23.Location = New Point(10, 10)
        UiGroupBox23.Margin = New Padding(4, 5, 4, 5)
        UiGroupBox23.MinimumSize = New Size(1, 1)
        UiGroupBox23.Name = "UiGroupBox23"
        UiGroupBox23.Padding = New Padding(0, 32, 0, 0)
        UiGroupBox23.Size = New Size(368, 307)
        UiGroupBox23.TabIndex = 339
        UiGroupBox23.Text = "ARDS/ABI/EN"
        '
        'enTB2b
        '
        enTB2b.Cursor = Cursors.IBeam
        enTB2b.FillColor = Color.White
        enTB2b.Font = New Font("微软雅黑", 10.0!)
        enTB2b.Location = New Point(305, 269)
        enTB2b.Margin = New Padding(4, 5, 4, 5)
        enTB2b.Maximum = 2147483647
        enTB2b.Minimum = -2147483648
        enTB2b.MinimumSize = New Size(1, 1)
        enTB2b.Name = "enTB2b"
        enTB2b.Padding = New Padding(5)
        enTB2b.ReadOnly = True
        enTB2b.Size = New Size(50, 25)
        enTB2b.TabIndex = 395
        enTB2b.TextAlignment = ContentAlignment.BottomCenter
        '
        'enTB1b
        '
        enTB1b.Cursor = Cursors.IBeam
        enTB1b.FillColor = Color.White
        enTB1b.Font = New Font("微软雅黑", 10.0!)
        enTB1b.Location = New Point(305, 231)
        enTB1b.Margin = New Padding(4, 5, 4, 5)
        enTB1b.Maximum = 2147483647
        enTB1b.Minimum = -2147483648
        enTB1b.MinimumSize = New Size(1, 1)
        enTB1b.Name = "enTB1b"
        enTB1b.Padding = New Padding(5)
        enTB1b.ReadOnly = True
        enTB1b.Size = New Size(50, 25)
        enTB1b.TabIndex = 392
        enTB1b.TextAlignment = ContentAlignment.BottomCenter
        '
        'enTB2a
        '
        enTB2a.Cursor = Cursors.IBeam
        enTB2a.FillColor = Color.White
        enTB2a.Font = New Font("微软雅黑", 10.0!)
        enTB2a.Location = New Point(242, 269)
        enTB2a.Margin = New Padding(4, 5, 4, 5)
        enTB2a.Maximum = 2147483647
        enTB2a.Minimum = -2147483648
        enTB2a.MinimumSize = New Size(1, 1)
        enTB2a.Name = "enTB2a"
        enTB2a.Padding = New Padding(5)
        enTB2a.ReadOnly = True
        enTB2a.Size = New Size(50, 25)
        enTB2a.TabIndex = 394
        enTB2a.TextAlignment = ContentAlignment.BottomCenter
        '
        'UiLabel143
        '
        UiLabel143.AutoSize = True
        UiLabel143.Font = New Font("微软雅黑", 10.0!)
        UiLabel143.Location = New Point(47, 272)
        UiLabel143.Name = "UiLabel143"
        UiLabel143.Size = New Size(151, 20)
        UiLabel143.Style = UIStyle.Custom
        UiLabel143.TabIndex = 393
        UiLabel143.Text = "48h内肠内营养（EN）"
        UiLabel143.TextAlign = ContentAlignment.MiddleLeft
        '
        'enTB1a
        '
        enTB1a.Cursor = Cursors.IBeam
        enTB1a.FillColor = Color.White
        enTB1a.Font = New Font("微软雅黑", 10.0!)
        enTB1a.Location = New Point(242, 231)
        enTB1a.Margin = New Padding(4, 5, 4, 5)
        enTB1a.Maximum = 2147483647
        enTB1a.Minimum = -2147483648
        enTB1a.MinimumSize = New Size(1, 1)
        enTB1a.Name = "enTB1a"
        enTB1a.Padding = New Padding(5)
        enTB1a.ReadOnly = True
        enTB1a.Size = New Size(50, 25)
        enTB1a.TabIndex = 391
        enTB1a.TextAlignment = ContentAlignment.BottomCenter
        '
        'UiLabel142
        '
        UiLabel142.AutoSize = True
        UiLabel142.Font = New Font("微软雅黑", 10.0!)
        UiLabel142.Location = New Point(75, 234)
        UiLabel142.Name = "UiLabel142"
        UiLabel142.Size = New Size(95, 20)
        UiLabel142.Style = UIStyle.Custom
        UiLabel142.TabIndex = 390
        UiLabel142.Text = "入住ICU>48h"
        UiLabel142.TextAlign = ContentAlignment.MiddleLeft
        '
        'jxnssTB1b
        '
        jxnssTB1b.Cursor = Cursors.IBeam
        jxnssTB1b.FillColor = Color.White
        jxnssTB1b.Font = New Font("微软雅黑", 10.0!)
        jxnssTB1b.Location = New Point(305, 155)
        jxnssTB1b.Margin = New Padding(4, 5, 4, 5)
        jxnssTB1b.Maximum = 2147483647
        jxnssTB1b.Minimum = -2147483648
        jxnssTB1b.MinimumSize = New Size(1, 1)
        jxnssTB1b.Name = "jxnssTB1b"
        jxnssTB1b.Padding = New Padding(5)
        jxnssTB1b.ReadOnly = True
        jxnssTB1b.Size = New Size(50, 25)
        jxnssTB1b.TabIndex = 389
        jxnssTB1b.TextAlignment = ContentAlignment.BottomCenter
        '
        'jxnssTB1a
        '
        jxnssTB1a.Cursor = Cursors.IBeam
        jxnssTB1a.FillColor = Color.White
        jxnssTB1a.Font = New Font("微软雅黑", 10.0!)
        jxnssTB1a.Location = New Point(242, 155)
        jxnssTB1a.Margin = New Padding(4, 5, 4, 5)
        jxnssTB1a.Maximum = 2147483647
        jxnssTB1a.Minimum = -2147483648
        jxnssTB1a.MinimumSize = New Size(1, 1)
        jxnssTB1a.Name = "jxnssTB1a"
        jxnssTB1a.Padding = New Padding(5)
        jxnssTB1a.ReadOnly = True
        jxnssTB1a.Size = New Size(50, 25)
        jxnssTB1a.TabIndex = 388
        jxnssTB1a.TextAlignment = ContentAlignment.BottomCenter
        '
        'UiLabel138
        '
        UiLabel138.AutoSize = True
        UiLabel138.Font = New Font("微软雅黑", 10.0!)
        UiLabel138.Location = New Point(83, 158)
        UiLabel138.Name = "UiLabel138"
        UiLabel138.Size = New Size(79, 20)
        UiLabel138.Style = UIStyle.Custom
        UiLabel138.TabIndex = 387
        UiLabel138.Text = "急性脑损伤"
        UiLabel138.TextAlign = ContentAlignment.MiddleLeft
        '
        'jxnssTB2b
        '
        jxnssTB2b.Cursor = Cursors.IBeam
        jxnssTB2b.FillColor = Color.White
        jxnssTB2b.Font = New Font("微软雅黑", 10.0!)
        jxnssTB2b.Location = New Point(305, 193)
        jxnssTB2b.Margin = New Padding(4, 5, 4, 5)
        jxnssTB2b.Maximum = 2147483647
        jxnssTB2b.Minimum = -2147483648
        jxnssTB2b.MinimumSize = New Size(1, 1)
        jxnssTB2b.Name = "jxnssTB2b"
        jxnssTB2b.Padding = New Padding(5)
        jxnssTB2b.ReadOnly = True
        jxnssTB2b.Size = New Size(50, 25)
        jxnssTB2b.TabIndex = 386
        jxnssTB2b.TextAlignment = ContentAlignment.BottomCenter
        '
        'ARDSTB0b
        '
        ARDSTB0b.Cursor = Cursors.IBeam
        ARDSTB0b.FillColor = Color.White
        ARDSTB0b.Font = New Font("微软雅黑", 10.0!)
        ARDSTB0b.Location = New Point(305, 41)
        ARDSTB0b.Margin = New Padding(4, 5, 4, 5)
        ARDSTB0b.Maximum = 2147483647
        ARDSTB0b.Minimum = -2147483648
        ARDSTB0b.MinimumSize = New Size(1, 1)
        ARDSTB0b.Name = "ARDSTB0b"
        ARDSTB0b.Padding = New Padding(5)
        ARDSTB0b.ReadOnly = True
        ARDSTB0b.Size = New Size(50, 25)
        ARDSTB0b.TabIndex = 359
        ARDSTB0b.TextAlignment = ContentAlignment.BottomCenter
        '
        'jxnssTB2a
        '
        jxnssTB2a.Cursor = Cursors.IBeam
        jxnssTB2a.FillColor = Color.White
        jxnssTB2a.Font = New Font("微软雅黑", 10.0!)
        jxnssTB2a.Location = New Point(242, 193)
        jxnssTB2a.Margin = New Padding(4, 5, 4, 5)
        jxnssTB2a.Maximum = 2147483647
        jxnssTB2a.Minimum = -2147483648
        jxnssTB2a.MinimumSize = New Size(1, 1)
        jxnssTB2a.Name = "jxnssTB2a"
        jxnssTB2a.Padding = New Padding(5)
        jxnssTB2a.ReadOnly = True
        jxnssTB2a.Size = New Size(50, 25)
        jxnssTB2a.TabIndex = 385
        jxnssTB2a.TextAlignment = ContentAlignment.BottomCenter
        '
        'ARDSTB0a
        '
        ARDSTB0a.Cursor = Cursors.IBeam
        ARDSTB0a.FillColor = Color.White
        ARDSTB0a.Font = New Font("微软雅黑", 10.0!)
        ARDSTB0a.Location = New Point(242, 41)
        ARDSTB0a.Margin = New Padding(4, 5, 4, 5)
        ARDSTB0a.Maximum = 2147483647
        ARDSTB0a.Minimum = -2147483648
        ARDSTB0a.MinimumSize = New Size(1, 1)
        ARDSTB0a.Name = "ARDSTB0a"
        ARDSTB0a.Padding = New Padding(5)
        ARDSTB0a.ReadOnly = True
        ARDSTB0a.Size = New Size(50, 25)
        ARDSTB0a.TabIndex = 357
        ARDSTB0a.TextAlignment = ContentAlignment.BottomCenter
        '
        'UiLabel137
        '
        UiLabel137.AutoSize = True
        UiLabel137.Font = New Font("微软雅黑", 10.0!)
        UiLabel137.Location = New Point(55, 196)
        UiLabel137.Name = "UiLabel137"
        UiLabel137.Size = New Size(135, 20)
        UiLabel137.Style = UIStyle.Custom
        UiLabel137.TabIndex = 384
        UiLabel137.Text = "急性脑损伤意识评估"
        UiLabel137.TextAlign = ContentAlignment.MiddleLeft
        '
        'UiLabel110
        '
        UiLabel110.AutoSize = True
        UiLabel110.Font = New Font("微软雅黑", 10.0!)
        UiLabel110.Location = New Point(99, 41)
        UiLabel110.Name = "UiLabel110"
        UiLabel110.Size = New Size(47, 20)
        UiLabel110.Style = UIStyle.Custom
        UiLabel110.TabIndex = 358
        UiLabel110.Text = "ARDS"
        UiLabel110.TextAlign = ContentAlignment.MiddleLeft
        '
        'ARDSTB1b
        '
        ARDSTB1b.Cursor = Cursors.IBeam
        ARDSTB1b.FillColor = Color.White
        ARDSTB1b.Font = New Font("微软雅黑", 10.0!)
        ARDSTB1b.Location = New Point(305, 79)
        ARDSTB1b.Margin = New Padding(4, 5, 4, 5)
        ARDSTB1b.Maximum = 2147483647
        ARDSTB1b.Minimum = -2147483648
        ARDSTB1b.MinimumSize = New Size(1, 1)
        ARDSTB1b.Name = "ARDSTB1b"
        ARDSTB1b.Padding = New Padding(5)
        ARDSTB1b.ReadOnly = True
        ARDSTB1b.Size = New Size(50, 25)
        ARDSTB1b.TabIndex = 355
        ARDSTB1b.TextAlignment = ContentAlignment.BottomCenter
        '
        'ARDSTB2b
        '
        ARDSTB2b.Cursor = Cursors.IBeam
        ARDSTB2b.FillColor = Color.White
        ARDSTB2b.Font = New Font("微软雅黑", 10.0!)
        ARDSTB2b.Location = New Point(305, 117)
        ARDSTB2b.Margin = New Padding(4, 5, 4, 5)
        ARDSTB2b.Maximum = 2147483647
        ARDSTB2b.Minimum = -2147483648
        ARDSTB2b.MinimumSize = New Size(1, 1)
        ARDSTB2b.Name = "ARDSTB2b"
        ARDSTB2b.Padding = New Padding(5)
        ARDSTB2b.ReadOnly = True
        ARDSTB2b.Size = New Size(50, 25)
        ARDSTB2b.TabIndex = 356
        ARDSTB2b.TextAlignment = ContentAlignment.BottomCenter
        '
        'UiLabel39
        '
        UiLabel39.AutoSize = True
        UiLabel39.Font = New Font("微软雅黑", 10.0!)
        UiLabel39.Location = New Point(312, 7)
        UiLabel39.Name = "UiLabel39"
        UiLabel39.Size = New Size(35, 20)
        UiLabel39.Style = UIStyle.Custom
        UiLabel39.TabIndex = 352
        UiLabel39.Text = "率%"
        UiLabel39.TextAlign = ContentAlignment.MiddleLeft
        '
        'UiLabel40
        '
        UiLabel40.AutoSize = True
        UiLabel40.Font = New Font("微软雅黑", 10.0!)
        UiLabel40.Location = New Point(247, 7)
        UiLabel40.Name = "UiLabel40"
        UiLabel40.Size = New Size(37, 20)
        UiLabel40.Style = UIStyle.Custom
        UiLabel40.TabIndex = 351
        UiLabel40.Text = "人数"
        UiLabel40.TextAlign = ContentAlignment.MiddleLeft
        '
        'ARDSTB1a
        '
        ARDSTB1a.Cursor = Cursors.IBeam
        ARDSTB1a.FillColor = Color.White
        ARDSTB1a.Font = New Font("微软雅黑", 10.0!)
        ARDSTB1a.Location = New Point(242, 79)
        ARDSTB1a.Margin = New Padding(4, 5, 4, 5)
        ARDSTB1a.Maximum = 2147483647
        ARDSTB1a.Minimum = -2147483648
        ARDSTB1a.MinimumSize = New Size(1, 1)
        ARDSTB1a.Name = "ARDSTB1a"
        ARDSTB1a.Padding = New Padding(5)
        ARDSTB1a.ReadOnly = True
        ARDSTB1a.Size = New Size(50, 25)
        ARDSTB1a.TabIndex = 341
        ARDSTB1a.TextAlignment = ContentAlignment.BottomCenter
        '
        'ARDSTB2a
        '
        ARDSTB2a.Cursor = Cursors.IBeam
        ARDSTB2a.FillColor = Color.White
        ARDSTB2a.Font = New Font("微软雅黑", 10.0!)
        ARDSTB2a.Location = New Point(242, 117)
        ARDSTB2a.Margin = New Padding(4, 5, 4, 5)
        ARDSTB2a.Maximum = 2147483647
        ARDSTB2a.Minimum = -2147483648
        ARDSTB2a.MinimumSize = New Size(1, 1)
        ARDSTB2a.Name = "ARDSTB2a"
        ARDSTB2a.Padding = New Padding(5)
        ARDSTB2a.ReadOnly = True
        ARDSTB2a.Size = New Size(50, 25)
        ARDSTB2a.TabIndex = 342
        ARDSTB2a.TextAlignment = ContentAlignment.BottomCenter
        '
        'UiLabel41
        '
        UiLabel41.AutoSize = True
        UiLabel41.Font = New Font("微软雅黑", 10.0!)
        UiLabel41.Location = New Point(48, 117)
        UiLabel41.Name = "UiLabel41"
        UiLabel41.Size = New Size(149, 20)
        UiLabel41.Style = UIStyle.Custom
        UiLabel41.TabIndex = 344
        UiLabel41.Text = "俯卧位通气（中重度）"
        UiLabel41.TextAlign = ContentAlignment.MiddleLeft
        '
        'UiLabel104
        '
        UiLabel104.AutoSize = True
        UiLabel104.Font = New Font("微软雅黑", 10.0!)
        UiLabel104.Location = New Point(13, 79)
        UiLabel104.Name = "UiLabel104"
        UiLabel104.Size = New Size(219, 20)
        UiLabel104.Style = UIStyle.Custom
        UiLabel104.TabIndex = 343
        UiLabel104.Text = "小潮气量且限制平台压（中重度）"
        UiLabel104.TextAlign = ContentAlignment.MiddleLeft
        '
        'TabPage14
        '
        TabPage14.BackColor = Color.FromArgb(CByte(235), CByte(243), CByte(255))
        TabPage14.Controls.Add(UiLabel109)
        TabPage14.Controls.Add(YwyljgDGV)
        TabPage14.Controls.Add(UiLabel112)
        TabPage14.Controls.Add(cyksDGV)
        TabPage14.Controls.Add(RcyYwTB)
        TabPage14.Controls.Add(ryksDGV)
        TabPage14.Controls.Add(RcyPtTB)
        TabPage14.Controls.Add(UiLabel114)
        TabPage14.Controls.Add(RcyJzTB)
        TabPage14.Location = New Point(0, 40)
        TabPage14.Name = "TabPage14"
        TabPage14.Size = New Size(889, 324)
        TabPage14.TabIndex = 4
        TabPage14.Text = "入出科查询"
        '
        'UiLabel109
        '
        UiLabel109.AutoSize = True
        UiLabel109.Font = New Font("微软雅黑", 10.0!)
        UiLabel109.Location = New Point(784, 15)
        UiLabel109.Name = "UiLabel109"
        UiLabel109.Size = New Size(37, 20)
        UiLabel109.Style = UIStyle.Custom
        UiLabel109.TabIndex = 349
        UiLabel109.Text = "院外"
        UiLabel109.TextAlign = ContentAlignment.MiddleLeft
        '
        'YwyljgDGV
        '
        YwyljgDGV.AllowUserToAddRows = False
        YwyljgDGV.AllowUserToDeleteRows = False
        YwyljgDGV.AllowUserToResizeColumns = False
        YwyljgDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = Color.FromArgb(CByte(235), CByte(243), CByte(255))
        YwyljgDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        YwyljgDGV.BackgroundColor = Color.White
        YwyljgDGV.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = Color.FromArgb(CByte(80), CByte(160), CByte(255))
        DataGridViewCellStyle2.Font = New Font("微软雅黑", 10.0!)
        DataGridViewCellStyle2.ForeColor = Color.White
        DataGridViewCellStyle2.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = DataGridViewTriState.[True]
        YwyljgDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        YwyljgDGV.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = SystemColors.Window
        DataGridViewCellStyle3.Font = New Font("微软雅黑", 11.0!)
        DataGridViewCellStyle3.ForeColor = Color.FromArgb(CByte(48), CByte(48), CByte(48))
        DataGridViewCellStyle3.SelectionBackColor = Color.FromArgb(CByte(155), CByte(200), CByte(255))
        DataGridViewCellStyle3.SelectionForeColor = Color.FromArgb(CByte(48), CByte(48), CByte(48))
        DataGridViewCellStyle3.WrapMode = DataGridViewTriState.[False]
        YwyljgDGV.DefaultCellStyle = DataGridViewCellStyle3
        YwyljgDGV.EnableHeadersVisualStyles = False
        YwyljgDGV.Font = New Font("微软雅黑", 12.0!)
        YwyljgDGV.GridColor = Color.FromArgb(CByte(80), CByte(160), CByte(255))
        YwyljgDGV.Location = New Point(594, 46)
        YwyljgDGV.Name = "YwyljgDGV"
        DataGridViewCellStyle4.BackColor = Color.White
        YwyljgDGV.RowsDefaultCellStyle = DataGridViewCellStyle4
        YwyljgDGV.RowTemplate.Height = 29
        YwyljgDGV.SelectedIndex = -1
        YwyljgDGV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        YwyljgDGV.ShowGridLine = True
        YwyljgDGV.Size = New Size(288, 265)
        YwyljgDGV.Style = UIStyle.Custom
        YwyljgDGV.TabIndex = 343
        '
        'UiLabel112
        '
        UiLabel112.AutoSize = True
        UiLabel112.Font = New Font("微软雅黑", 10.0!)
        UiLabel112.Location = New Point(691, 15)
        UiLabel112.Name = "UiLabel112"
        UiLabel112.Size = New Size(37, 20)
        UiLabel112.Style = UIStyle.Custom
        UiLabel112.TabIndex = 348
        UiLabel112.Text = "普通"
        UiLabel112.TextAlign = ContentAlignment.MiddleLeft
        '
        'cyksDGV
        '
        cyksDGV.AllowUserToAddRows = False
        cyksDGV.AllowUserToDeleteRows = False
        cyksDGV.AllowUserToResizeColumns = False
        cyksDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = Color.FromArgb(CByte(235), CByte(243), CByte(255))
        cyksDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        cyksDGV.BackgroundColor = Color.White
        cyksDGV.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = Color.FromArgb(CByte(80), CByte(160), CByte(255))
        DataGridViewCellStyle6.Font = New Font("微软雅黑", 11.0!)
        DataGridViewCellStyle6.ForeColor = Color.White
        DataGridViewCellStyle6.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = DataGridViewTriState.[True]
        cyksDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        cyksDGV.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = SystemColors.Window
        DataGridViewCellStyle7.Font = New Font("微软雅黑", 11.0!)
        DataGridViewCellStyle7.ForeColor = Color.FromArgb(CByte(48), CByte(48), CByte(48))
        DataGridViewCellStyle7.SelectionBackColor = Color.FromArgb(CByte(155), CByte(200), CByte(255))
        DataGridViewCellStyle7.SelectionForeColor = Color.FromArgb(CByte(48), CByte(48), CByte(48))
        DataGridViewCellStyle7.WrapMode = DataGridViewTriState.[False]
        cyksDGV.DefaultCellStyle = DataGridViewCellStyle7
        cyksDGV.EnableHeadersVisualStyles = False
        cyksDGV.Font = New Font("微软雅黑", 12.0!)
        cyksDGV.GridColor = Color.FromArgb(CByte(80), CByte(160), CByte(255))
        cyksDGV.Location = New Point(301, 2)
        cyksDGV.Name = "cyksDGV"
        DataGridViewCellStyle8.BackColor = Color.White
        cyksDGV.RowsDefaultCellStyle = DataGridViewCellStyle8
        cyksDGV.RowTemplate.Height = 29
        cyksDGV.SelectedIndex = -1
        cyksDGV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        cyksDGV.ShowGridLine = True
        cyksDGV.Size = New Size(288, 309)
        cyksDGV.Style = UIStyle.Custom
        cyksDGV.TabIndex = 342
        '
        'RcyYwTB
        '
        RcyYwTB.Cursor = Cursors.IBeam
        RcyYwTB.FillColor = Color.White
        RcyYwTB.Font = New Font("微软雅黑", 10.0!)
        RcyYwTB.Location = New Point(824, 13)
        RcyYwTB.Margin = New Padding(4, 5, 4, 5)
        RcyYwTB.Maximum = 2147483647
        RcyYwTB.Minimum = -2147483648
        RcyYwTB.MinimumSize = New Size(1, 1)
        RcyYwTB.Name = "RcyYwTB"
        RcyYwTB.Padding = New Padding(5)
        RcyYwTB.ReadOnly = True
        RcyYwTB.RectColor = Color.FromArgb(CByte(140), CByte(140), CByte(140))
        RcyYwTB.Size = New Size(50, 25)
        RcyYwTB.Style = UIStyle.Gray
        RcyYwTB.TabIndex = 346
        RcyYwTB.TextAlignment = ContentAlignment.BottomCenter
        '
        'ryksDGV
        '
        ryksDGV.AllowUserToAddRows = False
        ryksDGV.AllowUserToDeleteRows = False
        ryksDGV.AllowUserToResizeColumns = False
        ryksDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = Color.FromArgb(CByte(235), CByte(243), CByte(255))
        ryksDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        ryksDGV.BackgroundColor = Color.White
        ryksDGV.ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Single
        DataGridViewCellStyle10.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = Color.FromArgb(CByte(80), CByte(160), CByte(255))
        DataGridViewCellStyle10.Font = New Font("微软雅黑", 10.0!)
        DataGridViewCellStyle10.ForeColor = Color.White
        DataGridViewCellStyle10.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = DataGridViewTriState.[True]
        ryksDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        ryksDGV.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = SystemColors.Window
        DataGridViewCellStyle11.Font = New Font("微软雅黑", 11.0!)
        DataGridViewCellStyle11.ForeColor = Color.FromArgb(CByte(48), CByte(48), CByte(48))
        DataGridViewCellStyle11.SelectionBackColor = Color.FromArgb(CByte(155), CByte(200), CByte(255))
        DataGridViewCellStyle11.SelectionForeColor = Color.FromArgb(CByte(48), CByte(48), CByte(48))
        DataGridViewCellStyle11.WrapMode = DataGridViewTriState.[False]
        ryksDGV.DefaultCellStyle = DataGridViewCellStyle11
        ryksDGV.EnableHeadersVisualStyles = False
        ryksDGV.Font = New Font("微软雅黑", 12.0!)
        ryksDGV.GridColor = Color.FromArgb(CByte(80), CByte(160), CByte(255))
        ryksDGV.Location = New Point(8, 2)
        ryksDGV.Name = "ryksDGV"
        DataGridViewCellStyle12.BackColor = Color.White
        ryksDGV.RowsDefaultCellStyle = DataGridViewCellStyle12
        ryksDGV.RowTemplate.Height = 29
        ryksDGV.SelectedIndex = -1
        ryksDGV.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ryksDGV.ShowGridLine = True
        ryksDGV.Size = New Size(288, 309)
        ryksDGV.Style = UIStyle.Custom
        ryksDGV.TabIndex = 341
        '
        'RcyPtTB
        '
        RcyPtTB.Cursor = Cursors.IBeam
        RcyPtTB.FillColor = Color.White
        RcyPtTB.Font = New Font("微软雅黑", 10.0!)
        RcyPtTB.Location = New Point(731, 13)
        RcyPtTB.Margin = New Padding(4, 5, 4, 5)
        RcyPtTB.Maximum = 2147483647
        RcyPtTB.Minimum = -2147483648
        RcyPtTB.MinimumSize = New Size(1, 1)
        RcyPtTB.Name = "RcyPtTB"
        RcyPtTB.Padding = New Padding(5)
        RcyPtTB.ReadOnly = True
    End Sub

End Class
End Namespace
