Namespace Sunny.UI.Demo
Partial Class 查询
    Inherits UIPage
    Private Sub InitializeComponentPart4()
        Me.UiGroupBox16.Controls.Add(Me.zbj10b)
        Me.UiGroupBox16.Controls.Add(Me.zbj7b)
        Me.UiGroupBox16.Controls.Add(Me.zbj8b)
        Me.UiGroupBox16.Controls.Add(Me.zbj9b)
        Me.UiGroupBox16.Controls.Add(Me.zbj6b)
        Me.UiGroupBox16.Controls.Add(Me.UiLabel90)
        Me.UiGroupBox16.Controls.Add(Me.UiLabel91)
        Me.UiGroupBox16.Controls.Add(Me.zbj10a)
        Me.UiGroupBox16.Controls.Add(Me.zbj7a)
        Me.UiGroupBox16.Controls.Add(Me.zbj8a)
        Me.UiGroupBox16.Controls.Add(Me.zbj10L)
        Me.UiGroupBox16.Controls.Add(Me.zbj8L)
        Me.UiGroupBox16.Controls.Add(Me.zbj9a)
        Me.UiGroupBox16.Controls.Add(Me.zbj7L)
        Me.UiGroupBox16.Controls.Add(Me.zbj9L)
        Me.UiGroupBox16.Controls.Add(Me.zbj6a)
        Me.UiGroupBox16.Controls.Add(Me.zbj6L)
        Me.UiGroupBox16.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiGroupBox16.Location = New System.Drawing.Point(271, 2)
        Me.UiGroupBox16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox16.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox16.Name = "UiGroupBox16"
        Me.UiGroupBox16.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox16.Size = New System.Drawing.Size(261, 231)
        Me.UiGroupBox16.TabIndex = 339
        Me.UiGroupBox16.Text = Nothing
        '
        'zbj10b
        '
        Me.zbj10b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj10b.FillColor = System.Drawing.Color.White
        Me.zbj10b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj10b.Location = New System.Drawing.Point(198, 193)
        Me.zbj10b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj10b.Maximum = 2147483647.0R
        Me.zbj10b.Minimum = -2147483648.0R
        Me.zbj10b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj10b.Name = "zbj10b"
        Me.zbj10b.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj10b.ReadOnly = True
        Me.zbj10b.Size = New System.Drawing.Size(50, 25)
        Me.zbj10b.TabIndex = 358
        Me.zbj10b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj7b
        '
        Me.zbj7b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj7b.FillColor = System.Drawing.Color.White
        Me.zbj7b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj7b.Location = New System.Drawing.Point(198, 79)
        Me.zbj7b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj7b.Maximum = 2147483647.0R
        Me.zbj7b.Minimum = -2147483648.0R
        Me.zbj7b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj7b.Name = "zbj7b"
        Me.zbj7b.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj7b.ReadOnly = True
        Me.zbj7b.Size = New System.Drawing.Size(50, 25)
        Me.zbj7b.TabIndex = 355
        Me.zbj7b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj8b
        '
        Me.zbj8b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj8b.FillColor = System.Drawing.Color.White
        Me.zbj8b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj8b.Location = New System.Drawing.Point(198, 117)
        Me.zbj8b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj8b.Maximum = 2147483647.0R
        Me.zbj8b.Minimum = -2147483648.0R
        Me.zbj8b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj8b.Name = "zbj8b"
        Me.zbj8b.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj8b.ReadOnly = True
        Me.zbj8b.Size = New System.Drawing.Size(50, 25)
        Me.zbj8b.TabIndex = 356
        Me.zbj8b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj9b
        '
        Me.zbj9b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj9b.FillColor = System.Drawing.Color.White
        Me.zbj9b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj9b.Location = New System.Drawing.Point(198, 155)
        Me.zbj9b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj9b.Maximum = 2147483647.0R
        Me.zbj9b.Minimum = -2147483648.0R
        Me.zbj9b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj9b.Name = "zbj9b"
        Me.zbj9b.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj9b.ReadOnly = True
        Me.zbj9b.Size = New System.Drawing.Size(50, 25)
        Me.zbj9b.TabIndex = 357
        Me.zbj9b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj6b
        '
        Me.zbj6b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj6b.FillColor = System.Drawing.Color.White
        Me.zbj6b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj6b.Location = New System.Drawing.Point(198, 41)
        Me.zbj6b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj6b.Maximum = 2147483647.0R
        Me.zbj6b.Minimum = -2147483648.0R
        Me.zbj6b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj6b.Name = "zbj6b"
        Me.zbj6b.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj6b.ReadOnly = True
        Me.zbj6b.Size = New System.Drawing.Size(50, 25)
        Me.zbj6b.TabIndex = 354
        Me.zbj6b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel90
        '
        Me.UiLabel90.AutoSize = True
        Me.UiLabel90.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel90.Location = New System.Drawing.Point(206, 6)
        Me.UiLabel90.Name = "UiLabel90"
        Me.UiLabel90.Size = New System.Drawing.Size(35, 20)
        Me.UiLabel90.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel90.TabIndex = 352
        Me.UiLabel90.Text = "率%"
        Me.UiLabel90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel91
        '
        Me.UiLabel91.AutoSize = True
        Me.UiLabel91.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel91.Location = New System.Drawing.Point(141, 6)
        Me.UiLabel91.Name = "UiLabel91"
        Me.UiLabel91.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel91.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel91.TabIndex = 351
        Me.UiLabel91.Text = "例次"
        Me.UiLabel91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'zbj10a
        '
        Me.zbj10a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj10a.FillColor = System.Drawing.Color.White
        Me.zbj10a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj10a.Location = New System.Drawing.Point(135, 193)
        Me.zbj10a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj10a.Maximum = 2147483647.0R
        Me.zbj10a.Minimum = -2147483648.0R
        Me.zbj10a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj10a.Name = "zbj10a"
        Me.zbj10a.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj10a.ReadOnly = True
        Me.zbj10a.Size = New System.Drawing.Size(50, 25)
        Me.zbj10a.TabIndex = 347
        Me.zbj10a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj7a
        '
        Me.zbj7a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj7a.FillColor = System.Drawing.Color.White
        Me.zbj7a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj7a.Location = New System.Drawing.Point(135, 79)
        Me.zbj7a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj7a.Maximum = 2147483647.0R
        Me.zbj7a.Minimum = -2147483648.0R
        Me.zbj7a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj7a.Name = "zbj7a"
        Me.zbj7a.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj7a.ReadOnly = True
        Me.zbj7a.Size = New System.Drawing.Size(50, 25)
        Me.zbj7a.TabIndex = 341
        Me.zbj7a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj8a
        '
        Me.zbj8a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj8a.FillColor = System.Drawing.Color.White
        Me.zbj8a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj8a.Location = New System.Drawing.Point(135, 117)
        Me.zbj8a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj8a.Maximum = 2147483647.0R
        Me.zbj8a.Minimum = -2147483648.0R
        Me.zbj8a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj8a.Name = "zbj8a"
        Me.zbj8a.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj8a.ReadOnly = True
        Me.zbj8a.Size = New System.Drawing.Size(50, 25)
        Me.zbj8a.TabIndex = 342
        Me.zbj8a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj10L
        '
        Me.zbj10L.AutoSize = True
        Me.zbj10L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj10L.Location = New System.Drawing.Point(27, 195)
        Me.zbj10L.Name = "zbj10L"
        Me.zbj10L.Size = New System.Drawing.Size(79, 20)
        Me.zbj10L.Style = Sunny.UI.UIStyle.Custom
        Me.zbj10L.TabIndex = 349
        Me.zbj10L.Text = "其他致病菌"
        Me.zbj10L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'zbj8L
        '
        Me.zbj8L.AutoSize = True
        Me.zbj8L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj8L.Location = New System.Drawing.Point(34, 119)
        Me.zbj8L.Name = "zbj8L"
        Me.zbj8L.Size = New System.Drawing.Size(65, 20)
        Me.zbj8L.Style = Sunny.UI.UIStyle.Custom
        Me.zbj8L.TabIndex = 344
        Me.zbj8L.Text = "粪肠球菌"
        Me.zbj8L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'zbj9a
        '
        Me.zbj9a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj9a.FillColor = System.Drawing.Color.White
        Me.zbj9a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj9a.Location = New System.Drawing.Point(135, 155)
        Me.zbj9a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj9a.Maximum = 2147483647.0R
        Me.zbj9a.Minimum = -2147483648.0R
        Me.zbj9a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj9a.Name = "zbj9a"
        Me.zbj9a.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj9a.ReadOnly = True
        Me.zbj9a.Size = New System.Drawing.Size(50, 25)
        Me.zbj9a.TabIndex = 346
        Me.zbj9a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj7L
        '
        Me.zbj7L.AutoSize = True
        Me.zbj7L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj7L.Location = New System.Drawing.Point(34, 81)
        Me.zbj7L.Name = "zbj7L"
        Me.zbj7L.Size = New System.Drawing.Size(65, 20)
        Me.zbj7L.Style = Sunny.UI.UIStyle.Custom
        Me.zbj7L.TabIndex = 343
        Me.zbj7L.Text = "屎肠球菌"
        Me.zbj7L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'zbj9L
        '
        Me.zbj9L.AutoSize = True
        Me.zbj9L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj9L.Location = New System.Drawing.Point(41, 157)
        Me.zbj9L.Name = "zbj9L"
        Me.zbj9L.Size = New System.Drawing.Size(51, 20)
        Me.zbj9L.Style = Sunny.UI.UIStyle.Custom
        Me.zbj9L.TabIndex = 345
        Me.zbj9L.Text = "念珠菌"
        Me.zbj9L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'zbj6a
        '
        Me.zbj6a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj6a.FillColor = System.Drawing.Color.White
        Me.zbj6a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj6a.Location = New System.Drawing.Point(135, 41)
        Me.zbj6a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj6a.Maximum = 2147483647.0R
        Me.zbj6a.Minimum = -2147483648.0R
        Me.zbj6a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj6a.Name = "zbj6a"
        Me.zbj6a.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj6a.ReadOnly = True
        Me.zbj6a.Size = New System.Drawing.Size(50, 25)
        Me.zbj6a.TabIndex = 340
        Me.zbj6a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj6L
        '
        Me.zbj6L.AutoSize = True
        Me.zbj6L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj6L.Location = New System.Drawing.Point(41, 43)
        Me.zbj6L.Name = "zbj6L"
        Me.zbj6L.Size = New System.Drawing.Size(50, 20)
        Me.zbj6L.Style = Sunny.UI.UIStyle.Custom
        Me.zbj6L.TabIndex = 339
        Me.zbj6L.Text = "MRSA"
        Me.zbj6L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox17
        '
        Me.UiGroupBox17.Controls.Add(Me.zbj5b)
        Me.UiGroupBox17.Controls.Add(Me.zbj2b)
        Me.UiGroupBox17.Controls.Add(Me.zbj3b)
        Me.UiGroupBox17.Controls.Add(Me.zbj4b)
        Me.UiGroupBox17.Controls.Add(Me.zbj1b)
        Me.UiGroupBox17.Controls.Add(Me.UiLabel97)
        Me.UiGroupBox17.Controls.Add(Me.UiLabel98)
        Me.UiGroupBox17.Controls.Add(Me.zbj5a)
        Me.UiGroupBox17.Controls.Add(Me.zbj2a)
        Me.UiGroupBox17.Controls.Add(Me.zbj3a)
        Me.UiGroupBox17.Controls.Add(Me.zbj5L)
        Me.UiGroupBox17.Controls.Add(Me.zbj3L)
        Me.UiGroupBox17.Controls.Add(Me.zbj4a)
        Me.UiGroupBox17.Controls.Add(Me.zbj2L)
        Me.UiGroupBox17.Controls.Add(Me.zbj4L)
        Me.UiGroupBox17.Controls.Add(Me.zbj1a)
        Me.UiGroupBox17.Controls.Add(Me.zbj1L)
        Me.UiGroupBox17.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiGroupBox17.Location = New System.Drawing.Point(2, 2)
        Me.UiGroupBox17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox17.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox17.Name = "UiGroupBox17"
        Me.UiGroupBox17.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox17.Size = New System.Drawing.Size(261, 231)
        Me.UiGroupBox17.TabIndex = 338
        Me.UiGroupBox17.Text = Nothing
        '
        'zbj5b
        '
        Me.zbj5b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj5b.FillColor = System.Drawing.Color.White
        Me.zbj5b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj5b.Location = New System.Drawing.Point(202, 193)
        Me.zbj5b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj5b.Maximum = 2147483647.0R
        Me.zbj5b.Minimum = -2147483648.0R
        Me.zbj5b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj5b.Name = "zbj5b"
        Me.zbj5b.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj5b.ReadOnly = True
        Me.zbj5b.Size = New System.Drawing.Size(50, 25)
        Me.zbj5b.TabIndex = 358
        Me.zbj5b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj2b
        '
        Me.zbj2b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj2b.FillColor = System.Drawing.Color.White
        Me.zbj2b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj2b.Location = New System.Drawing.Point(202, 79)
        Me.zbj2b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj2b.Maximum = 2147483647.0R
        Me.zbj2b.Minimum = -2147483648.0R
        Me.zbj2b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj2b.Name = "zbj2b"
        Me.zbj2b.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj2b.ReadOnly = True
        Me.zbj2b.Size = New System.Drawing.Size(50, 25)
        Me.zbj2b.TabIndex = 355
        Me.zbj2b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj3b
        '
        Me.zbj3b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj3b.FillColor = System.Drawing.Color.White
        Me.zbj3b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj3b.Location = New System.Drawing.Point(202, 117)
        Me.zbj3b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj3b.Maximum = 2147483647.0R
        Me.zbj3b.Minimum = -2147483648.0R
        Me.zbj3b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj3b.Name = "zbj3b"
        Me.zbj3b.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj3b.ReadOnly = True
        Me.zbj3b.Size = New System.Drawing.Size(50, 25)
        Me.zbj3b.TabIndex = 356
        Me.zbj3b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj4b
        '
        Me.zbj4b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj4b.FillColor = System.Drawing.Color.White
        Me.zbj4b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj4b.Location = New System.Drawing.Point(202, 155)
        Me.zbj4b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj4b.Maximum = 2147483647.0R
        Me.zbj4b.Minimum = -2147483648.0R
        Me.zbj4b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj4b.Name = "zbj4b"
        Me.zbj4b.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj4b.ReadOnly = True
        Me.zbj4b.Size = New System.Drawing.Size(50, 25)
        Me.zbj4b.TabIndex = 357
        Me.zbj4b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj1b
        '
        Me.zbj1b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj1b.FillColor = System.Drawing.Color.White
        Me.zbj1b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj1b.Location = New System.Drawing.Point(202, 41)
        Me.zbj1b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj1b.Maximum = 2147483647.0R
        Me.zbj1b.Minimum = -2147483648.0R
        Me.zbj1b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj1b.Name = "zbj1b"
        Me.zbj1b.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj1b.ReadOnly = True
        Me.zbj1b.Size = New System.Drawing.Size(50, 25)
        Me.zbj1b.TabIndex = 354
        Me.zbj1b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel97
        '
        Me.UiLabel97.AutoSize = True
        Me.UiLabel97.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel97.Location = New System.Drawing.Point(210, 6)
        Me.UiLabel97.Name = "UiLabel97"
        Me.UiLabel97.Size = New System.Drawing.Size(35, 20)
        Me.UiLabel97.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel97.TabIndex = 352
        Me.UiLabel97.Text = "率%"
        Me.UiLabel97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel98
        '
        Me.UiLabel98.AutoSize = True
        Me.UiLabel98.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel98.Location = New System.Drawing.Point(145, 6)
        Me.UiLabel98.Name = "UiLabel98"
        Me.UiLabel98.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel98.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel98.TabIndex = 351
        Me.UiLabel98.Text = "例次"
        Me.UiLabel98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'zbj5a
        '
        Me.zbj5a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj5a.FillColor = System.Drawing.Color.White
        Me.zbj5a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj5a.Location = New System.Drawing.Point(139, 193)
        Me.zbj5a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj5a.Maximum = 2147483647.0R
        Me.zbj5a.Minimum = -2147483648.0R
        Me.zbj5a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj5a.Name = "zbj5a"
        Me.zbj5a.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj5a.ReadOnly = True
        Me.zbj5a.Size = New System.Drawing.Size(50, 25)
        Me.zbj5a.TabIndex = 347
        Me.zbj5a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj2a
        '
        Me.zbj2a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj2a.FillColor = System.Drawing.Color.White
        Me.zbj2a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj2a.Location = New System.Drawing.Point(139, 79)
        Me.zbj2a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj2a.Maximum = 2147483647.0R
        Me.zbj2a.Minimum = -2147483648.0R
        Me.zbj2a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj2a.Name = "zbj2a"
        Me.zbj2a.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj2a.ReadOnly = True
        Me.zbj2a.Size = New System.Drawing.Size(50, 25)
        Me.zbj2a.TabIndex = 341
        Me.zbj2a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj3a
        '
        Me.zbj3a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj3a.FillColor = System.Drawing.Color.White
        Me.zbj3a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj3a.Location = New System.Drawing.Point(139, 117)
        Me.zbj3a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj3a.Maximum = 2147483647.0R
        Me.zbj3a.Minimum = -2147483648.0R
        Me.zbj3a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj3a.Name = "zbj3a"
        Me.zbj3a.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj3a.ReadOnly = True
        Me.zbj3a.Size = New System.Drawing.Size(50, 25)
        Me.zbj3a.TabIndex = 342
        Me.zbj3a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj5L
        '
        Me.zbj5L.AutoSize = True
        Me.zbj5L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj5L.Location = New System.Drawing.Point(5, 195)
        Me.zbj5L.Name = "zbj5L"
        Me.zbj5L.Size = New System.Drawing.Size(135, 20)
        Me.zbj5L.Style = Sunny.UI.UIStyle.Custom
        Me.zbj5L.TabIndex = 349
        Me.zbj5L.Text = "嗜麦芽窄食假单胞菌"
        Me.zbj5L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'zbj3L
        '
        Me.zbj3L.AutoSize = True
        Me.zbj3L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj3L.Location = New System.Drawing.Point(33, 119)
        Me.zbj3L.Name = "zbj3L"
        Me.zbj3L.Size = New System.Drawing.Size(79, 20)
        Me.zbj3L.Style = Sunny.UI.UIStyle.Custom
        Me.zbj3L.TabIndex = 344
        Me.zbj3L.Text = "大肠埃希菌"
        Me.zbj3L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'zbj4a
        '
        Me.zbj4a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj4a.FillColor = System.Drawing.Color.White
        Me.zbj4a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj4a.Location = New System.Drawing.Point(139, 155)
        Me.zbj4a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj4a.Maximum = 2147483647.0R
        Me.zbj4a.Minimum = -2147483648.0R
        Me.zbj4a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj4a.Name = "zbj4a"
        Me.zbj4a.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj4a.ReadOnly = True
        Me.zbj4a.Size = New System.Drawing.Size(50, 25)
        Me.zbj4a.TabIndex = 346
        Me.zbj4a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj2L
        '
        Me.zbj2L.AutoSize = True
        Me.zbj2L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj2L.Location = New System.Drawing.Point(26, 81)
        Me.zbj2L.Name = "zbj2L"
        Me.zbj2L.Size = New System.Drawing.Size(93, 20)
        Me.zbj2L.Style = Sunny.UI.UIStyle.Custom
        Me.zbj2L.TabIndex = 343
        Me.zbj2L.Text = "铜绿假单胞菌"
        Me.zbj2L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'zbj4L
        '
        Me.zbj4L.AutoSize = True
        Me.zbj4L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj4L.Location = New System.Drawing.Point(26, 157)
        Me.zbj4L.Name = "zbj4L"
        Me.zbj4L.Size = New System.Drawing.Size(93, 20)
        Me.zbj4L.Style = Sunny.UI.UIStyle.Custom
        Me.zbj4L.TabIndex = 345
        Me.zbj4L.Text = "肺炎克雷伯菌"
        Me.zbj4L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'zbj1a
        '
        Me.zbj1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zbj1a.FillColor = System.Drawing.Color.White
        Me.zbj1a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj1a.Location = New System.Drawing.Point(139, 41)
        Me.zbj1a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zbj1a.Maximum = 2147483647.0R
        Me.zbj1a.Minimum = -2147483648.0R
        Me.zbj1a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zbj1a.Name = "zbj1a"
        Me.zbj1a.Padding = New System.Windows.Forms.Padding(5)
        Me.zbj1a.ReadOnly = True
        Me.zbj1a.Size = New System.Drawing.Size(50, 25)
        Me.zbj1a.TabIndex = 340
        Me.zbj1a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'zbj1L
        '
        Me.zbj1L.AutoSize = True
        Me.zbj1L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.zbj1L.Location = New System.Drawing.Point(26, 43)
        Me.zbj1L.Name = "zbj1L"
        Me.zbj1L.Size = New System.Drawing.Size(93, 20)
        Me.zbj1L.Style = Sunny.UI.UIStyle.Custom
        Me.zbj1L.TabIndex = 339
        Me.zbj1L.Text = "鲍曼不动杆菌"
        Me.zbj1L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gr3a
        '
        Me.gr3a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gr3a.FillColor = System.Drawing.Color.White
        Me.gr3a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.gr3a.Location = New System.Drawing.Point(439, 12)
        Me.gr3a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gr3a.Maximum = 2147483647.0R
        Me.gr3a.Minimum = -2147483648.0R
        Me.gr3a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.gr3a.Name = "gr3a"
        Me.gr3a.Padding = New System.Windows.Forms.Padding(5)
        Me.gr3a.ReadOnly = True
        Me.gr3a.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.gr3a.Size = New System.Drawing.Size(50, 25)
        Me.gr3a.Style = Sunny.UI.UIStyle.Gray
        Me.gr3a.TabIndex = 342
        Me.gr3a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel74
        '
        Me.UiLabel74.AutoSize = True
        Me.UiLabel74.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel74.Location = New System.Drawing.Point(234, 14)
        Me.UiLabel74.Name = "UiLabel74"
        Me.UiLabel74.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel74.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel74.TabIndex = 340
        Me.UiLabel74.Text = "院感"
        Me.UiLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gr2a
        '
        Me.gr2a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gr2a.FillColor = System.Drawing.Color.White
        Me.gr2a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.gr2a.Location = New System.Drawing.Point(275, 12)
        Me.gr2a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gr2a.Maximum = 2147483647.0R
        Me.gr2a.Minimum = -2147483648.0R
        Me.gr2a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.gr2a.Name = "gr2a"
        Me.gr2a.Padding = New System.Windows.Forms.Padding(5)
        Me.gr2a.ReadOnly = True
        Me.gr2a.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.gr2a.Size = New System.Drawing.Size(50, 25)
        Me.gr2a.Style = Sunny.UI.UIStyle.Gray
        Me.gr2a.TabIndex = 339
        Me.gr2a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'gr1L
        '
        Me.gr1L.AutoSize = True
        Me.gr1L.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.gr1L.Location = New System.Drawing.Point(18, 14)
        Me.gr1L.Name = "gr1L"
        Me.gr1L.Size = New System.Drawing.Size(65, 20)
        Me.gr1L.Style = Sunny.UI.UIStyle.Custom
        Me.gr1L.TabIndex = 337
        Me.gr1L.Text = "感染患者"
        Me.gr1L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage12.Controls.Add(Me.UiGroupBox12)
        Me.TabPage12.Controls.Add(Me.UiGroupBox11)
        Me.TabPage12.Location = New System.Drawing.Point(0, 40)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(889, 324)
        Me.TabPage12.TabIndex = 2
        Me.TabPage12.Text = "抗菌药"
        '
        'UiGroupBox12
        '
        Me.UiGroupBox12.Controls.Add(Me.FjhzrrsTBb)
        Me.UiGroupBox12.Controls.Add(Me.Cf48rsTBb)
        Me.UiGroupBox12.Controls.Add(Me.QgcgbgrsTBb)
        Me.UiGroupBox12.Controls.Add(Me.FjhbgrsTBb)
        Me.UiGroupBox12.Controls.Add(Me.Zbg48rsTBb)
        Me.UiGroupBox12.Controls.Add(Me.RgqdrsTBb)
        Me.UiGroupBox12.Controls.Add(Me.UiLabel56)
        Me.UiGroupBox12.Controls.Add(Me.UiLabel65)
        Me.UiGroupBox12.Controls.Add(Me.FjhzrrsTBa)
        Me.UiGroupBox12.Controls.Add(Me.Cf48rsTBa)
        Me.UiGroupBox12.Controls.Add(Me.QgcgbgrsTBa)
        Me.UiGroupBox12.Controls.Add(Me.UiLabel66)
        Me.UiGroupBox12.Controls.Add(Me.FjhbgrsTBa)
        Me.UiGroupBox12.Controls.Add(Me.UiLabel67)
        Me.UiGroupBox12.Controls.Add(Me.UiLabel68)
        Me.UiGroupBox12.Controls.Add(Me.Zbg48rsTBa)
        Me.UiGroupBox12.Controls.Add(Me.UiLabel69)
        Me.UiGroupBox12.Controls.Add(Me.UiLabel70)
        Me.UiGroupBox12.Controls.Add(Me.RgqdrsTBa)
        Me.UiGroupBox12.Controls.Add(Me.UiLabel71)
        Me.UiGroupBox12.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiGroupBox12.Location = New System.Drawing.Point(618, 5)
        Me.UiGroupBox12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox12.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox12.Name = "UiGroupBox12"
        Me.UiGroupBox12.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox12.Size = New System.Drawing.Size(251, 300)
        Me.UiGroupBox12.TabIndex = 338
        Me.UiGroupBox12.Text = "其它"
        '
        'FjhzrrsTBb
        '
        Me.FjhzrrsTBb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FjhzrrsTBb.FillColor = System.Drawing.Color.White
        Me.FjhzrrsTBb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.FjhzrrsTBb.Location = New System.Drawing.Point(186, 221)
        Me.FjhzrrsTBb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FjhzrrsTBb.Maximum = 2147483647.0R
        Me.FjhzrrsTBb.Minimum = -2147483648.0R
        Me.FjhzrrsTBb.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FjhzrrsTBb.Name = "FjhzrrsTBb"
        Me.FjhzrrsTBb.Padding = New System.Windows.Forms.Padding(5)
        Me.FjhzrrsTBb.ReadOnly = True
        Me.FjhzrrsTBb.Size = New System.Drawing.Size(50, 25)
        Me.FjhzrrsTBb.TabIndex = 358
        Me.FjhzrrsTBb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Cf48rsTBb
        '
        Me.Cf48rsTBb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Cf48rsTBb.FillColor = System.Drawing.Color.White
        Me.Cf48rsTBb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Cf48rsTBb.Location = New System.Drawing.Point(186, 259)
        Me.Cf48rsTBb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cf48rsTBb.Maximum = 2147483647.0R
        Me.Cf48rsTBb.Minimum = -2147483648.0R
        Me.Cf48rsTBb.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Cf48rsTBb.Name = "Cf48rsTBb"
        Me.Cf48rsTBb.Padding = New System.Windows.Forms.Padding(5)
        Me.Cf48rsTBb.ReadOnly = True
        Me.Cf48rsTBb.Size = New System.Drawing.Size(50, 25)
        Me.Cf48rsTBb.TabIndex = 359
        Me.Cf48rsTBb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'QgcgbgrsTBb
        '
        Me.QgcgbgrsTBb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.QgcgbgrsTBb.FillColor = System.Drawing.Color.White
        Me.QgcgbgrsTBb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.QgcgbgrsTBb.Location = New System.Drawing.Point(186, 107)
        Me.QgcgbgrsTBb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.QgcgbgrsTBb.Maximum = 2147483647.0R
        Me.QgcgbgrsTBb.Minimum = -2147483648.0R
        Me.QgcgbgrsTBb.MinimumSize = New System.Drawing.Size(1, 1)
        Me.QgcgbgrsTBb.Name = "QgcgbgrsTBb"
        Me.QgcgbgrsTBb.Padding = New System.Windows.Forms.Padding(5)
        Me.QgcgbgrsTBb.ReadOnly = True
        Me.QgcgbgrsTBb.Size = New System.Drawing.Size(50, 25)
        Me.QgcgbgrsTBb.TabIndex = 355
        Me.QgcgbgrsTBb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'FjhbgrsTBb
        '
        Me.FjhbgrsTBb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FjhbgrsTBb.FillColor = System.Drawing.Color.White
        Me.FjhbgrsTBb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.FjhbgrsTBb.Location = New System.Drawing.Point(186, 145)
        Me.FjhbgrsTBb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FjhbgrsTBb.Maximum = 2147483647.0R
        Me.FjhbgrsTBb.Minimum = -2147483648.0R
        Me.FjhbgrsTBb.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FjhbgrsTBb.Name = "FjhbgrsTBb"
        Me.FjhbgrsTBb.Padding = New System.Windows.Forms.Padding(5)
        Me.FjhbgrsTBb.ReadOnly = True
        Me.FjhbgrsTBb.Size = New System.Drawing.Size(50, 25)
        Me.FjhbgrsTBb.TabIndex = 356
        Me.FjhbgrsTBb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Zbg48rsTBb
        '
        Me.Zbg48rsTBb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Zbg48rsTBb.FillColor = System.Drawing.Color.White
        Me.Zbg48rsTBb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Zbg48rsTBb.Location = New System.Drawing.Point(186, 183)
        Me.Zbg48rsTBb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Zbg48rsTBb.Maximum = 2147483647.0R
        Me.Zbg48rsTBb.Minimum = -2147483648.0R
        Me.Zbg48rsTBb.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Zbg48rsTBb.Name = "Zbg48rsTBb"
        Me.Zbg48rsTBb.Padding = New System.Windows.Forms.Padding(5)
        Me.Zbg48rsTBb.ReadOnly = True
        Me.Zbg48rsTBb.Size = New System.Drawing.Size(50, 25)
        Me.Zbg48rsTBb.TabIndex = 357
        Me.Zbg48rsTBb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'RgqdrsTBb
        '
        Me.RgqdrsTBb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RgqdrsTBb.FillColor = System.Drawing.Color.White
        Me.RgqdrsTBb.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.RgqdrsTBb.Location = New System.Drawing.Point(186, 69)
        Me.RgqdrsTBb.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RgqdrsTBb.Maximum = 2147483647.0R
        Me.RgqdrsTBb.Minimum = -2147483648.0R
        Me.RgqdrsTBb.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RgqdrsTBb.Name = "RgqdrsTBb"
        Me.RgqdrsTBb.Padding = New System.Windows.Forms.Padding(5)
        Me.RgqdrsTBb.ReadOnly = True
        Me.RgqdrsTBb.Size = New System.Drawing.Size(50, 25)
        Me.RgqdrsTBb.TabIndex = 354
        Me.RgqdrsTBb.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel56
        '
        Me.UiLabel56.AutoSize = True
        Me.UiLabel56.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel56.Location = New System.Drawing.Point(192, 34)
        Me.UiLabel56.Name = "UiLabel56"
        Me.UiLabel56.Size = New System.Drawing.Size(35, 20)
        Me.UiLabel56.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel56.TabIndex = 352
        Me.UiLabel56.Text = "率%"
        Me.UiLabel56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel65
        '
        Me.UiLabel65.AutoSize = True
        Me.UiLabel65.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel65.Location = New System.Drawing.Point(129, 34)
        Me.UiLabel65.Name = "UiLabel65"
        Me.UiLabel65.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel65.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel65.TabIndex = 351
        Me.UiLabel65.Text = "人数"
        Me.UiLabel65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FjhzrrsTBa
        '
        Me.FjhzrrsTBa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FjhzrrsTBa.FillColor = System.Drawing.Color.White
        Me.FjhzrrsTBa.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.FjhzrrsTBa.Location = New System.Drawing.Point(123, 221)
        Me.FjhzrrsTBa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FjhzrrsTBa.Maximum = 2147483647.0R
        Me.FjhzrrsTBa.Minimum = -2147483648.0R
        Me.FjhzrrsTBa.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FjhzrrsTBa.Name = "FjhzrrsTBa"
        Me.FjhzrrsTBa.Padding = New System.Windows.Forms.Padding(5)
        Me.FjhzrrsTBa.ReadOnly = True
        Me.FjhzrrsTBa.Size = New System.Drawing.Size(50, 25)
        Me.FjhzrrsTBa.TabIndex = 347
        Me.FjhzrrsTBa.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Cf48rsTBa
        '
        Me.Cf48rsTBa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Cf48rsTBa.FillColor = System.Drawing.Color.White
        Me.Cf48rsTBa.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.Cf48rsTBa.Location = New System.Drawing.Point(123, 259)
        Me.Cf48rsTBa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cf48rsTBa.Maximum = 2147483647.0R
        Me.Cf48rsTBa.Minimum = -2147483648.0R
        Me.Cf48rsTBa.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Cf48rsTBa.Name = "Cf48rsTBa"
        Me.Cf48rsTBa.Padding = New System.Windows.Forms.Padding(5)
        Me.Cf48rsTBa.ReadOnly = True
        Me.Cf48rsTBa.Size = New System.Drawing.Size(50, 25)
        Me.Cf48rsTBa.TabIndex = 348
        Me.Cf48rsTBa.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'QgcgbgrsTBa
        '
        Me.QgcgbgrsTBa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.QgcgbgrsTBa.FillColor = System.Drawing.Color.White
        Me.QgcgbgrsTBa.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.QgcgbgrsTBa.Location = New System.Drawing.Point(123, 107)
        Me.QgcgbgrsTBa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.QgcgbgrsTBa.Maximum = 2147483647.0R
        Me.QgcgbgrsTBa.Minimum = -2147483648.0R
        Me.QgcgbgrsTBa.MinimumSize = New System.Drawing.Size(1, 1)
        Me.QgcgbgrsTBa.Name = "QgcgbgrsTBa"
        Me.QgcgbgrsTBa.Padding = New System.Windows.Forms.Padding(5)
        Me.QgcgbgrsTBa.ReadOnly = True
        Me.QgcgbgrsTBa.Size = New System.Drawing.Size(50, 25)
        Me.QgcgbgrsTBa.TabIndex = 341
        Me.QgcgbgrsTBa.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel66
        '
        Me.UiLabel66.AutoSize = True
        Me.UiLabel66.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel66.Location = New System.Drawing.Point(32, 262)
        Me.UiLabel66.Name = "UiLabel66"
        Me.UiLabel66.Size = New System.Drawing.Size(62, 20)
        Me.UiLabel66.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel66.TabIndex = 350
        Me.UiLabel66.Text = "48h重返"
        Me.UiLabel66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FjhbgrsTBa
        '
        Me.FjhbgrsTBa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FjhbgrsTBa.FillColor = System.Drawing.Color.White
        Me.FjhbgrsTBa.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.FjhbgrsTBa.Location = New System.Drawing.Point(123, 145)
        Me.FjhbgrsTBa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FjhbgrsTBa.Maximum = 2147483647.0R
        Me.FjhbgrsTBa.Minimum = -2147483648.0R
        Me.FjhbgrsTBa.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FjhbgrsTBa.Name = "FjhbgrsTBa"
        Me.FjhbgrsTBa.Padding = New System.Windows.Forms.Padding(5)
        Me.FjhbgrsTBa.ReadOnly = True
        Me.FjhbgrsTBa.Size = New System.Drawing.Size(50, 25)
        Me.FjhbgrsTBa.TabIndex = 342
        Me.FjhbgrsTBa.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel67
        '
        Me.UiLabel67.AutoSize = True
        Me.UiLabel67.Font = New System.Drawing.Font("微软雅黑", 10.0!)
    End Sub
End Class
End Namespace
