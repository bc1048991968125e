Namespace Sunny.UI.Demo
Partial Class 查询
    Inherits UIPage

    Private Sub InitializeComponentPart6()
        Me.UiLabel32.TabIndex = 351
        Me.UiLabel32.Text = "人数"
        Me.UiLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B31a
        '
        Me.B31a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B31a.FillColor = System.Drawing.Color.White
        Me.B31a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B31a.Location = New System.Drawing.Point(216, 32)
        Me.B31a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B31a.Maximum = 2147483647.0R
        Me.B31a.Minimum = -2147483648.0R
        Me.B31a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B31a.Name = "B31a"
        Me.B31a.Padding = New System.Windows.Forms.Padding(5)
        Me.B31a.ReadOnly = True
        Me.B31a.Size = New System.Drawing.Size(50, 25)
        Me.B31a.TabIndex = 341
        Me.B31a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B32a
        '
        Me.B32a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B32a.FillColor = System.Drawing.Color.White
        Me.B32a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B32a.Location = New System.Drawing.Point(216, 69)
        Me.B32a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B32a.Maximum = 2147483647.0R
        Me.B32a.Minimum = -2147483648.0R
        Me.B32a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B32a.Name = "B32a"
        Me.B32a.Padding = New System.Windows.Forms.Padding(5)
        Me.B32a.ReadOnly = True
        Me.B32a.Size = New System.Drawing.Size(50, 25)
        Me.B32a.TabIndex = 342
        Me.B32a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel102
        '
        Me.UiLabel102.AutoSize = True
        Me.UiLabel102.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel102.Location = New System.Drawing.Point(8, 70)
        Me.UiLabel102.Name = "UiLabel102"
        Me.UiLabel102.Size = New System.Drawing.Size(205, 20)
        Me.UiLabel102.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel102.TabIndex = 344
        Me.UiLabel102.Text = "容量不达标，病程有分析、记录"
        Me.UiLabel102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel103
        '
        Me.UiLabel103.AutoSize = True
        Me.UiLabel103.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel103.Location = New System.Drawing.Point(8, 33)
        Me.UiLabel103.Name = "UiLabel103"
        Me.UiLabel103.Size = New System.Drawing.Size(187, 20)
        Me.UiLabel103.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel103.TabIndex = 343
        Me.UiLabel103.Text = "容量评估，晶体液≥30ml/kg"
        Me.UiLabel103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox22
        '
        Me.UiGroupBox22.Controls.Add(Me.B61b)
        Me.UiGroupBox22.Controls.Add(Me.B62b)
        Me.UiGroupBox22.Controls.Add(Me.B63b)
        Me.UiGroupBox22.Controls.Add(Me.B61a)
        Me.UiGroupBox22.Controls.Add(Me.B62a)
        Me.UiGroupBox22.Controls.Add(Me.UiLabel113)
        Me.UiGroupBox22.Controls.Add(Me.B63a)
        Me.UiGroupBox22.Controls.Add(Me.UiLabel116)
        Me.UiGroupBox22.Controls.Add(Me.UiLabel117)
        Me.UiGroupBox22.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiGroupBox22.Location = New System.Drawing.Point(344, 100)
        Me.UiGroupBox22.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox22.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox22.Name = "UiGroupBox22"
        Me.UiGroupBox22.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox22.Size = New System.Drawing.Size(336, 133)
        Me.UiGroupBox22.TabIndex = 358
        Me.UiGroupBox22.Text = "6h"
        '
        'B61b
        '
        Me.B61b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B61b.FillColor = System.Drawing.Color.White
        Me.B61b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B61b.Location = New System.Drawing.Point(279, 27)
        Me.B61b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B61b.Maximum = 2147483647.0R
        Me.B61b.Minimum = -2147483648.0R
        Me.B61b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B61b.Name = "B61b"
        Me.B61b.Padding = New System.Windows.Forms.Padding(5)
        Me.B61b.ReadOnly = True
        Me.B61b.Size = New System.Drawing.Size(50, 25)
        Me.B61b.TabIndex = 355
        Me.B61b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B62b
        '
        Me.B62b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B62b.FillColor = System.Drawing.Color.White
        Me.B62b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B62b.Location = New System.Drawing.Point(279, 64)
        Me.B62b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B62b.Maximum = 2147483647.0R
        Me.B62b.Minimum = -2147483648.0R
        Me.B62b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B62b.Name = "B62b"
        Me.B62b.Padding = New System.Windows.Forms.Padding(5)
        Me.B62b.ReadOnly = True
        Me.B62b.Size = New System.Drawing.Size(50, 25)
        Me.B62b.TabIndex = 356
        Me.B62b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B63b
        '
        Me.B63b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B63b.FillColor = System.Drawing.Color.White
        Me.B63b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B63b.Location = New System.Drawing.Point(279, 101)
        Me.B63b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B63b.Maximum = 2147483647.0R
        Me.B63b.Minimum = -2147483648.0R
        Me.B63b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B63b.Name = "B63b"
        Me.B63b.Padding = New System.Windows.Forms.Padding(5)
        Me.B63b.ReadOnly = True
        Me.B63b.Size = New System.Drawing.Size(50, 25)
        Me.B63b.TabIndex = 357
        Me.B63b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B61a
        '
        Me.B61a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B61a.FillColor = System.Drawing.Color.White
        Me.B61a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B61a.Location = New System.Drawing.Point(216, 27)
        Me.B61a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B61a.Maximum = 2147483647.0R
        Me.B61a.Minimum = -2147483648.0R
        Me.B61a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B61a.Name = "B61a"
        Me.B61a.Padding = New System.Windows.Forms.Padding(5)
        Me.B61a.ReadOnly = True
        Me.B61a.Size = New System.Drawing.Size(50, 25)
        Me.B61a.TabIndex = 341
        Me.B61a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B62a
        '
        Me.B62a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B62a.FillColor = System.Drawing.Color.White
        Me.B62a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B62a.Location = New System.Drawing.Point(216, 64)
        Me.B62a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B62a.Maximum = 2147483647.0R
        Me.B62a.Minimum = -2147483648.0R
        Me.B62a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B62a.Name = "B62a"
        Me.B62a.Padding = New System.Windows.Forms.Padding(5)
        Me.B62a.ReadOnly = True
        Me.B62a.Size = New System.Drawing.Size(50, 25)
        Me.B62a.TabIndex = 342
        Me.B62a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel113
        '
        Me.UiLabel113.AutoSize = True
        Me.UiLabel113.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel113.Location = New System.Drawing.Point(7, 65)
        Me.UiLabel113.Name = "UiLabel113"
        Me.UiLabel113.Size = New System.Drawing.Size(64, 20)
        Me.UiLabel113.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel113.TabIndex = 344
        Me.UiLabel113.Text = "CVP监测"
        Me.UiLabel113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B63a
        '
        Me.B63a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B63a.FillColor = System.Drawing.Color.White
        Me.B63a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B63a.Location = New System.Drawing.Point(216, 101)
        Me.B63a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B63a.Maximum = 2147483647.0R
        Me.B63a.Minimum = -2147483648.0R
        Me.B63a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B63a.Name = "B63a"
        Me.B63a.Padding = New System.Windows.Forms.Padding(5)
        Me.B63a.ReadOnly = True
        Me.B63a.Size = New System.Drawing.Size(50, 25)
        Me.B63a.TabIndex = 346
        Me.B63a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel116
        '
        Me.UiLabel116.AutoSize = True
        Me.UiLabel116.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel116.Location = New System.Drawing.Point(8, 28)
        Me.UiLabel116.Name = "UiLabel116"
        Me.UiLabel116.Size = New System.Drawing.Size(182, 20)
        Me.UiLabel116.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel116.TabIndex = 343
        Me.UiLabel116.Text = "初始乳酸＞2mol/L进行复测"
        Me.UiLabel116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel117
        '
        Me.UiLabel117.AutoSize = True
        Me.UiLabel117.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel117.Location = New System.Drawing.Point(9, 102)
        Me.UiLabel117.Name = "UiLabel117"
        Me.UiLabel117.Size = New System.Drawing.Size(130, 20)
        Me.UiLabel117.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel117.TabIndex = 345
        Me.UiLabel117.Text = "ScVO2或SVO2监测"
        Me.UiLabel117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox21
        '
        Me.UiGroupBox21.Controls.Add(Me.UiLabel93)
        Me.UiGroupBox21.Controls.Add(Me.UiLabel100)
        Me.UiGroupBox21.Controls.Add(Me.B136b)
        Me.UiGroupBox21.Controls.Add(Me.UiLabel42)
        Me.UiGroupBox21.Controls.Add(Me.B136a)
        Me.UiGroupBox21.Controls.Add(Me.UiLabel101)
        Me.UiGroupBox21.Controls.Add(Me.UiLabel37)
        Me.UiGroupBox21.Controls.Add(Me.B1a)
        Me.UiGroupBox21.Controls.Add(Me.B3b)
        Me.UiGroupBox21.Controls.Add(Me.UiLabel106)
        Me.UiGroupBox21.Controls.Add(Me.B6a)
        Me.UiGroupBox21.Controls.Add(Me.B1b)
        Me.UiGroupBox21.Controls.Add(Me.B6b)
        Me.UiGroupBox21.Controls.Add(Me.B3a)
        Me.UiGroupBox21.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiGroupBox21.Location = New System.Drawing.Point(688, 2)
        Me.UiGroupBox21.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox21.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox21.Name = "UiGroupBox21"
        Me.UiGroupBox21.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox21.Size = New System.Drawing.Size(194, 192)
        Me.UiGroupBox21.TabIndex = 357
        Me.UiGroupBox21.Text = "全部完成"
        '
        'UiLabel93
        '
        Me.UiLabel93.AutoSize = True
        Me.UiLabel93.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel93.Location = New System.Drawing.Point(8, 154)
        Me.UiLabel93.Name = "UiLabel93"
        Me.UiLabel93.Size = New System.Drawing.Size(62, 20)
        Me.UiLabel93.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel93.TabIndex = 360
        Me.UiLabel93.Text = "1+3+6h"
        Me.UiLabel93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel100
        '
        Me.UiLabel100.AutoSize = True
        Me.UiLabel100.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel100.Location = New System.Drawing.Point(142, 7)
        Me.UiLabel100.Name = "UiLabel100"
        Me.UiLabel100.Size = New System.Drawing.Size(35, 20)
        Me.UiLabel100.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel100.TabIndex = 359
        Me.UiLabel100.Text = "率%"
        Me.UiLabel100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B136b
        '
        Me.B136b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B136b.FillColor = System.Drawing.Color.White
        Me.B136b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B136b.Location = New System.Drawing.Point(136, 153)
        Me.B136b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B136b.Maximum = 2147483647.0R
        Me.B136b.Minimum = -2147483648.0R
        Me.B136b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B136b.Name = "B136b"
        Me.B136b.Padding = New System.Windows.Forms.Padding(5)
        Me.B136b.ReadOnly = True
        Me.B136b.Size = New System.Drawing.Size(50, 25)
        Me.B136b.TabIndex = 356
        Me.B136b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel42
        '
        Me.UiLabel42.AutoSize = True
        Me.UiLabel42.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel42.Location = New System.Drawing.Point(27, 117)
        Me.UiLabel42.Name = "UiLabel42"
        Me.UiLabel42.Size = New System.Drawing.Size(26, 20)
        Me.UiLabel42.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel42.TabIndex = 356
        Me.UiLabel42.Text = "6h"
        Me.UiLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B136a
        '
        Me.B136a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B136a.FillColor = System.Drawing.Color.White
        Me.B136a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B136a.Location = New System.Drawing.Point(73, 153)
        Me.B136a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B136a.Maximum = 2147483647.0R
        Me.B136a.Minimum = -2147483648.0R
        Me.B136a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B136a.Name = "B136a"
        Me.B136a.Padding = New System.Windows.Forms.Padding(5)
        Me.B136a.ReadOnly = True
        Me.B136a.Size = New System.Drawing.Size(50, 25)
        Me.B136a.TabIndex = 355
        Me.B136a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel101
        '
        Me.UiLabel101.AutoSize = True
        Me.UiLabel101.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel101.Location = New System.Drawing.Point(78, 7)
        Me.UiLabel101.Name = "UiLabel101"
        Me.UiLabel101.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel101.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel101.TabIndex = 358
        Me.UiLabel101.Text = "人数"
        Me.UiLabel101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel37
        '
        Me.UiLabel37.AutoSize = True
        Me.UiLabel37.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel37.Location = New System.Drawing.Point(27, 80)
        Me.UiLabel37.Name = "UiLabel37"
        Me.UiLabel37.Size = New System.Drawing.Size(26, 20)
        Me.UiLabel37.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel37.TabIndex = 355
        Me.UiLabel37.Text = "3h"
        Me.UiLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B1a
        '
        Me.B1a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B1a.FillColor = System.Drawing.Color.White
        Me.B1a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B1a.Location = New System.Drawing.Point(73, 42)
        Me.B1a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B1a.Maximum = 2147483647.0R
        Me.B1a.Minimum = -2147483648.0R
        Me.B1a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B1a.Name = "B1a"
        Me.B1a.Padding = New System.Windows.Forms.Padding(5)
        Me.B1a.ReadOnly = True
        Me.B1a.Size = New System.Drawing.Size(50, 25)
        Me.B1a.TabIndex = 340
        Me.B1a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B3b
        '
        Me.B3b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B3b.FillColor = System.Drawing.Color.White
        Me.B3b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B3b.Location = New System.Drawing.Point(136, 79)
        Me.B3b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B3b.Maximum = 2147483647.0R
        Me.B3b.Minimum = -2147483648.0R
        Me.B3b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B3b.Name = "B3b"
        Me.B3b.Padding = New System.Windows.Forms.Padding(5)
        Me.B3b.ReadOnly = True
        Me.B3b.Size = New System.Drawing.Size(50, 25)
        Me.B3b.TabIndex = 354
        Me.B3b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel106
        '
        Me.UiLabel106.AutoSize = True
        Me.UiLabel106.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel106.Location = New System.Drawing.Point(27, 43)
        Me.UiLabel106.Name = "UiLabel106"
        Me.UiLabel106.Size = New System.Drawing.Size(26, 20)
        Me.UiLabel106.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel106.TabIndex = 339
        Me.UiLabel106.Text = "1h"
        Me.UiLabel106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B6a
        '
        Me.B6a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B6a.FillColor = System.Drawing.Color.White
        Me.B6a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B6a.Location = New System.Drawing.Point(73, 116)
        Me.B6a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B6a.Maximum = 2147483647.0R
        Me.B6a.Minimum = -2147483648.0R
        Me.B6a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B6a.Name = "B6a"
        Me.B6a.Padding = New System.Windows.Forms.Padding(5)
        Me.B6a.ReadOnly = True
        Me.B6a.Size = New System.Drawing.Size(50, 25)
        Me.B6a.TabIndex = 340
        Me.B6a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B1b
        '
        Me.B1b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B1b.FillColor = System.Drawing.Color.White
        Me.B1b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B1b.Location = New System.Drawing.Point(136, 42)
        Me.B1b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B1b.Maximum = 2147483647.0R
        Me.B1b.Minimum = -2147483648.0R
        Me.B1b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B1b.Name = "B1b"
        Me.B1b.Padding = New System.Windows.Forms.Padding(5)
        Me.B1b.ReadOnly = True
        Me.B1b.Size = New System.Drawing.Size(50, 25)
        Me.B1b.TabIndex = 354
        Me.B1b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B6b
        '
        Me.B6b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B6b.FillColor = System.Drawing.Color.White
        Me.B6b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B6b.Location = New System.Drawing.Point(136, 116)
        Me.B6b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B6b.Maximum = 2147483647.0R
        Me.B6b.Minimum = -2147483648.0R
        Me.B6b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B6b.Name = "B6b"
        Me.B6b.Padding = New System.Windows.Forms.Padding(5)
        Me.B6b.ReadOnly = True
        Me.B6b.Size = New System.Drawing.Size(50, 25)
        Me.B6b.TabIndex = 354
        Me.B6b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B3a
        '
        Me.B3a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B3a.FillColor = System.Drawing.Color.White
        Me.B3a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B3a.Location = New System.Drawing.Point(73, 79)
        Me.B3a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B3a.Maximum = 2147483647.0R
        Me.B3a.Minimum = -2147483648.0R
        Me.B3a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B3a.Name = "B3a"
        Me.B3a.Padding = New System.Windows.Forms.Padding(5)
        Me.B3a.ReadOnly = True
        Me.B3a.Size = New System.Drawing.Size(50, 25)
        Me.B3a.TabIndex = 340
        Me.B3a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiGroupBox7
        '
        Me.UiGroupBox7.Controls.Add(Me.B15b)
        Me.UiGroupBox7.Controls.Add(Me.B15a)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel99)
        Me.UiGroupBox7.Controls.Add(Me.B14b)
        Me.UiGroupBox7.Controls.Add(Me.B11b)
        Me.UiGroupBox7.Controls.Add(Me.B12b)
        Me.UiGroupBox7.Controls.Add(Me.B13b)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel30)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel31)
        Me.UiGroupBox7.Controls.Add(Me.B14a)
        Me.UiGroupBox7.Controls.Add(Me.B11a)
        Me.UiGroupBox7.Controls.Add(Me.B12a)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel33)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel34)
        Me.UiGroupBox7.Controls.Add(Me.B13a)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel35)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel36)
        Me.UiGroupBox7.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiGroupBox7.Location = New System.Drawing.Point(2, 2)
        Me.UiGroupBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox7.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox7.Name = "UiGroupBox7"
        Me.UiGroupBox7.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox7.Size = New System.Drawing.Size(339, 231)
        Me.UiGroupBox7.TabIndex = 337
        Me.UiGroupBox7.Text = "1hBundle统计"
        '
        'B15b
        '
        Me.B15b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B15b.FillColor = System.Drawing.Color.White
        Me.B15b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B15b.Location = New System.Drawing.Point(280, 190)
        Me.B15b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B15b.Maximum = 2147483647.0R
        Me.B15b.Minimum = -2147483648.0R
        Me.B15b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B15b.Name = "B15b"
        Me.B15b.Padding = New System.Windows.Forms.Padding(5)
        Me.B15b.ReadOnly = True
        Me.B15b.Size = New System.Drawing.Size(50, 25)
        Me.B15b.TabIndex = 361
        Me.B15b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B15a
        '
        Me.B15a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B15a.FillColor = System.Drawing.Color.White
        Me.B15a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B15a.Location = New System.Drawing.Point(217, 190)
        Me.B15a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B15a.Maximum = 2147483647.0R
        Me.B15a.Minimum = -2147483648.0R
        Me.B15a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B15a.Name = "B15a"
        Me.B15a.Padding = New System.Windows.Forms.Padding(5)
        Me.B15a.ReadOnly = True
        Me.B15a.Size = New System.Drawing.Size(50, 25)
        Me.B15a.TabIndex = 360
        Me.B15a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel99
        '
        Me.UiLabel99.AutoSize = True
        Me.UiLabel99.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel99.Location = New System.Drawing.Point(8, 191)
        Me.UiLabel99.Name = "UiLabel99"
        Me.UiLabel99.Size = New System.Drawing.Size(208, 20)
        Me.UiLabel99.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel99.TabIndex = 359
        Me.UiLabel99.Text = "血管活性药物(MAP<65mmHg)"
        Me.UiLabel99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B14b
        '
        Me.B14b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B14b.FillColor = System.Drawing.Color.White
        Me.B14b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B14b.Location = New System.Drawing.Point(280, 153)
        Me.B14b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B14b.Maximum = 2147483647.0R
        Me.B14b.Minimum = -2147483648.0R
        Me.B14b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B14b.Name = "B14b"
        Me.B14b.Padding = New System.Windows.Forms.Padding(5)
        Me.B14b.ReadOnly = True
        Me.B14b.Size = New System.Drawing.Size(50, 25)
        Me.B14b.TabIndex = 358
        Me.B14b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B11b
        '
        Me.B11b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B11b.FillColor = System.Drawing.Color.White
        Me.B11b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B11b.Location = New System.Drawing.Point(280, 42)
        Me.B11b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B11b.Maximum = 2147483647.0R
        Me.B11b.Minimum = -2147483648.0R
        Me.B11b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B11b.Name = "B11b"
        Me.B11b.Padding = New System.Windows.Forms.Padding(5)
        Me.B11b.ReadOnly = True
        Me.B11b.Size = New System.Drawing.Size(50, 25)
        Me.B11b.TabIndex = 355
        Me.B11b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B12b
        '
        Me.B12b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B12b.FillColor = System.Drawing.Color.White
        Me.B12b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B12b.Location = New System.Drawing.Point(280, 79)
        Me.B12b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B12b.Maximum = 2147483647.0R
        Me.B12b.Minimum = -2147483648.0R
        Me.B12b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B12b.Name = "B12b"
        Me.B12b.Padding = New System.Windows.Forms.Padding(5)
        Me.B12b.ReadOnly = True
        Me.B12b.Size = New System.Drawing.Size(50, 25)
        Me.B12b.TabIndex = 356
        Me.B12b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B13b
        '
        Me.B13b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B13b.FillColor = System.Drawing.Color.White
        Me.B13b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B13b.Location = New System.Drawing.Point(280, 116)
        Me.B13b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B13b.Maximum = 2147483647.0R
        Me.B13b.Minimum = -2147483648.0R
        Me.B13b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B13b.Name = "B13b"
        Me.B13b.Padding = New System.Windows.Forms.Padding(5)
        Me.B13b.ReadOnly = True
        Me.B13b.Size = New System.Drawing.Size(50, 25)
        Me.B13b.TabIndex = 357
        Me.B13b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel30
        '
        Me.UiLabel30.AutoSize = True
        Me.UiLabel30.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel30.Location = New System.Drawing.Point(286, 7)
        Me.UiLabel30.Name = "UiLabel30"
        Me.UiLabel30.Size = New System.Drawing.Size(35, 20)
        Me.UiLabel30.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel30.TabIndex = 352
        Me.UiLabel30.Text = "率%"
        Me.UiLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel31
        '
        Me.UiLabel31.AutoSize = True
        Me.UiLabel31.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel31.Location = New System.Drawing.Point(223, 7)
        Me.UiLabel31.Name = "UiLabel31"
        Me.UiLabel31.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel31.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel31.TabIndex = 351
        Me.UiLabel31.Text = "人数"
        Me.UiLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B14a
        '
        Me.B14a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B14a.FillColor = System.Drawing.Color.White
        Me.B14a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B14a.Location = New System.Drawing.Point(217, 153)
        Me.B14a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B14a.Maximum = 2147483647.0R
        Me.B14a.Minimum = -2147483648.0R
        Me.B14a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B14a.Name = "B14a"
        Me.B14a.Padding = New System.Windows.Forms.Padding(5)
        Me.B14a.ReadOnly = True
        Me.B14a.Size = New System.Drawing.Size(50, 25)
        Me.B14a.TabIndex = 347
        Me.B14a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B11a
        '
        Me.B11a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B11a.FillColor = System.Drawing.Color.White
        Me.B11a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B11a.Location = New System.Drawing.Point(217, 42)
        Me.B11a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B11a.Maximum = 2147483647.0R
        Me.B11a.Minimum = -2147483648.0R
        Me.B11a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B11a.Name = "B11a"
        Me.B11a.Padding = New System.Windows.Forms.Padding(5)
        Me.B11a.ReadOnly = True
        Me.B11a.Size = New System.Drawing.Size(50, 25)
        Me.B11a.TabIndex = 341
        Me.B11a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'B12a
        '
        Me.B12a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B12a.FillColor = System.Drawing.Color.White
        Me.B12a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B12a.Location = New System.Drawing.Point(217, 79)
        Me.B12a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B12a.Maximum = 2147483647.0R
        Me.B12a.Minimum = -2147483648.0R
        Me.B12a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B12a.Name = "B12a"
        Me.B12a.Padding = New System.Windows.Forms.Padding(5)
        Me.B12a.ReadOnly = True
        Me.B12a.Size = New System.Drawing.Size(50, 25)
        Me.B12a.TabIndex = 342
        Me.B12a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel33
        '
        Me.UiLabel33.AutoSize = True
        Me.UiLabel33.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel33.Location = New System.Drawing.Point(8, 154)
        Me.UiLabel33.Name = "UiLabel33"
        Me.UiLabel33.Size = New System.Drawing.Size(93, 20)
        Me.UiLabel33.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel33.TabIndex = 349
        Me.UiLabel33.Text = "开始液体复苏"
        Me.UiLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel34
        '
        Me.UiLabel34.AutoSize = True
        Me.UiLabel34.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel34.Location = New System.Drawing.Point(8, 80)
        Me.UiLabel34.Name = "UiLabel34"
        Me.UiLabel34.Size = New System.Drawing.Size(177, 20)
        Me.UiLabel34.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel34.TabIndex = 344
        Me.UiLabel34.Text = "应用抗菌药物前留取血培养"
        Me.UiLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B13a
        '
        Me.B13a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.B13a.FillColor = System.Drawing.Color.White
        Me.B13a.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.B13a.Location = New System.Drawing.Point(217, 116)
        Me.B13a.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.B13a.Maximum = 2147483647.0R
        Me.B13a.Minimum = -2147483648.0R
        Me.B13a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.B13a.Name = "B13a"
        Me.B13a.Padding = New System.Windows.Forms.Padding(5)
        Me.B13a.ReadOnly = True
        Me.B13a.Size = New System.Drawing.Size(50, 25)
        Me.B13a.TabIndex = 346
        Me.B13a.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel35
        '
        Me.UiLabel35.AutoSize = True
        Me.UiLabel35.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel35.Location = New System.Drawing.Point(8, 43)
        Me.UiLabel35.Name = "UiLabel35"
        Me.UiLabel35.Size = New System.Drawing.Size(93, 20)
        Me.UiLabel35.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel35.TabIndex = 343
        Me.UiLabel35.Text = "测定乳酸浓度"
        Me.UiLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel36
        '
        Me.UiLabel36.AutoSize = True
        Me.UiLabel36.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel36.Location = New System.Drawing.Point(8, 117)
        Me.UiLabel36.Name = "UiLabel36"
        Me.UiLabel36.Size = New System.Drawing.Size(93, 20)
        Me.UiLabel36.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel36.TabIndex = 345
        Me.UiLabel36.Text = "广谱抗菌药物"
        Me.UiLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.UiGroupBox10)
        Me.TabPage4.Controls.Add(Me.UiGroupBox9)
        Me.TabPage4.Location = New System.Drawing.Point(0, 32)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(886, 247)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "人群分布"
        '
        'UiGroupBox10
        '
        Me.UiGroupBox10.Controls.Add(Me.rqfb10b)
        Me.UiGroupBox10.Controls.Add(Me.rqfb7b)
        Me.UiGroupBox10.Controls.Add(Me.rqfb8b)
        Me.UiGroupBox10.Controls.Add(Me.rqfb9b)
        Me.UiGroupBox10.Controls.Add(Me.rqfb6b)
        Me.UiGroupBox10.Controls.Add(Me.UiLabel49)
        Me.UiGroupBox10.Controls.Add(Me.UiLabel50)
        Me.UiGroupBox10.Controls.Add(Me.rqfb10a)
        Me.UiGroupBox10.Controls.Add(Me.rqfb7a)
        Me.UiGroupBox10.Controls.Add(Me.rqfb8a)
        Me.UiGroupBox10.Controls.Add(Me.UiLabel51)
        Me.UiGroupBox10.Controls.Add(Me.UiLabel52)
        Me.UiGroupBox10.Controls.Add(Me.rqfb9a)
        Me.UiGroupBox10.Controls.Add(Me.UiLabel53)
        Me.UiGroupBox10.Controls.Add(Me.UiLabel54)
        Me.UiGroupBox10.Controls.Add(Me.rqfb6a)
        Me.UiGroupBox10.Controls.Add(Me.UiLabel55)
        Me.UiGroupBox10.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiGroupBox10.Location = New System.Drawing.Point(273, 2)
        Me.UiGroupBox10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox10.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox10.Name = "UiGroupBox10"
        Me.UiGroupBox10.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox10.Size = New System.Drawing.Size(263, 231)
        Me.UiGroupBox10.TabIndex = 339
        Me.UiGroupBox10.Text = "人群分布"
        '
        'rqfb10b
        '
        Me.rqfb10b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb10b.FillColor = System.Drawing.Color.White
        Me.rqfb10b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb10b.Location = New System.Drawing.Point(198, 193)
        Me.rqfb10b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb10b.Maximum = 2147483647.0R
        Me.rqfb10b.Minimum = -2147483648.0R
        Me.rqfb10b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb10b.Name = "rqfb10b"
        Me.rqfb10b.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb10b.ReadOnly = True
        Me.rqfb10b.Size = New System.Drawing.Size(50, 25)
        Me.rqfb10b.TabIndex = 358
        Me.rqfb10b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'rqfb7b
        '
        Me.rqfb7b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb7b.FillColor = System.Drawing.Color.White
        Me.rqfb7b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb7b.Location = New System.Drawing.Point(198, 79)
        Me.rqfb7b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb7b.Maximum = 2147483647.0R
        Me.rqfb7b.Minimum = -2147483648.0R
        Me.rqfb7b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb7b.Name = "rqfb7b"
        Me.rqfb7b.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb7b.ReadOnly = True
        Me.rqfb7b.Size = New System.Drawing.Size(50, 25)
        Me.rqfb7b.TabIndex = 355
        Me.rqfb7b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'rqfb8b
        '
        Me.rqfb8b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb8b.FillColor = System.Drawing.Color.White
        Me.rqfb8b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb8b.Location = New System.Drawing.Point(198, 117)
        Me.rqfb8b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb8b.Maximum = 2147483647.0R
        Me.rqfb8b.Minimum = -2147483648.0R
        Me.rqfb8b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb8b.Name = "rqfb8b"
        Me.rqfb8b.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb8b.ReadOnly = True
        Me.rqfb8b.Size = New System.Drawing.Size(50, 25)
        Me.rqfb8b.TabIndex = 356
        Me.rqfb8b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'rqfb9b
        '
        Me.rqfb9b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb9b.FillColor = System.Drawing.Color.White
        Me.rqfb9b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb9b.Location = New System.Drawing.Point(198, 155)
        Me.rqfb9b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb9b.Maximum = 2147483647.0R
        Me.rqfb9b.Minimum = -2147483648.0R
        Me.rqfb9b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb9b.Name = "rqfb9b"
        Me.rqfb9b.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb9b.ReadOnly = True
        Me.rqfb9b.Size = New System.Drawing.Size(50, 25)
        Me.rqfb9b.TabIndex = 357
        Me.rqfb9b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'rqfb6b
        '
        Me.rqfb6b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rqfb6b.FillColor = System.Drawing.Color.White
        Me.rqfb6b.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.rqfb6b.Location = New System.Drawing.Point(198, 41)
        Me.rqfb6b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rqfb6b.Maximum = 2147483647.0R
        Me.rqfb6b.Minimum = -2147483648.0R
        Me.rqfb6b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rqfb6b.Name = "rqfb6b"
        Me.rqfb6b.Padding = New System.Windows.Forms.Padding(5)
        Me.rqfb6b.ReadOnly = True
        Me.rqfb6b.Size = New System.Drawing.Size(50, 25)
        Me.rqfb6b.TabIndex = 354
        Me.rqfb6b.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel49
        '
        Me.UiLabel49.AutoSize = True
        Me.UiLabel49.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel49.Location = New System.Drawing.Point(190, 6)
        Me.UiLabel49.Name = "UiLabel49"
        Me.UiLabel49.Size = New System.Drawing.Size(63, 20)
        Me.UiLabel49.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel49.TabIndex = 352
        Me.UiLabel49.Text = "收治率%"
        Me.UiLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel50
        '
        Me.UiLabel50.AutoSize = True
        Me.UiLabel50.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel50.Location = New System.Drawing.Point(141, 6)
        Me.UiLabel50.Name = "UiLabel50"
        Me.UiLabel50.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel50.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel50.TabIndex = 351
        Me.UiLabel50.Text = "人数"
        Me.UiLabel50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class
End Namespace
