Namespace Sunny.UI.Demo
Partial Public Class 查询
    Inherits UIPage

    Private Sub InitializeComponentPart7()
        Me.rqfb10a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb10a.FillColor = System.Drawing.Color.White
        Me.rqfb10a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb10a.Location = New System.Drawing.Point(135, 193)
        Me.rqfb10a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb10a.Maximum = 2147483647.0R
        Me.rqfb10a.Minimum = -2147483648.0R
        Me.rqfb10a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb10a.Name = "rqfb10a"
        Me.rqfb10a.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb10a.ReadOnly = True
        Me.rqfb10a.Size = New System.Drawing.Size(50, 25)
        Me.rqfb10a.TabIndex = 347
        Me.rqfb10a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'rqfb7a
        '
        Me.rqfb7a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb7a.FillColor = System.Drawing.Color.White
        Me.rqfb7a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb7a.Location = New System.Drawing.Point(135, 79)
        Me.rqfb7a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb7a.Maximum = 2147483647.0R
        Me.rqfb7a.Minimum = -2147483648.0R
        Me.rqfb7a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb7a.Name = "rqfb7a"
        Me.rqfb7a.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb7a.ReadOnly = True
        Me.rqfb7a.Size = New System.Drawing.Size(50, 25)
        Me.rqfb7a.TabIndex = 341
        Me.rqfb7a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'rqfb8a
        '
        Me.rqfb8a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb8a.FillColor = System.Drawing.Color.White
        Me.rqfb8a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb8a.Location = New System.Drawing.Point(135, 117)
        Me.rqfb8a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb8a.Maximum = 2147483647.0R
        Me.rqfb8a.Minimum = -2147483648.0R
        Me.rqfb8a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb8a.Name = "rqfb8a"
        Me.rqfb8a.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb8a.ReadOnly = True
        Me.rqfb8a.Size = New System.Drawing.Size(50, 25)
        Me.rqfb8a.TabIndex = 342
        Me.rqfb8a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel51
        '
        Me.UiLabel51.AutoSize = True
        Me.UiLabel51.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel51.Location = New System.Drawing.Point(27, 195)
        Me.UiLabel51.Name = "UiLabel51"
        Me.UiLabel51.Size = New System.Drawing.Size(77, 20)
        Me.UiLabel51.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel51.TabIndex = 349
        Me.UiLabel51.Text = "年龄>80岁"
        Me.UiLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel52
        '
        Me.UiLabel52.AutoSize = True
        Me.UiLabel52.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel52.Location = New System.Drawing.Point(12, 119)
        Me.UiLabel52.Name = "UiLabel52"
        Me.UiLabel52.Size = New System.Drawing.Size(107, 20)
        Me.UiLabel52.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel52.TabIndex = 344
        Me.UiLabel52.Text = "61≤年龄＜71岁"
        Me.UiLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rqfb9a
        '
        Me.rqfb9a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb9a.FillColor = System.Drawing.Color.White
        Me.rqfb9a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb9a.Location = New System.Drawing.Point(135, 155)
        Me.rqfb9a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb9a.Maximum = 2147483647.0R
        Me.rqfb9a.Minimum = -2147483648.0R
        Me.rqfb9a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb9a.Name = "rqfb9a"
        Me.rqfb9a.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb9a.ReadOnly = True
        Me.rqfb9a.Size = New System.Drawing.Size(50, 25)
        Me.rqfb9a.TabIndex = 346
        Me.rqfb9a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel53
        '
        Me.UiLabel53.AutoSize = True
        Me.UiLabel53.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel53.Location = New System.Drawing.Point(12, 81)
        Me.UiLabel53.Name = "UiLabel53"
        Me.UiLabel53.Size = New System.Drawing.Size(107, 20)
        Me.UiLabel53.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel53.TabIndex = 343
        Me.UiLabel53.Text = "51≤年龄＜61岁"
        Me.UiLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel54
        '
        Me.UiLabel54.AutoSize = True
        Me.UiLabel54.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel54.Location = New System.Drawing.Point(14, 157)
        Me.UiLabel54.Name = "UiLabel54"
        Me.UiLabel54.Size = New System.Drawing.Size(103, 20)
        Me.UiLabel54.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel54.TabIndex = 345
        Me.UiLabel54.Text = "71≤年龄≤80岁"
        Me.UiLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rqfb6a
        '
        Me.rqfb6a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb6a.FillColor = System.Drawing.Color.White
        Me.rqfb6a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb6a.Location = New System.Drawing.Point(135, 41)
        Me.rqfb6a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb6a.Maximum = 2147483647.0R
        Me.rqfb6a.Minimum = -2147483648.0R
        Me.rqfb6a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb6a.Name = "rqfb6a"
        Me.rqfb6a.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb6a.ReadOnly = True
        Me.rqfb6a.Size = New System.Drawing.Size(50, 25)
        Me.rqfb6a.TabIndex = 340
        Me.rqfb6a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel55
        '
        Me.UiLabel55.AutoSize = True
        Me.UiLabel55.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel55.Location = New System.Drawing.Point(12, 43)
        Me.UiLabel55.Name = "UiLabel55"
        Me.UiLabel55.Size = New System.Drawing.Size(107, 20)
        Me.UiLabel55.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel55.TabIndex = 339
        Me.UiLabel55.Text = "41≤年龄＜51岁"
        Me.UiLabel55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox9
        '
        Me.UiGroupBox9.Controls.Add(Me.rqfb5b)
        Me.UiGroupBox9.Controls.Add(Me.rqfb2b)
        Me.UiGroupBox9.Controls.Add(Me.rqfb3b)
        Me.UiGroupBox9.Controls.Add(Me.rqfb4b)
        Me.UiGroupBox9.Controls.Add(Me.rqfb1b)
        Me.UiGroupBox9.Controls.Add(Me.UiLabel38)
        Me.UiGroupBox9.Controls.Add(Me.UiLabel43)
        Me.UiGroupBox9.Controls.Add(Me.rqfb5a)
        Me.UiGroupBox9.Controls.Add(Me.rqfb2a)
        Me.UiGroupBox9.Controls.Add(Me.rqfb3a)
        Me.UiGroupBox9.Controls.Add(Me.UiLabel44)
        Me.UiGroupBox9.Controls.Add(Me.UiLabel45)
        Me.UiGroupBox9.Controls.Add(Me.rqfb4a)
        Me.UiGroupBox9.Controls.Add(Me.UiLabel46)
        Me.UiGroupBox9.Controls.Add(Me.UiLabel47)
        Me.UiGroupBox9.Controls.Add(Me.rqfb1a)
        Me.UiGroupBox9.Controls.Add(Me.UiLabel48)
        Me.UiGroupBox9.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiGroupBox9.Location = New System.Drawing.Point(2, 2)
        Me.UiGroupBox9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox9.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox9.Name = "UiGroupBox9"
        Me.UiGroupBox9.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox9.Size = New System.Drawing.Size(263, 231)
        Me.UiGroupBox9.TabIndex = 338
        Me.UiGroupBox9.Text = "人群分布"
        '
        'rqfb5b
        '
        Me.rqfb5b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb5b.FillColor = System.Drawing.Color.White
        Me.rqfb5b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb5b.Location = New System.Drawing.Point(198, 193)
        Me.rqfb5b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb5b.Maximum = 2147483647.0R
        Me.rqfb5b.Minimum = -2147483648.0R
        Me.rqfb5b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb5b.Name = "rqfb5b"
        Me.rqfb5b.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb5b.ReadOnly = True
        Me.rqfb5b.Size = New System.Drawing.Size(50, 25)
        Me.rqfb5b.TabIndex = 358
        Me.rqfb5b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'rqfb2b
        '
        Me.rqfb2b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb2b.FillColor = System.Drawing.Color.White
        Me.rqfb2b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb2b.Location = New System.Drawing.Point(198, 79)
        Me.rqfb2b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb2b.Maximum = 2147483647.0R
        Me.rqfb2b.Minimum = -2147483648.0R
        Me.rqfb2b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb2b.Name = "rqfb2b"
        Me.rqfb2b.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb2b.ReadOnly = True
        Me.rqfb2b.Size = New System.Drawing.Size(50, 25)
        Me.rqfb2b.TabIndex = 355
        Me.rqfb2b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'rqfb3b
        '
        Me.rqfb3b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb3b.FillColor = System.Drawing.Color.White
        Me.rqfb3b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb3b.Location = New System.Drawing.Point(198, 117)
        Me.rqfb3b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb3b.Maximum = 2147483647.0R
        Me.rqfb3b.Minimum = -2147483648.0R
        Me.rqfb3b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb3b.Name = "rqfb3b"
        Me.rqfb3b.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb3b.ReadOnly = True
        Me.rqfb3b.Size = New System.Drawing.Size(50, 25)
        Me.rqfb3b.TabIndex = 356
        Me.rqfb3b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'rqfb4b
        '
        Me.rqfb4b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb4b.FillColor = System.Drawing.Color.White
        Me.rqfb4b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb4b.Location = New System.Drawing.Point(198, 155)
        Me.rqfb4b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb4b.Maximum = 2147483647.0R
        Me.rqfb4b.Minimum = -2147483648.0R
        Me.rqfb4b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb4b.Name = "rqfb4b"
        Me.rqfb4b.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb4b.ReadOnly = True
        Me.rqfb4b.Size = New System.Drawing.Size(50, 25)
        Me.rqfb4b.TabIndex = 357
        Me.rqfb4b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'rqfb1b
        '
        Me.rqfb1b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb1b.FillColor = System.Drawing.Color.White
        Me.rqfb1b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb1b.Location = New System.Drawing.Point(198, 41)
        Me.rqfb1b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb1b.Maximum = 2147483647.0R
        Me.rqfb1b.Minimum = -2147483648.0R
        Me.rqfb1b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb1b.Name = "rqfb1b"
        Me.rqfb1b.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb1b.ReadOnly = True
        Me.rqfb1b.Size = New System.Drawing.Size(50, 25)
        Me.rqfb1b.TabIndex = 354
        Me.rqfb1b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel38
        '
        Me.UiLabel38.AutoSize = True
        Me.UiLabel38.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel38.Location = New System.Drawing.Point(190, 6)
        Me.UiLabel38.Name = "UiLabel38"
        Me.UiLabel38.Size = New System.Drawing.Size(63, 20)
        Me.UiLabel38.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel38.TabIndex = 352
        Me.UiLabel38.Text = "收治率%"
        Me.UiLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel43
        '
        Me.UiLabel43.AutoSize = True
        Me.UiLabel43.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel43.Location = New System.Drawing.Point(141, 6)
        Me.UiLabel43.Name = "UiLabel43"
        Me.UiLabel43.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel43.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel43.TabIndex = 351
        Me.UiLabel43.Text = "人数"
        Me.UiLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rqfb5a
        '
        Me.rqfb5a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb5a.FillColor = System.Drawing.Color.White
        Me.rqfb5a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb5a.Location = New System.Drawing.Point(135, 193)
        Me.rqfb5a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb5a.Maximum = 2147483647.0R
        Me.rqfb5a.Minimum = -2147483648.0R
        Me.rqfb5a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb5a.Name = "rqfb5a"
        Me.rqfb5a.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb5a.ReadOnly = True
        Me.rqfb5a.Size = New System.Drawing.Size(50, 25)
        Me.rqfb5a.TabIndex = 347
        Me.rqfb5a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'rqfb2a
        '
        Me.rqfb2a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb2a.FillColor = System.Drawing.Color.White
        Me.rqfb2a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb2a.Location = New System.Drawing.Point(135, 79)
        Me.rqfb2a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb2a.Maximum = 2147483647.0R
        Me.rqfb2a.Minimum = -2147483648.0R
        Me.rqfb2a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb2a.Name = "rqfb2a"
        Me.rqfb2a.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb2a.ReadOnly = True
        Me.rqfb2a.Size = New System.Drawing.Size(50, 25)
        Me.rqfb2a.TabIndex = 341
        Me.rqfb2a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'rqfb3a
        '
        Me.rqfb3a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb3a.FillColor = System.Drawing.Color.White
        Me.rqfb3a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb3a.Location = New System.Drawing.Point(135, 117)
        Me.rqfb3a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb3a.Maximum = 2147483647.0R
        Me.rqfb3a.Minimum = -2147483648.0R
        Me.rqfb3a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb3a.Name = "rqfb3a"
        Me.rqfb3a.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb3a.ReadOnly = True
        Me.rqfb3a.Size = New System.Drawing.Size(50, 25)
        Me.rqfb3a.TabIndex = 342
        Me.rqfb3a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel44
        '
        Me.UiLabel44.AutoSize = True
        Me.UiLabel44.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel44.Location = New System.Drawing.Point(14, 195)
        Me.UiLabel44.Name = "UiLabel44"
        Me.UiLabel44.Size = New System.Drawing.Size(107, 20)
        Me.UiLabel44.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel44.TabIndex = 349
        Me.UiLabel44.Text = "31≤年龄＜41岁"
        Me.UiLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel45
        '
        Me.UiLabel45.AutoSize = True
        Me.UiLabel45.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel45.Location = New System.Drawing.Point(29, 119)
        Me.UiLabel45.Name = "UiLabel45"
        Me.UiLabel45.Size = New System.Drawing.Size(77, 20)
        Me.UiLabel45.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel45.TabIndex = 344
        Me.UiLabel45.Text = "年龄<18岁"
        Me.UiLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rqfb4a
        '
        Me.rqfb4a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb4a.FillColor = System.Drawing.Color.White
        Me.rqfb4a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb4a.Location = New System.Drawing.Point(135, 155)
        Me.rqfb4a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb4a.Maximum = 2147483647.0R
        Me.rqfb4a.Minimum = -2147483648.0R
        Me.rqfb4a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb4a.Name = "rqfb4a"
        Me.rqfb4a.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb4a.ReadOnly = True
        Me.rqfb4a.Size = New System.Drawing.Size(50, 25)
        Me.rqfb4a.TabIndex = 346
        Me.rqfb4a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel46
        '
        Me.UiLabel46.AutoSize = True
        Me.UiLabel46.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel46.Location = New System.Drawing.Point(56, 81)
        Me.UiLabel46.Name = "UiLabel46"
        Me.UiLabel46.Size = New System.Drawing.Size(23, 20)
        Me.UiLabel46.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel46.TabIndex = 343
        Me.UiLabel46.Text = "女"
        Me.UiLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel47
        '
        Me.UiLabel47.AutoSize = True
        Me.UiLabel47.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel47.Location = New System.Drawing.Point(14, 157)
        Me.UiLabel47.Name = "UiLabel47"
        Me.UiLabel47.Size = New System.Drawing.Size(107, 20)
        Me.UiLabel47.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel47.TabIndex = 345
        Me.UiLabel47.Text = "18≤年龄＜31岁"
        Me.UiLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rqfb1a
        '
        Me.rqfb1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb1a.FillColor = System.Drawing.Color.White
        Me.rqfb1a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb1a.Location = New System.Drawing.Point(135, 41)
        Me.rqfb1a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb1a.Maximum = 2147483647.0R
        Me.rqfb1a.Minimum = -2147483648.0R
        Me.rqfb1a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb1a.Name = "rqfb1a"
        Me.rqfb1a.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb1a.ReadOnly = True
        Me.rqfb1a.Size = New System.Drawing.Size(50, 25)
        Me.rqfb1a.TabIndex = 340
        Me.rqfb1a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel48
        '
        Me.UiLabel48.AutoSize = True
        Me.UiLabel48.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel48.Location = New System.Drawing.Point(56, 43)
        Me.UiLabel48.Name = "UiLabel48"
        Me.UiLabel48.Size = New System.Drawing.Size(23, 20)
        Me.UiLabel48.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel48.TabIndex = 339
        Me.UiLabel48.Text = "男"
        Me.UiLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grxxkb
        '
        Me.grxxkb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.grxxkb.FillColor = System.Drawing.Color.White
        Me.grxxkb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.grxxkb.Location = New System.Drawing.Point(257, 12)
        Me.grxxkb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grxxkb.Maximum = 2147483647.0R
        Me.grxxkb.Minimum = -2147483648.0R
        Me.grxxkb.MinimumSize = New System.Drawing.Size(1, 1)
        Me.grxxkb.Name = "grxxkb"
        Me.grxxkb.Padding = New System.Windows.Forms.Padding(5)
        Me.grxxkb.ReadOnly = True
        Me.grxxkb.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.grxxkb.Size = New System.Drawing.Size(50, 25)
        Me.grxxkb.Style = Sunny.UI.UIStyle.Gray
        Me.grxxkb.TabIndex = 330
        Me.grxxkb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel27
        '
        Me.UiLabel27.AutoSize = True
        Me.UiLabel27.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel27.Location = New System.Drawing.Point(102, 14)
        Me.UiLabel27.Name = "UiLabel27"
        Me.UiLabel27.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel27.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel27.TabIndex = 329
        Me.UiLabel27.Text = "人数"
        Me.UiLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grxxka
        '
        Me.grxxka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.grxxka.FillColor = System.Drawing.Color.White
        Me.grxxka.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.grxxka.Location = New System.Drawing.Point(150, 12)
        Me.grxxka.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.grxxka.Maximum = 2147483647.0R
        Me.grxxka.Minimum = -2147483648.0R
        Me.grxxka.MinimumSize = New System.Drawing.Size(1, 1)
        Me.grxxka.Name = "grxxka"
        Me.grxxka.Padding = New System.Windows.Forms.Padding(5)
        Me.grxxka.ReadOnly = True
        Me.grxxka.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.grxxka.Size = New System.Drawing.Size(50, 25)
        Me.grxxka.Style = Sunny.UI.UIStyle.Gray
        Me.grxxka.TabIndex = 328
        Me.grxxka.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel26
        '
        Me.UiLabel26.AutoSize = True
        Me.UiLabel26.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel26.Location = New System.Drawing.Point(45, 14)
        Me.UiLabel26.Name = "UiLabel26"
        Me.UiLabel26.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel26.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel26.TabIndex = 327
        Me.UiLabel26.Text = "总计"
        Me.UiLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.UiLabel132)
        Me.TabPage7.Controls.Add(Me.UiLabel133)
        Me.TabPage7.Controls.Add(Me.UiLabel134)
        Me.TabPage7.Controls.Add(Me.UiTabControl4)
        Me.TabPage7.Controls.Add(Me.VTErsTBb)
        Me.TabPage7.Controls.Add(Me.VTErsTBa)
        Me.TabPage7.Controls.Add(Me.PErsTBb)
        Me.TabPage7.Controls.Add(Me.DVTrsTBb)
        Me.TabPage7.Controls.Add(Me.PErsTBa)
        Me.TabPage7.Controls.Add(Me.DVTrsTBa)
        Me.TabPage7.Location = New System.Drawing.Point(0, 40)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(889, 324)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "VTE"
        '
        'UiLabel132
        '
        Me.UiLabel132.AutoSize = True
        Me.UiLabel132.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel132.Location = New System.Drawing.Point(398, 14)
        Me.UiLabel132.Name = "UiLabel132"
        Me.UiLabel132.Size = New System.Drawing.Size(26, 20)
        Me.UiLabel132.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel132.TabIndex = 352
        Me.UiLabel132.Text = "PE"
        Me.UiLabel132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel133
        '
        Me.UiLabel133.AutoSize = True
        Me.UiLabel133.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel133.Location = New System.Drawing.Point(232, 14)
        Me.UiLabel133.Name = "UiLabel133"
        Me.UiLabel133.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel133.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel133.TabIndex = 349
        Me.UiLabel133.Text = "DVT"
        Me.UiLabel133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel134
        '
        Me.UiLabel134.AutoSize = True
        Me.UiLabel134.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel134.Location = New System.Drawing.Point(57, 14)
        Me.UiLabel134.Name = "UiLabel134"
        Me.UiLabel134.Size = New System.Drawing.Size(34, 20)
        Me.UiLabel134.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel134.TabIndex = 346
        Me.UiLabel134.Text = "VTE"
        Me.UiLabel134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiTabControl4
        '
        Me.UiTabControl4.Controls.Add(Me.TabPage8)
        Me.UiTabControl4.Controls.Add(Me.TabPage9)
        Me.UiTabControl4.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.UiTabControl4.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.UiTabControl4.ItemSize = New System.Drawing.Size(130, 32)
        Me.UiTabControl4.Location = New System.Drawing.Point(0, 47)
        Me.UiTabControl4.MenuStyle = Sunny.UI.UIMenuStyle.Custom
        Me.UiTabControl4.Name = "UiTabControl4"
        Me.UiTabControl4.SelectedIndex = 0
        Me.UiTabControl4.Size = New System.Drawing.Size(889, 274)
        Me.UiTabControl4.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.UiTabControl4.TabBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.UiTabControl4.TabIndex = 340
        Me.UiTabControl4.TabSelectedColor = System.Drawing.SystemColors.ButtonHighlight
        Me.UiTabControl4.TabUnSelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage8.Controls.Add(Me.UiGroupBox25)
        Me.TabPage8.Controls.Add(Me.UiGroupBox26)
        Me.TabPage8.Location = New System.Drawing.Point(0, 32)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(889, 242)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "评估/预防"
        '
        'UiGroupBox25
        '
        Me.UiGroupBox25.Controls.Add(Me.UiLabel111)
        Me.UiGroupBox25.Controls.Add(Me.yf7TBa)
        Me.UiGroupBox25.Controls.Add(Me.yf7TBb)
        Me.UiGroupBox25.Controls.Add(Me.UiLabel118)
        Me.UiGroupBox25.Controls.Add(Me.yf4TBa)
        Me.UiGroupBox25.Controls.Add(Me.UiLabel119)
        Me.UiGroupBox25.Controls.Add(Me.yf5TBa)
        Me.UiGroupBox25.Controls.Add(Me.yf4TBb)
        Me.UiGroupBox25.Controls.Add(Me.UiLabel120)
        Me.UiGroupBox25.Controls.Add(Me.yf6TBa)
        Me.UiGroupBox25.Controls.Add(Me.yf5TBb)
        Me.UiGroupBox25.Controls.Add(Me.yf6TBb)
        Me.UiGroupBox25.Controls.Add(Me.UiLabel121)
        Me.UiGroupBox25.Controls.Add(Me.yf0TBa)
        Me.UiGroupBox25.Controls.Add(Me.yf0TBb)
        Me.UiGroupBox25.Controls.Add(Me.UiLabel122)
        Me.UiGroupBox25.Controls.Add(Me.yf1TBa)
        Me.UiGroupBox25.Controls.Add(Me.UiLabel123)
        Me.UiGroupBox25.Controls.Add(Me.yf2TBa)
        Me.UiGroupBox25.Controls.Add(Me.yf1TBb)
        Me.UiGroupBox25.Controls.Add(Me.UiLabel124)
        Me.UiGroupBox25.Controls.Add(Me.yf3TBa)
        Me.UiGroupBox25.Controls.Add(Me.yf2TBb)
        Me.UiGroupBox25.Controls.Add(Me.yf3TBb)
        Me.UiGroupBox25.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox25.Location = New System.Drawing.Point(387, 2)
        Me.UiGroupBox25.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox25.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox25.Name = "UiGroupBox25"
        Me.UiGroupBox25.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox25.Size = New System.Drawing.Size(429, 235)
        Me.UiGroupBox25.TabIndex = 388
        Me.UiGroupBox25.Text = "预防"
        '
        'UiLabel111
        '
        Me.UiLabel111.AutoSize = True
        Me.UiLabel111.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel111.Location = New System.Drawing.Point(20, 199)
        Me.UiLabel111.Name = "UiLabel111"
        Me.UiLabel111.Size = New System.Drawing.Size(113, 20)
        Me.UiLabel111.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel111.TabIndex = 384
        Me.UiLabel111.Text = "基础+物理+药物"
        Me.UiLabel111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'yf7TBa
        '
        Me.yf7TBa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yf7TBa.FillColor = System.Drawing.Color.White
        Me.yf7TBa.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.yf7TBa.Location = New System.Drawing.Point(140, 197)
        Me.yf7TBa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yf7TBa.Maximum = 2147483647.0R
        Me.yf7TBa.Minimum = -2147483648.0R
        Me.yf7TBa.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yf7TBa.Name = "yf7TBa"
        Me.yf7TBa.Padding = New System.Windows.Forms.Padding(5)
        Me.yf7TBa.ReadOnly = True
        Me.yf7TBa.Size = New System.Drawing.Size(50, 25)
        Me.yf7TBa.TabIndex = 385
        Me.yf7TBa.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.yf7TBa.Watermark = ""
        '
        'yf7TBb
        '
        Me.yf7TBb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yf7TBb.FillColor = System.Drawing.Color.White
        Me.yf7TBb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.yf7TBb.Location = New System.Drawing.Point(202, 197)
        Me.yf7TBb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yf7TBb.Maximum = 2147483647.0R
        Me.yf7TBb.Minimum = -2147483648.0R
        Me.yf7TBb.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yf7TBb.Name = "yf7TBb"
        Me.yf7TBb.Padding = New System.Windows.Forms.Padding(5)
        Me.yf7TBb.ReadOnly = True
        Me.yf7TBb.Size = New System.Drawing.Size(50, 25)
        Me.yf7TBb.TabIndex = 386
        Me.yf7TBb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.yf7TBb.Watermark = ""
        '
        'UiLabel118
        '
        Me.UiLabel118.AutoSize = True
        Me.UiLabel118.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel118.Location = New System.Drawing.Point(20, 119)
        Me.UiLabel118.Name = "UiLabel118"
        Me.UiLabel118.Size = New System.Drawing.Size(75, 20)
        Me.UiLabel118.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel118.TabIndex = 381
        Me.UiLabel118.Text = "基础+物理"
        Me.UiLabel118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'yf4TBa
        '
        Me.yf4TBa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yf4TBa.FillColor = System.Drawing.Color.White
        Me.yf4TBa.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.yf4TBa.Location = New System.Drawing.Point(102, 116)
        Me.yf4TBa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yf4TBa.Maximum = 2147483647.0R
        Me.yf4TBa.Minimum = -2147483648.0R
        Me.yf4TBa.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yf4TBa.Name = "yf4TBa"
        Me.yf4TBa.Padding = New System.Windows.Forms.Padding(5)
        Me.yf4TBa.ReadOnly = True
        Me.yf4TBa.Size = New System.Drawing.Size(50, 25)
        Me.yf4TBa.TabIndex = 382
        Me.yf4TBa.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.yf4TBa.Watermark = ""
        '
        'UiLabel119
        '
        Me.UiLabel119.AutoSize = True
        Me.UiLabel119.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel119.Location = New System.Drawing.Point(225, 118)
        Me.UiLabel119.Name = "UiLabel119"
        Me.UiLabel119.Size = New System.Drawing.Size(75, 20)
        Me.UiLabel119.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel119.TabIndex = 375
        Me.UiLabel119.Text = "基础+药物"
        Me.UiLabel119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'yf5TBa
        '
        Me.yf5TBa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yf5TBa.FillColor = System.Drawing.Color.White
        Me.yf5TBa.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.yf5TBa.Location = New System.Drawing.Point(306, 118)
        Me.yf5TBa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yf5TBa.Maximum = 2147483647.0R
        Me.yf5TBa.Minimum = -2147483648.0R
        Me.yf5TBa.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yf5TBa.Name = "yf5TBa"
        Me.yf5TBa.Padding = New System.Windows.Forms.Padding(5)
        Me.yf5TBa.ReadOnly = True
        Me.yf5TBa.Size = New System.Drawing.Size(50, 25)
        Me.yf5TBa.TabIndex = 377
        Me.yf5TBa.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.yf5TBa.Watermark = ""
        '
        'yf4TBb
        '
        Me.yf4TBb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yf4TBb.FillColor = System.Drawing.Color.White
        Me.yf4TBb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.yf4TBb.Location = New System.Drawing.Point(158, 116)
        Me.yf4TBb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yf4TBb.Maximum = 2147483647.0R
        Me.yf4TBb.Minimum = -2147483648.0R
        Me.yf4TBb.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yf4TBb.Name = "yf4TBb"
        Me.yf4TBb.Padding = New System.Windows.Forms.Padding(5)
        Me.yf4TBb.ReadOnly = True
        Me.yf4TBb.Size = New System.Drawing.Size(50, 25)
        Me.yf4TBb.TabIndex = 383
        Me.yf4TBb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.yf4TBb.Watermark = ""
        '
        'UiLabel120
        '
        Me.UiLabel120.AutoSize = True
        Me.UiLabel120.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel120.Location = New System.Drawing.Point(20, 159)
        Me.UiLabel120.Name = "UiLabel120"
        Me.UiLabel120.Size = New System.Drawing.Size(75, 20)
        Me.UiLabel120.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel120.TabIndex = 376
        Me.UiLabel120.Text = "物理+药物"
        Me.UiLabel120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'yf6TBa
        '
        Me.yf6TBa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yf6TBa.FillColor = System.Drawing.Color.White
        Me.yf6TBa.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.yf6TBa.Location = New System.Drawing.Point(102, 157)
        Me.yf6TBa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yf6TBa.Maximum = 2147483647.0R
        Me.yf6TBa.Minimum = -2147483648.0R
        Me.yf6TBa.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yf6TBa.Name = "yf6TBa"
        Me.yf6TBa.Padding = New System.Windows.Forms.Padding(5)
        Me.yf6TBa.ReadOnly = True
        Me.yf6TBa.Size = New System.Drawing.Size(50, 25)
        Me.yf6TBa.TabIndex = 378
        Me.yf6TBa.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.yf6TBa.Watermark = ""
        '
        'yf5TBb
        '
        Me.yf5TBb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yf5TBb.FillColor = System.Drawing.Color.White
        Me.yf5TBb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.yf5TBb.Location = New System.Drawing.Point(363, 118)
        Me.yf5TBb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yf5TBb.Maximum = 2147483647.0R
        Me.yf5TBb.Minimum = -2147483648.0R
        Me.yf5TBb.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yf5TBb.Name = "yf5TBb"
        Me.yf5TBb.Padding = New System.Windows.Forms.Padding(5)
        Me.yf5TBb.ReadOnly = True
        Me.yf5TBb.Size = New System.Drawing.Size(50, 25)
        Me.yf5TBb.TabIndex = 379
        Me.yf5TBb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.yf5TBb.Watermark = ""
        '
        'yf6TBb
        '
        Me.yf6TBb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yf6TBb.FillColor = System.Drawing.Color.White
        Me.yf6TBb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.yf6TBb.Location = New System.Drawing.Point(158, 157)
        Me.yf6TBb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yf6TBb.Maximum = 2147483647.0R
        Me.yf6TBb.Minimum = -2147483648.0R
        Me.yf6TBb.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yf6TBb.Name = "yf6TBb"
        Me.yf6TBb.Padding = New System.Windows.Forms.Padding(5)
        Me.yf6TBb.ReadOnly = True
        Me.yf6TBb.Size = New System.Drawing.Size(50, 25)
        Me.yf6TBb.TabIndex = 380
        Me.yf6TBb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.yf6TBb.Watermark = ""
        '
        'UiLabel121
        '
        Me.UiLabel121.AutoSize = True
        Me.UiLabel121.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel121.Location = New System.Drawing.Point(39, 37)
        Me.UiLabel121.Name = "UiLabel121"
        Me.UiLabel121.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel121.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel121.TabIndex = 339
        Me.UiLabel121.Text = "预防"
        Me.UiLabel121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'yf0TBa
        '
        Me.yf0TBa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yf0TBa.FillColor = System.Drawing.Color.White
        Me.yf0TBa.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.yf0TBa.Location = New System.Drawing.Point(102, 35)
        Me.yf0TBa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yf0TBa.Maximum = 2147483647.0R
        Me.yf0TBa.Minimum = -2147483648.0R
        Me.yf0TBa.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yf0TBa.Name = "yf0TBa"
        Me.yf0TBa.Padding = New System.Windows.Forms.Padding(5)
        Me.yf0TBa.ReadOnly = True
        Me.yf0TBa.Size = New System.Drawing.Size(50, 25)
        Me.yf0TBa.TabIndex = 341
        Me.yf0TBa.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.yf0TBa.Watermark = ""
        '
        'yf0TBb
        '
        Me.yf0TBb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yf0TBb.FillColor = System.Drawing.Color.White
        Me.yf0TBb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.yf0TBb.Location = New System.Drawing.Point(158, 35)
        Me.yf0TBb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yf0TBb.Maximum = 2147483647.0R
        Me.yf0TBb.Minimum = -2147483648.0R
        Me.yf0TBb.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yf0TBb.Name = "yf0TBb"
        Me.yf0TBb.Padding = New System.Windows.Forms.Padding(5)
        Me.yf0TBb.ReadOnly = True
        Me.yf0TBb.Size = New System.Drawing.Size(50, 25)
        Me.yf0TBb.TabIndex = 355
        Me.yf0TBb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.yf0TBb.Watermark = ""
        '
        'UiLabel122
        '
        Me.UiLabel122.AutoSize = True
        Me.UiLabel122.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel122.Location = New System.Drawing.Point(244, 37)
        Me.UiLabel122.Name = "UiLabel122"
        Me.UiLabel122.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel122.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel122.TabIndex = 372
        Me.UiLabel122.Text = "基础"
        Me.UiLabel122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'yf1TBa
        '
        Me.yf1TBa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.yf1TBa.FillColor = System.Drawing.Color.White
        Me.yf1TBa.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.yf1TBa.Location = New System.Drawing.Point(307, 35)
        Me.yf1TBa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.yf1TBa.Maximum = 2147483647.0R
        Me.yf1TBa.Minimum = -2147483648.0R
        Me.yf1TBa.MinimumSize = New System.Drawing.Size(1, 1)
        Me.yf1TBa.Name = "yf1TBa"
        Me.yf1TBa.Padding = New System.Windows.Forms.Padding(5)
        Me.yf1TBa.ReadOnly = True
        Me.yf1TBa.Size = New System.Drawing.Size(50, 25)
        Me.yf1TBa.TabIndex = 373
        Me.yf1TBa.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.yf1TBa.Watermark = ""
        '
        'UiLabel123
        '
        Me.UiLabel123.AutoSize = True
        Me.UiLabel123.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel123.Location = New System.Drawing.Point(39, 79)
        Me.UiLabel123.Name = "UiLabel123"
        Me.UiLabel123.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel123.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel123.TabIndex = 356
        Me.UiLabel123.Text = "物理"
        Me.UiLabel123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'yf2TBa
        '
        Me.yf2TBa.Cursor = System.Windows.Forms.Cursors.IBeam
    End Sub

End Class
End Namespace
