Namespace Sunny.UI.Demo
Partial Class APACHE
    Inherits UIPage

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BTLB = New Sunny.UI.UILabel()
        Me.XbCB = New Sunny.UI.UIComboBox()
        Me.NlTB = New Sunny.UI.UITextBox()
        Me.ChTB = New Sunny.UI.UITextBox()
        Me.ChLabel = New Sunny.UI.UILabel()
        Me.NlLabel = New Sunny.UI.UILabel()
        Me.XbLabel = New Sunny.UI.UILabel()
        Me.ZyhTB = New Sunny.UI.UITextBox()
        Me.ZyhLabel = New Sunny.UI.UILabel()
        Me.XmTB = New Sunny.UI.UITextBox()
        Me.XMLabel = New Sunny.UI.UILabel()
        Me.UiGroupBox1 = New Sunny.UI.UIGroupBox()
        Me.ChsTB = New Sunny.UI.UITextBox()
        Me.Jb2TB = New Sunny.UI.UITextBox()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.Jb1TB = New Sunny.UI.UITextBox()
        Me.Ss2CB = New Sunny.UI.UICheckBox()
        Me.Mxb3CB = New Sunny.UI.UICheckBox()
        Me.Ss1CB = New Sunny.UI.UICheckBox()
        Me.Mxb1CB = New Sunny.UI.UICheckBox()
        Me.Mxb5CB = New Sunny.UI.UICheckBox()
        Me.Mxb2CB = New Sunny.UI.UICheckBox()
        Me.Mxb4CB = New Sunny.UI.UICheckBox()
        Me.UiGroupBox3 = New Sunny.UI.UIGroupBox()
        Me.NlfTB = New Sunny.UI.UITextBox()
        Me.PgrqDTP = New Sunny.UI.UIDatePicker()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiGroupBox4 = New Sunny.UI.UIGroupBox()
        Me.Pao2TB = New Sunny.UI.UITextBox()
        Me.ApsTB = New Sunny.UI.UITextBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel34 = New Sunny.UI.UILabel()
        Me.TTB = New Sunny.UI.UITextBox()
        Me.GCS2CBB = New Sunny.UI.UIComboBox()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.GCS3CBB = New Sunny.UI.UIComboBox()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.GCS1CBB = New Sunny.UI.UIComboBox()
        Me.MapTB = New Sunny.UI.UITextBox()
        Me.UiLabel33 = New Sunny.UI.UILabel()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.UiLabel32 = New Sunny.UI.UILabel()
        Me.Grid = New unvell.ReoGrid.ReoGridControl()
        Me.SbpTB = New Sunny.UI.UITextBox()
        Me.UiLabel31 = New Sunny.UI.UILabel()
        Me.DbpTB = New Sunny.UI.UITextBox()
        Me.UiLabel30 = New Sunny.UI.UILabel()
        Me.UiLabel8 = New Sunny.UI.UILabel()
        Me.UiLabel28 = New Sunny.UI.UILabel()
        Me.UiLabel9 = New Sunny.UI.UILabel()
        Me.HCTTB = New Sunny.UI.UITextBox()
        Me.UiLabel11 = New Sunny.UI.UILabel()
        Me.UiLabel29 = New Sunny.UI.UILabel()
        Me.PTB = New Sunny.UI.UITextBox()
        Me.UiLabel26 = New Sunny.UI.UILabel()
        Me.UiLabel10 = New Sunny.UI.UILabel()
        Me.WbcTB = New Sunny.UI.UITextBox()
        Me.UiLabel13 = New Sunny.UI.UILabel()
        Me.UiLabel27 = New Sunny.UI.UILabel()
        Me.RTB = New Sunny.UI.UITextBox()
        Me.ArfCB = New Sunny.UI.UICheckBox()
        Me.UiLabel12 = New Sunny.UI.UILabel()
        Me.UiLabel24 = New Sunny.UI.UILabel()
        Me.UiLabel17 = New Sunny.UI.UILabel()
        Me.CrTB = New Sunny.UI.UITextBox()
        Me.Hco3TB = New Sunny.UI.UITextBox()
        Me.UiLabel25 = New Sunny.UI.UILabel()
        Me.UiLabel16 = New Sunny.UI.UILabel()
        Me.UiLabel22 = New Sunny.UI.UILabel()
        Me.PhTB = New Sunny.UI.UITextBox()
        Me.KTB = New Sunny.UI.UITextBox()
        Me.UiLabel15 = New Sunny.UI.UILabel()
        Me.UiLabel23 = New Sunny.UI.UILabel()
        Me.UiLabel19 = New Sunny.UI.UILabel()
        Me.UiLabel20 = New Sunny.UI.UILabel()
        Me.Do2TB = New Sunny.UI.UITextBox()
        Me.NaTB = New Sunny.UI.UITextBox()
        Me.UiLabel18 = New Sunny.UI.UILabel()
        Me.UiLabel21 = New Sunny.UI.UILabel()
        Me.UiLabel14 = New Sunny.UI.UILabel()
        Me.HC1TB = New Sunny.UI.UITextBox()
        Me.HC3TB = New Sunny.UI.UITextBox()
        Me.YyTB = New Sunny.UI.UITextBox()
        Me.PfButton = New Sunny.UI.UIButton()
        Me.RzTB = New Sunny.UI.UITextBox()
        Me.RButton = New Sunny.UI.UIButton()
        Me.BcButton = New Sunny.UI.UIButton()
        Me.DyButton = New Sunny.UI.UIButton()
        Me.FhButton = New Sunny.UI.UIButton()
        Me.CxButton = New Sunny.UI.UIButton()
        Me.ZfTB = New Sunny.UI.UITextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SybLB = New Sunny.UI.UILabel()
        Me.A1DGV = New Sunny.UI.UIDataGridView()
        Me.UiGroupBox1.SuspendLayout()
        Me.UiGroupBox3.SuspendLayout()
        Me.UiGroupBox4.SuspendLayout()
        CType(Me.A1DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BTLB
        '
        Me.BTLB.AutoSize = True
        Me.BTLB.Font = New System.Drawing.Font("微软雅黑", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BTLB.Location = New System.Drawing.Point(380, 12)
        Me.BTLB.Name = "BTLB"
        Me.BTLB.Size = New System.Drawing.Size(239, 41)
        Me.BTLB.TabIndex = 298
        Me.BTLB.Text = "APACHE II评分"
        Me.BTLB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XbCB
        '
        Me.XbCB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.XbCB.FillColor = System.Drawing.Color.White
        Me.XbCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XbCB.Items.AddRange(New Object() {"男", "女"})
        Me.XbCB.Location = New System.Drawing.Point(392, 36)
        Me.XbCB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XbCB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.XbCB.Name = "XbCB"
        Me.XbCB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.XbCB.Size = New System.Drawing.Size(63, 29)
        Me.XbCB.TabIndex = 308
        Me.XbCB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NlTB
        '
        Me.NlTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NlTB.FillColor = System.Drawing.Color.White
        Me.NlTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NlTB.Location = New System.Drawing.Point(508, 36)
        Me.NlTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NlTB.Maximum = 2147483647.0R
        Me.NlTB.Minimum = -2147483648.0R
        Me.NlTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.NlTB.Name = "NlTB"
        Me.NlTB.Padding = New System.Windows.Forms.Padding(5)
        Me.NlTB.Size = New System.Drawing.Size(48, 29)
        Me.NlTB.TabIndex = 303
        Me.NlTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ChTB
        '
        Me.ChTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ChTB.FillColor = System.Drawing.Color.White
        Me.ChTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ChTB.Location = New System.Drawing.Point(609, 36)
        Me.ChTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ChTB.Maximum = 2147483647.0R
        Me.ChTB.Minimum = -2147483648.0R
        Me.ChTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ChTB.Name = "ChTB"
        Me.ChTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ChTB.Size = New System.Drawing.Size(48, 29)
        Me.ChTB.TabIndex = 304
        Me.ChTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ChLabel
        '
        Me.ChLabel.AutoSize = True
        Me.ChLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ChLabel.Location = New System.Drawing.Point(559, 40)
        Me.ChLabel.Name = "ChLabel"
        Me.ChLabel.Size = New System.Drawing.Size(58, 21)
        Me.ChLabel.TabIndex = 307
        Me.ChLabel.Text = "床号："
        Me.ChLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NlLabel
        '
        Me.NlLabel.AutoSize = True
        Me.NlLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NlLabel.Location = New System.Drawing.Point(458, 40)
        Me.NlLabel.Name = "NlLabel"
        Me.NlLabel.Size = New System.Drawing.Size(58, 21)
        Me.NlLabel.TabIndex = 306
        Me.NlLabel.Text = "年龄："
        Me.NlLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XbLabel
        '
        Me.XbLabel.AutoSize = True
        Me.XbLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XbLabel.Location = New System.Drawing.Point(342, 40)
        Me.XbLabel.Name = "XbLabel"
        Me.XbLabel.Size = New System.Drawing.Size(58, 21)
        Me.XbLabel.TabIndex = 305
        Me.XbLabel.Text = "性别："
        Me.XbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZyhTB
        '
        Me.ZyhTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZyhTB.FillColor = System.Drawing.Color.White
        Me.ZyhTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZyhTB.Location = New System.Drawing.Point(239, 36)
        Me.ZyhTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZyhTB.Maximum = 2147483647.0R
        Me.ZyhTB.Minimum = -2147483648.0R
        Me.ZyhTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZyhTB.Name = "ZyhTB"
        Me.ZyhTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZyhTB.Size = New System.Drawing.Size(101, 29)
        Me.ZyhTB.TabIndex = 302
        Me.ZyhTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ZyhLabel
        '
        Me.ZyhLabel.AutoSize = True
        Me.ZyhLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZyhLabel.Location = New System.Drawing.Point(173, 40)
        Me.ZyhLabel.Name = "ZyhLabel"
        Me.ZyhLabel.Size = New System.Drawing.Size(74, 21)
        Me.ZyhLabel.TabIndex = 301
        Me.ZyhLabel.Text = "住院号："
        Me.ZyhLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XmTB
        '
        Me.XmTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XmTB.FillColor = System.Drawing.Color.White
        Me.XmTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XmTB.Location = New System.Drawing.Point(59, 36)
        Me.XmTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XmTB.Maximum = 2147483647.0R
        Me.XmTB.Minimum = -2147483648.0R
        Me.XmTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XmTB.Name = "XmTB"
        Me.XmTB.Padding = New System.Windows.Forms.Padding(5)
        Me.XmTB.Size = New System.Drawing.Size(111, 29)
        Me.XmTB.TabIndex = 300
        Me.XmTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'XMLabel
        '
        Me.XMLabel.AutoSize = True
        Me.XMLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XMLabel.Location = New System.Drawing.Point(9, 40)
        Me.XMLabel.Name = "XMLabel"
        Me.XMLabel.Size = New System.Drawing.Size(58, 21)
        Me.XMLabel.TabIndex = 299
        Me.XMLabel.Text = "姓名："
        Me.XMLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.ChsTB)
        Me.UiGroupBox1.Controls.Add(Me.Jb2TB)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel4)
        Me.UiGroupBox1.Controls.Add(Me.Jb1TB)
        Me.UiGroupBox1.Controls.Add(Me.Ss2CB)
        Me.UiGroupBox1.Controls.Add(Me.Mxb3CB)
        Me.UiGroupBox1.Controls.Add(Me.Ss1CB)
        Me.UiGroupBox1.Controls.Add(Me.Mxb1CB)
        Me.UiGroupBox1.Controls.Add(Me.Mxb5CB)
        Me.UiGroupBox1.Controls.Add(Me.Mxb2CB)
        Me.UiGroupBox1.Controls.Add(Me.Mxb4CB)
        Me.UiGroupBox1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox1.Location = New System.Drawing.Point(13, 381)
        Me.UiGroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox1.Size = New System.Drawing.Size(993, 128)
        Me.UiGroupBox1.TabIndex = 324
        Me.UiGroupBox1.Text = "慢性病手术情况"
        '
        'ChsTB
        '
        Me.ChsTB.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChsTB.FillColor = System.Drawing.Color.White
        Me.ChsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ChsTB.Location = New System.Drawing.Point(931, 86)
        Me.ChsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ChsTB.Maximum = 2147483647.0R
        Me.ChsTB.Minimum = -2147483648.0R
        Me.ChsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ChsTB.Name = "ChsTB"
        Me.ChsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ChsTB.ReadOnly = True
        Me.ChsTB.Size = New System.Drawing.Size(48, 29)
        Me.ChsTB.TabIndex = 379
        Me.ChsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Jb2TB
        '
        Me.Jb2TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Jb2TB.FillColor = System.Drawing.Color.White
        Me.Jb2TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Jb2TB.Location = New System.Drawing.Point(540, 86)
        Me.Jb2TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Jb2TB.Maximum = 2147483647.0R
        Me.Jb2TB.Minimum = -2147483648.0R
        Me.Jb2TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Jb2TB.Name = "Jb2TB"
        Me.Jb2TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Jb2TB.ReadOnly = True
        Me.Jb2TB.Size = New System.Drawing.Size(204, 29)
        Me.Jb2TB.TabIndex = 327
        Me.Jb2TB.Visible = False
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel4.Location = New System.Drawing.Point(865, 90)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel4.TabIndex = 378
        Me.UiLabel4.Text = "CHS分："
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Jb1TB
        '
        Me.Jb1TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Jb1TB.FillColor = System.Drawing.Color.White
        Me.Jb1TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Jb1TB.Location = New System.Drawing.Point(369, 86)
        Me.Jb1TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Jb1TB.Maximum = 2147483647.0R
        Me.Jb1TB.Minimum = -2147483648.0R
        Me.Jb1TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Jb1TB.Name = "Jb1TB"
        Me.Jb1TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Jb1TB.ReadOnly = True
        Me.Jb1TB.Size = New System.Drawing.Size(144, 29)
        Me.Jb1TB.TabIndex = 326
        Me.Jb1TB.Visible = False
        '
        'Ss2CB
        '
        Me.Ss2CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ss2CB.Enabled = False
        Me.Ss2CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Ss2CB.Location = New System.Drawing.Point(144, 90)
        Me.Ss2CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Ss2CB.Name = "Ss2CB"
        Me.Ss2CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Ss2CB.Size = New System.Drawing.Size(189, 25)
        Me.Ss2CB.TabIndex = 370
        Me.Ss2CB.Text = "未行手术或急诊手术后"
        '
        'Mxb3CB
        '
        Me.Mxb3CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mxb3CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Mxb3CB.Location = New System.Drawing.Point(423, 40)
        Me.Mxb3CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Mxb3CB.Name = "Mxb3CB"
        Me.Mxb3CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Mxb3CB.Size = New System.Drawing.Size(123, 25)
        Me.Mxb3CB.TabIndex = 366
        Me.Mxb3CB.Text = "严重肝脏疾病"
        '
        'Ss1CB
        '
        Me.Ss1CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ss1CB.Enabled = False
        Me.Ss1CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Ss1CB.Location = New System.Drawing.Point(11, 90)
        Me.Ss1CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Ss1CB.Name = "Ss1CB"
        Me.Ss1CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Ss1CB.Size = New System.Drawing.Size(106, 25)
        Me.Ss1CB.TabIndex = 369
        Me.Ss1CB.Text = "择期手术后"
        '
        'Mxb1CB
        '
        Me.Mxb1CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mxb1CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Mxb1CB.Location = New System.Drawing.Point(9, 40)
        Me.Mxb1CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Mxb1CB.Name = "Mxb1CB"
        Me.Mxb1CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Mxb1CB.Size = New System.Drawing.Size(172, 25)
        Me.Mxb1CB.TabIndex = 364
        Me.Mxb1CB.Text = "严重心血管系统疾病"
        '
        'Mxb5CB
        '
        Me.Mxb5CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mxb5CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Mxb5CB.Location = New System.Drawing.Point(755, 40)
        Me.Mxb5CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Mxb5CB.Name = "Mxb5CB"
        Me.Mxb5CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Mxb5CB.Size = New System.Drawing.Size(156, 25)
        Me.Mxb5CB.TabIndex = 368
        Me.Mxb5CB.Text = "严重免疫功能障碍"
        '
        'Mxb2CB
        '
        Me.Mxb2CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mxb2CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Mxb2CB.Location = New System.Drawing.Point(224, 40)
        Me.Mxb2CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Mxb2CB.Name = "Mxb2CB"
        Me.Mxb2CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Mxb2CB.Size = New System.Drawing.Size(156, 25)
        Me.Mxb2CB.TabIndex = 365
        Me.Mxb2CB.Text = "严重呼吸系统疾病"
        '
        'Mxb4CB
        '
        Me.Mxb4CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mxb4CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Mxb4CB.Location = New System.Drawing.Point(589, 40)
        Me.Mxb4CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Mxb4CB.Name = "Mxb4CB"
        Me.Mxb4CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Mxb4CB.Size = New System.Drawing.Size(123, 25)
        Me.Mxb4CB.TabIndex = 367
        Me.Mxb4CB.Text = "严重肾脏疾病"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Controls.Add(Me.NlfTB)
        Me.UiGroupBox3.Controls.Add(Me.XmTB)
        Me.UiGroupBox3.Controls.Add(Me.ZyhTB)
        Me.UiGroupBox3.Controls.Add(Me.XbCB)
        Me.UiGroupBox3.Controls.Add(Me.ChTB)
        Me.UiGroupBox3.Controls.Add(Me.NlTB)
        Me.UiGroupBox3.Controls.Add(Me.PgrqDTP)
        Me.UiGroupBox3.Controls.Add(Me.UiLabel2)
        Me.UiGroupBox3.Controls.Add(Me.XMLabel)
        Me.UiGroupBox3.Controls.Add(Me.UiLabel1)
        Me.UiGroupBox3.Controls.Add(Me.ZyhLabel)
        Me.UiGroupBox3.Controls.Add(Me.XbLabel)
        Me.UiGroupBox3.Controls.Add(Me.NlLabel)
        Me.UiGroupBox3.Controls.Add(Me.ChLabel)
        Me.UiGroupBox3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox3.Location = New System.Drawing.Point(15, 55)
        Me.UiGroupBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox3.Size = New System.Drawing.Size(991, 77)
        Me.UiGroupBox3.TabIndex = 324
        Me.UiGroupBox3.Text = "基本信息"
        '
        'NlfTB
        '
        Me.NlfTB.Cursor = System.Windows.Forms.Cursors.Default
        Me.NlfTB.FillColor = System.Drawing.Color.White
        Me.NlfTB.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NlfTB.Location = New System.Drawing.Point(931, 36)
        Me.NlfTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NlfTB.Maximum = 2147483647.0R
        Me.NlfTB.Minimum = -2147483648.0R
        Me.NlfTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.NlfTB.Name = "NlfTB"
        Me.NlfTB.Padding = New System.Windows.Forms.Padding(5)
        Me.NlfTB.ReadOnly = True
        Me.NlfTB.Size = New System.Drawing.Size(48, 29)
        Me.NlfTB.TabIndex = 328
        Me.NlfTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'PgrqDTP
        '
        Me.PgrqDTP.FillColor = System.Drawing.Color.White
        Me.PgrqDTP.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.PgrqDTP.Location = New System.Drawing.Point(742, 36)
        Me.PgrqDTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PgrqDTP.MaxLength = 10
        Me.PgrqDTP.MinimumSize = New System.Drawing.Size(63, 0)
        Me.PgrqDTP.Name = "PgrqDTP"
        Me.PgrqDTP.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.PgrqDTP.Size = New System.Drawing.Size(116, 29)
        Me.PgrqDTP.SymbolDropDown = 61555
        Me.PgrqDTP.SymbolNormal = 61555
        Me.PgrqDTP.TabIndex = 326
        Me.PgrqDTP.Text = "2021-01-10"
        Me.PgrqDTP.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.PgrqDTP.Value = New Date(2021, 1, 10, 16, 38, 51, 823)
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(865, 40)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel2.TabIndex = 327
        Me.UiLabel2.Text = "年龄分："
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Location = New System.Drawing.Point(660, 40)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel1.TabIndex = 325
        Me.UiLabel1.Text = "评估日期："
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.Controls.Add(Me.Pao2TB)
        Me.UiGroupBox4.Controls.Add(Me.ApsTB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel3)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel34)
        Me.UiGroupBox4.Controls.Add(Me.TTB)
        Me.UiGroupBox4.Controls.Add(Me.GCS2CBB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel6)
        Me.UiGroupBox4.Controls.Add(Me.GCS3CBB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel7)
        Me.UiGroupBox4.Controls.Add(Me.GCS1CBB)
        Me.UiGroupBox4.Controls.Add(Me.MapTB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel33)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel5)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel32)
        Me.UiGroupBox4.Controls.Add(Me.Grid)
        Me.UiGroupBox4.Controls.Add(Me.SbpTB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel31)
        Me.UiGroupBox4.Controls.Add(Me.DbpTB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel30)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel8)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel28)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel9)
        Me.UiGroupBox4.Controls.Add(Me.HCTTB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel11)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel29)
        Me.UiGroupBox4.Controls.Add(Me.PTB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel26)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel10)
        Me.UiGroupBox4.Controls.Add(Me.WbcTB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel13)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel27)
        Me.UiGroupBox4.Controls.Add(Me.RTB)
        Me.UiGroupBox4.Controls.Add(Me.ArfCB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel12)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel24)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel17)
        Me.UiGroupBox4.Controls.Add(Me.CrTB)
        Me.UiGroupBox4.Controls.Add(Me.Hco3TB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel25)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel16)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel22)
        Me.UiGroupBox4.Controls.Add(Me.PhTB)
        Me.UiGroupBox4.Controls.Add(Me.KTB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel15)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel23)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel19)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel20)
        Me.UiGroupBox4.Controls.Add(Me.Do2TB)
        Me.UiGroupBox4.Controls.Add(Me.NaTB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel18)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel21)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel14)
        Me.UiGroupBox4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox4.Location = New System.Drawing.Point(13, 138)
        Me.UiGroupBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox4.Size = New System.Drawing.Size(993, 237)
        Me.UiGroupBox4.TabIndex = 324
        Me.UiGroupBox4.Text = "急性生理学评分"
        '
        'Pao2TB
        '
        Me.Pao2TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Pao2TB.FillColor = System.Drawing.Color.White
        Me.Pao2TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Pao2TB.Location = New System.Drawing.Point(537, 86)
        Me.Pao2TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Pao2TB.Maximum = 2147483647.0R
        Me.Pao2TB.Minimum = -2147483648.0R
        Me.Pao2TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Pao2TB.Name = "Pao2TB"
        Me.Pao2TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Pao2TB.Size = New System.Drawing.Size(48, 29)
        Me.Pao2TB.TabIndex = 350
        Me.Pao2TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ApsTB
        '
        Me.ApsTB.Cursor = System.Windows.Forms.Cursors.Default
        Me.ApsTB.FillColor = System.Drawing.Color.White
        Me.ApsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ApsTB.Location = New System.Drawing.Point(931, 186)
        Me.ApsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ApsTB.Maximum = 2147483647.0R
        Me.ApsTB.Minimum = -2147483648.0R
        Me.ApsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ApsTB.Name = "ApsTB"
        Me.ApsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ApsTB.ReadOnly = True
        Me.ApsTB.Size = New System.Drawing.Size(48, 29)
        Me.ApsTB.TabIndex = 377
        Me.ApsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel3.Location = New System.Drawing.Point(9, 40)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(44, 21)
        Me.UiLabel3.TabIndex = 328
        Me.UiLabel3.Text = "1、T"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel34
        '
        Me.UiLabel34.AutoSize = True
        Me.UiLabel34.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel34.Location = New System.Drawing.Point(865, 190)
        Me.UiLabel34.Name = "UiLabel34"
        Me.UiLabel34.Size = New System.Drawing.Size(72, 21)
        Me.UiLabel34.TabIndex = 376
        Me.UiLabel34.Text = "APS分："
        Me.UiLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TTB
        '
        Me.TTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TTB.FillColor = System.Drawing.Color.White
        Me.TTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TTB.Location = New System.Drawing.Point(56, 36)
        Me.TTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TTB.Maximum = 2147483647.0R
        Me.TTB.Minimum = -2147483648.0R
        Me.TTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TTB.Name = "TTB"
        Me.TTB.Padding = New System.Windows.Forms.Padding(5)
        Me.TTB.Size = New System.Drawing.Size(48, 29)
        Me.TTB.TabIndex = 326
        Me.TTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'GCS2CBB
        '
        Me.GCS2CBB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.GCS2CBB.FillColor = System.Drawing.Color.White
        Me.GCS2CBB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.GCS2CBB.Items.AddRange(New Object() {"不能发音", "有音无语", "答非所问", "回答不切题", "回答切题"})
        Me.GCS2CBB.Location = New System.Drawing.Point(415, 186)
        Me.GCS2CBB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GCS2CBB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.GCS2CBB.Name = "GCS2CBB"
        Me.GCS2CBB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.GCS2CBB.Size = New System.Drawing.Size(130, 29)
        Me.GCS2CBB.TabIndex = 375
        Me.GCS2CBB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel6
        '
        Me.UiLabel6.AutoSize = True
        Me.UiLabel6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel6.Location = New System.Drawing.Point(107, 40)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(26, 21)
        Me.UiLabel6.TabIndex = 331
        Me.UiLabel6.Text = "℃"
        Me.UiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GCS3CBB
        '
        Me.GCS3CBB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.GCS3CBB.FillColor = System.Drawing.Color.White
        Me.GCS3CBB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.GCS3CBB.Items.AddRange(New Object() {"刺痛无反应", "刺痛过伸", "刺痛屈曲", "刺痛回缩", "定位准确", "遵令动作"})
        Me.GCS3CBB.Location = New System.Drawing.Point(645, 186)
        Me.GCS3CBB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GCS3CBB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.GCS3CBB.Name = "GCS3CBB"
        Me.GCS3CBB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.GCS3CBB.Size = New System.Drawing.Size(130, 29)
        Me.GCS3CBB.TabIndex = 375
        Me.GCS3CBB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel7
        '
        Me.UiLabel7.AutoSize = True
        Me.UiLabel7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel7.Location = New System.Drawing.Point(136, 40)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(64, 21)
        Me.UiLabel7.TabIndex = 333
        Me.UiLabel7.Text = "2、SBP"
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GCS1CBB
        '
        Me.GCS1CBB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.GCS1CBB.FillColor = System.Drawing.Color.White
        Me.GCS1CBB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.GCS1CBB.Items.AddRange(New Object() {"不能睁眼", "刺痛睁眼", "呼之睁眼", "自行睁眼"})
        Me.GCS1CBB.Location = New System.Drawing.Point(185, 186)
        Me.GCS1CBB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.GCS1CBB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.GCS1CBB.Name = "GCS1CBB"
        Me.GCS1CBB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.GCS1CBB.Size = New System.Drawing.Size(130, 29)
        Me.GCS1CBB.TabIndex = 374
        Me.GCS1CBB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MapTB
        '
        Me.MapTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MapTB.FillColor = System.Drawing.Color.White
        Me.MapTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.MapTB.Location = New System.Drawing.Point(400, 36)
        Me.MapTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MapTB.Maximum = 2147483647.0R
        Me.MapTB.Minimum = -2147483648.0R
        Me.MapTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.MapTB.Name = "MapTB"
        Me.MapTB.Padding = New System.Windows.Forms.Padding(5)
        Me.MapTB.ReadOnly = True
        Me.MapTB.Size = New System.Drawing.Size(48, 29)
        Me.MapTB.TabIndex = 332
        Me.MapTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel33
        '
        Me.UiLabel33.AutoSize = True
        Me.UiLabel33.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel33.Location = New System.Drawing.Point(550, 190)
        Me.UiLabel33.Name = "UiLabel33"
        Me.UiLabel33.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel33.TabIndex = 373
        Me.UiLabel33.Text = "③肢体动作"
        Me.UiLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel5
        '
        Me.UiLabel5.AutoSize = True
        Me.UiLabel5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel5.Location = New System.Drawing.Point(451, 40)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(62, 21)
        Me.UiLabel5.TabIndex = 334
        Me.UiLabel5.Text = "mmHg"
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel32
        '
        Me.UiLabel32.AutoSize = True
        Me.UiLabel32.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel32.Location = New System.Drawing.Point(320, 190)
        Me.UiLabel32.Name = "UiLabel32"
        Me.UiLabel32.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel32.TabIndex = 372
        Me.UiLabel32.Text = "②语言反应"
        Me.UiLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Grid
        '
        Me.Grid.BackColor = System.Drawing.Color.White
        Me.Grid.ColumnHeaderContextMenuStrip = Nothing
        Me.Grid.LeadHeaderContextMenuStrip = Nothing
        Me.Grid.Location = New System.Drawing.Point(711, 10)
        Me.Grid.Name = "Grid"
        Me.Grid.RowHeaderContextMenuStrip = Nothing
        Me.Grid.Script = Nothing
        Me.Grid.SheetTabContextMenuStrip = Nothing
        Me.Grid.SheetTabNewButtonVisible = True
        Me.Grid.SheetTabVisible = True
        Me.Grid.SheetTabWidth = 98
        Me.Grid.ShowScrollEndSpacing = True
        Me.Grid.Size = New System.Drawing.Size(173, 77)
        Me.Grid.TabIndex = 325
        Me.Grid.Text = "ReoGridControl1"
        Me.Grid.Visible = False
        '
        'SbpTB
        '
        Me.SbpTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SbpTB.FillColor = System.Drawing.Color.White
        Me.SbpTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.SbpTB.Location = New System.Drawing.Point(203, 36)
        Me.SbpTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.SbpTB.Maximum = 2147483647.0R
        Me.SbpTB.Minimum = -2147483648.0R
        Me.SbpTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.SbpTB.Name = "SbpTB"
        Me.SbpTB.Padding = New System.Windows.Forms.Padding(5)
        Me.SbpTB.Size = New System.Drawing.Size(48, 29)
        Me.SbpTB.TabIndex = 333
        Me.SbpTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel31
        '
        Me.UiLabel31.AutoSize = True
        Me.UiLabel31.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel31.Location = New System.Drawing.Point(90, 190)
        Me.UiLabel31.Name = "UiLabel31"
        Me.UiLabel31.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel31.TabIndex = 371
        Me.UiLabel31.Text = "①睁眼反应"
        Me.UiLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DbpTB
        '
        Me.DbpTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DbpTB.FillColor = System.Drawing.Color.White
        Me.DbpTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DbpTB.Location = New System.Drawing.Point(299, 36)
        Me.DbpTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.DbpTB.Maximum = 2147483647.0R
        Me.DbpTB.Minimum = -2147483648.0R
        Me.DbpTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DbpTB.Name = "DbpTB"
        Me.DbpTB.Padding = New System.Windows.Forms.Padding(5)
        Me.DbpTB.Size = New System.Drawing.Size(48, 29)
        Me.DbpTB.TabIndex = 333
        Me.DbpTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel30
        '
        Me.UiLabel30.AutoSize = True
        Me.UiLabel30.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel30.Location = New System.Drawing.Point(9, 190)
        Me.UiLabel30.Name = "UiLabel30"
        Me.UiLabel30.Size = New System.Drawing.Size(76, 21)
        Me.UiLabel30.TabIndex = 370
        Me.UiLabel30.Text = "12、GCS"
        Me.UiLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel8
        '
        Me.UiLabel8.AutoSize = True
        Me.UiLabel8.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel8.Location = New System.Drawing.Point(254, 40)
        Me.UiLabel8.Name = "UiLabel8"
        Me.UiLabel8.Size = New System.Drawing.Size(42, 21)
        Me.UiLabel8.TabIndex = 335
        Me.UiLabel8.Text = "DBP"
        Me.UiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel28
        '
        Me.UiLabel28.AutoSize = True
        Me.UiLabel28.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel28.Location = New System.Drawing.Point(938, 140)
        Me.UiLabel28.Name = "UiLabel28"
        Me.UiLabel28.Size = New System.Drawing.Size(24, 21)
        Me.UiLabel28.TabIndex = 369
        Me.UiLabel28.Text = "%"
        Me.UiLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel9
        '
        Me.UiLabel9.AutoSize = True
        Me.UiLabel9.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel9.Location = New System.Drawing.Point(350, 40)
        Me.UiLabel9.Name = "UiLabel9"
        Me.UiLabel9.Size = New System.Drawing.Size(47, 21)
        Me.UiLabel9.TabIndex = 336
        Me.UiLabel9.Text = "MAP"
        Me.UiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HCTTB
        '
        Me.HCTTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HCTTB.FillColor = System.Drawing.Color.White
        Me.HCTTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HCTTB.Location = New System.Drawing.Point(887, 136)
        Me.HCTTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HCTTB.Maximum = 2147483647.0R
        Me.HCTTB.Minimum = -2147483648.0R
        Me.HCTTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HCTTB.Name = "HCTTB"
        Me.HCTTB.Padding = New System.Windows.Forms.Padding(5)
        Me.HCTTB.Size = New System.Drawing.Size(48, 29)
        Me.HCTTB.TabIndex = 367
        Me.HCTTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel11
        '
        Me.UiLabel11.AutoSize = True
        Me.UiLabel11.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel11.Location = New System.Drawing.Point(516, 40)
        Me.UiLabel11.Name = "UiLabel11"
        Me.UiLabel11.Size = New System.Drawing.Size(45, 21)
        Me.UiLabel11.TabIndex = 338
        Me.UiLabel11.Text = "3、P"
        Me.UiLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel29
        '
        Me.UiLabel29.AutoSize = True
        Me.UiLabel29.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel29.Location = New System.Drawing.Point(808, 140)
        Me.UiLabel29.Name = "UiLabel29"
        Me.UiLabel29.Size = New System.Drawing.Size(76, 21)
        Me.UiLabel29.TabIndex = 368
        Me.UiLabel29.Text = "11、HCT"
        Me.UiLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PTB
        '
        Me.PTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PTB.FillColor = System.Drawing.Color.White
        Me.PTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.PTB.Location = New System.Drawing.Point(564, 36)
        Me.PTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PTB.Maximum = 2147483647.0R
        Me.PTB.Minimum = -2147483648.0R
        Me.PTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.PTB.Name = "PTB"
        Me.PTB.Padding = New System.Windows.Forms.Padding(5)
        Me.PTB.Size = New System.Drawing.Size(48, 29)
        Me.PTB.TabIndex = 337
        Me.PTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel26
        '
        Me.UiLabel26.AutoSize = True
        Me.UiLabel26.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel26.Location = New System.Drawing.Point(729, 140)
        Me.UiLabel26.Name = "UiLabel26"
        Me.UiLabel26.Size = New System.Drawing.Size(76, 21)
        Me.UiLabel26.TabIndex = 366
        Me.UiLabel26.Text = "×10^9/L"
        Me.UiLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel10
        '
        Me.UiLabel10.AutoSize = True
        Me.UiLabel10.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel10.Location = New System.Drawing.Point(615, 40)
        Me.UiLabel10.Name = "UiLabel10"
        Me.UiLabel10.Size = New System.Drawing.Size(45, 21)
        Me.UiLabel10.TabIndex = 339
        Me.UiLabel10.Text = "bpm"
        Me.UiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WbcTB
        '
        Me.WbcTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WbcTB.FillColor = System.Drawing.Color.White
        Me.WbcTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.WbcTB.Location = New System.Drawing.Point(678, 136)
        Me.WbcTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.WbcTB.Maximum = 2147483647.0R
        Me.WbcTB.Minimum = -2147483648.0R
        Me.WbcTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.WbcTB.Name = "WbcTB"
        Me.WbcTB.Padding = New System.Windows.Forms.Padding(5)
        Me.WbcTB.Size = New System.Drawing.Size(48, 29)
        Me.WbcTB.TabIndex = 364
        Me.WbcTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel13
        '
        Me.UiLabel13.AutoSize = True
        Me.UiLabel13.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel13.Location = New System.Drawing.Point(663, 40)
        Me.UiLabel13.Name = "UiLabel13"
        Me.UiLabel13.Size = New System.Drawing.Size(45, 21)
        Me.UiLabel13.TabIndex = 341
        Me.UiLabel13.Text = "4、R"
        Me.UiLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel27
        '
        Me.UiLabel27.AutoSize = True
        Me.UiLabel27.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel27.Location = New System.Drawing.Point(594, 140)
        Me.UiLabel27.Name = "UiLabel27"
        Me.UiLabel27.Size = New System.Drawing.Size(81, 21)
        Me.UiLabel27.TabIndex = 365
        Me.UiLabel27.Text = "10、WBC"
        Me.UiLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RTB
        '
        Me.RTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RTB.FillColor = System.Drawing.Color.White
        Me.RTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RTB.Location = New System.Drawing.Point(711, 36)
        Me.RTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RTB.Maximum = 2147483647.0R
        Me.RTB.Minimum = -2147483648.0R
        Me.RTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RTB.Name = "RTB"
        Me.RTB.Padding = New System.Windows.Forms.Padding(5)
        Me.RTB.Size = New System.Drawing.Size(48, 29)
        Me.RTB.TabIndex = 340
        Me.RTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ArfCB
        '
        Me.ArfCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ArfCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ArfCB.Location = New System.Drawing.Point(536, 138)
        Me.ArfCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ArfCB.Name = "ArfCB"
        Me.ArfCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.ArfCB.Size = New System.Drawing.Size(55, 25)
        Me.ArfCB.TabIndex = 363
        Me.ArfCB.Text = "ARF"
        '
        'UiLabel12
        '
        Me.UiLabel12.AutoSize = True
        Me.UiLabel12.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel12.Location = New System.Drawing.Point(762, 40)
        Me.UiLabel12.Name = "UiLabel12"
        Me.UiLabel12.Size = New System.Drawing.Size(49, 21)
        Me.UiLabel12.TabIndex = 342
        Me.UiLabel12.Text = "次/分"
        Me.UiLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel24
        '
        Me.UiLabel24.AutoSize = True
        Me.UiLabel24.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel24.Location = New System.Drawing.Point(469, 140)
        Me.UiLabel24.Name = "UiLabel24"
        Me.UiLabel24.Size = New System.Drawing.Size(64, 21)
        Me.UiLabel24.TabIndex = 362
        Me.UiLabel24.Text = "umol/L"
        Me.UiLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel17
        '
        Me.UiLabel17.AutoSize = True
        Me.UiLabel17.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel17.Location = New System.Drawing.Point(9, 90)
        Me.UiLabel17.Name = "UiLabel17"
        Me.UiLabel17.Size = New System.Drawing.Size(57, 21)
        Me.UiLabel17.TabIndex = 346
        Me.UiLabel17.Text = "5、PH"
        Me.UiLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CrTB
        '
        Me.CrTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CrTB.FillColor = System.Drawing.Color.White
        Me.CrTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CrTB.Location = New System.Drawing.Point(418, 136)
        Me.CrTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CrTB.Maximum = 2147483647.0R
        Me.CrTB.Minimum = -2147483648.0R
        Me.CrTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CrTB.Name = "CrTB"
        Me.CrTB.Padding = New System.Windows.Forms.Padding(5)
        Me.CrTB.Size = New System.Drawing.Size(48, 29)
        Me.CrTB.TabIndex = 360
        Me.CrTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Hco3TB
        '
        Me.Hco3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Hco3TB.FillColor = System.Drawing.Color.White
        Me.Hco3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hco3TB.Location = New System.Drawing.Point(249, 86)
        Me.Hco3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Hco3TB.Maximum = 2147483647.0R
        Me.Hco3TB.Minimum = -2147483648.0R
        Me.Hco3TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hco3TB.Name = "Hco3TB"
        Me.Hco3TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Hco3TB.Size = New System.Drawing.Size(48, 29)
        Me.Hco3TB.TabIndex = 343
        Me.Hco3TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel25
        '
        Me.UiLabel25.AutoSize = True
        Me.UiLabel25.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel25.Location = New System.Drawing.Point(363, 140)
        Me.UiLabel25.Name = "UiLabel25"
        Me.UiLabel25.Size = New System.Drawing.Size(52, 21)
        Me.UiLabel25.TabIndex = 361
        Me.UiLabel25.Text = "9、Cr"
        Me.UiLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel16
        '
        Me.UiLabel16.AutoSize = True
        Me.UiLabel16.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel16.Location = New System.Drawing.Point(299, 90)
        Me.UiLabel16.Name = "UiLabel16"
        Me.UiLabel16.Size = New System.Drawing.Size(69, 21)
        Me.UiLabel16.TabIndex = 347
        Me.UiLabel16.Text = "mmol/L"
        Me.UiLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel22
        '
        Me.UiLabel22.AutoSize = True
        Me.UiLabel22.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel22.Location = New System.Drawing.Point(291, 140)
        Me.UiLabel22.Name = "UiLabel22"
        Me.UiLabel22.Size = New System.Drawing.Size(69, 21)
        Me.UiLabel22.TabIndex = 359
        Me.UiLabel22.Text = "mmol/L"
        Me.UiLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PhTB
        '
        Me.PhTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PhTB.FillColor = System.Drawing.Color.White
        Me.PhTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.PhTB.Location = New System.Drawing.Point(68, 86)
        Me.PhTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PhTB.Maximum = 2147483647.0R
        Me.PhTB.Minimum = -2147483648.0R
        Me.PhTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.PhTB.Name = "PhTB"
        Me.PhTB.Padding = New System.Windows.Forms.Padding(5)
        Me.PhTB.Size = New System.Drawing.Size(48, 29)
        Me.PhTB.TabIndex = 345
        Me.PhTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'KTB
        '
        Me.KTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.KTB.FillColor = System.Drawing.Color.White
        Me.KTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.KTB.Location = New System.Drawing.Point(240, 136)
        Me.KTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.KTB.Maximum = 2147483647.0R
        Me.KTB.Minimum = -2147483648.0R
        Me.KTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.KTB.Name = "KTB"
        Me.KTB.Padding = New System.Windows.Forms.Padding(5)
        Me.KTB.Size = New System.Drawing.Size(48, 29)
        Me.KTB.TabIndex = 357
        Me.KTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel15
        '
        Me.UiLabel15.AutoSize = True
        Me.UiLabel15.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel15.Location = New System.Drawing.Point(118, 90)
        Me.UiLabel15.Name = "UiLabel15"
        Me.UiLabel15.Size = New System.Drawing.Size(129, 21)
        Me.UiLabel15.TabIndex = 348
        Me.UiLabel15.Text = "HCO3(无血气时)"
        Me.UiLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel23
        '
        Me.UiLabel23.AutoSize = True
        Me.UiLabel23.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel23.Location = New System.Drawing.Point(192, 140)
        Me.UiLabel23.Name = "UiLabel23"
        Me.UiLabel23.Size = New System.Drawing.Size(45, 21)
        Me.UiLabel23.TabIndex = 358
        Me.UiLabel23.Text = "8、K"
        Me.UiLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel19
        '
        Me.UiLabel19.AutoSize = True
        Me.UiLabel19.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel19.Location = New System.Drawing.Point(370, 90)
        Me.UiLabel19.Name = "UiLabel19"
        Me.UiLabel19.Size = New System.Drawing.Size(165, 21)
        Me.UiLabel19.TabIndex = 351
        Me.UiLabel19.Text = "6、PaO2(FiO2<50%)"
        Me.UiLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel20
        '
        Me.UiLabel20.AutoSize = True
        Me.UiLabel20.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel20.Location = New System.Drawing.Point(120, 140)
        Me.UiLabel20.Name = "UiLabel20"
        Me.UiLabel20.Size = New System.Drawing.Size(69, 21)
        Me.UiLabel20.TabIndex = 356
        Me.UiLabel20.Text = "mmol/L"
        Me.UiLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Do2TB
        '
        Me.Do2TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Do2TB.FillColor = System.Drawing.Color.White
        Me.Do2TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Do2TB.Location = New System.Drawing.Point(761, 86)
        Me.Do2TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Do2TB.Maximum = 2147483647.0R
        Me.Do2TB.Minimum = -2147483648.0R
        Me.Do2TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Do2TB.Name = "Do2TB"
        Me.Do2TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Do2TB.Size = New System.Drawing.Size(48, 29)
        Me.Do2TB.TabIndex = 349
        Me.Do2TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'NaTB
        '
        Me.NaTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NaTB.FillColor = System.Drawing.Color.White
        Me.NaTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NaTB.Location = New System.Drawing.Point(69, 136)
        Me.NaTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NaTB.Maximum = 2147483647.0R
        Me.NaTB.Minimum = -2147483648.0R
        Me.NaTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.NaTB.Name = "NaTB"
        Me.NaTB.Padding = New System.Windows.Forms.Padding(5)
        Me.NaTB.Size = New System.Drawing.Size(48, 29)
        Me.NaTB.TabIndex = 354
        Me.NaTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel18
        '
        Me.UiLabel18.AutoSize = True
        Me.UiLabel18.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel18.Location = New System.Drawing.Point(811, 90)
        Me.UiLabel18.Name = "UiLabel18"
        Me.UiLabel18.Size = New System.Drawing.Size(62, 21)
        Me.UiLabel18.TabIndex = 352
        Me.UiLabel18.Text = "mmHg"
        Me.UiLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel21
        '
        Me.UiLabel21.AutoSize = True
        Me.UiLabel21.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel21.Location = New System.Drawing.Point(9, 140)
        Me.UiLabel21.Name = "UiLabel21"
        Me.UiLabel21.Size = New System.Drawing.Size(57, 21)
        Me.UiLabel21.TabIndex = 355
        Me.UiLabel21.Text = "7、Na"
        Me.UiLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel14
        '
        Me.UiLabel14.AutoSize = True
        Me.UiLabel14.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel14.Location = New System.Drawing.Point(587, 90)
        Me.UiLabel14.Name = "UiLabel14"
        Me.UiLabel14.Size = New System.Drawing.Size(172, 21)
        Me.UiLabel14.TabIndex = 353
        Me.UiLabel14.Text = "A-aDO2(FiO2>=50%)"
        Me.UiLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HC1TB
        '
        Me.HC1TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HC1TB.FillColor = System.Drawing.Color.White
        Me.HC1TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HC1TB.Location = New System.Drawing.Point(27, 16)
        Me.HC1TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HC1TB.Maximum = 2147483647.0R
        Me.HC1TB.Minimum = -2147483648.0R
        Me.HC1TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HC1TB.Name = "HC1TB"
        Me.HC1TB.Padding = New System.Windows.Forms.Padding(5)
        Me.HC1TB.Size = New System.Drawing.Size(132, 29)
        Me.HC1TB.TabIndex = 326
        Me.HC1TB.Visible = False
        '
        'HC3TB
        '
        Me.HC3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HC3TB.FillColor = System.Drawing.Color.White
        Me.HC3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HC3TB.Location = New System.Drawing.Point(167, 16)
        Me.HC3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HC3TB.Maximum = 2147483647.0R
        Me.HC3TB.Minimum = -2147483648.0R
        Me.HC3TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HC3TB.Name = "HC3TB"
        Me.HC3TB.Padding = New System.Windows.Forms.Padding(5)
        Me.HC3TB.Size = New System.Drawing.Size(171, 29)
        Me.HC3TB.TabIndex = 327
        Me.HC3TB.Text = "唯一值"
        Me.HC3TB.Visible = False
        '
        'YyTB
        '
        Me.YyTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YyTB.FillColor = System.Drawing.Color.White
        Me.YyTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YyTB.Location = New System.Drawing.Point(828, 16)
        Me.YyTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.YyTB.Maximum = 2147483647.0R
        Me.YyTB.Minimum = -2147483648.0R
        Me.YyTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.YyTB.Name = "YyTB"
        Me.YyTB.Padding = New System.Windows.Forms.Padding(5)
        Me.YyTB.Size = New System.Drawing.Size(164, 29)
        Me.YyTB.TabIndex = 328
        Me.YyTB.Visible = False
        '
        'PfButton
        '
        Me.PfButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PfButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.PfButton.Location = New System.Drawing.Point(16, 530)
        Me.PfButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.PfButton.Name = "PfButton"
        Me.PfButton.Size = New System.Drawing.Size(85, 37)
        Me.PfButton.TabIndex = 330
        Me.PfButton.Text = "评分"
        '
        'RzTB
        '
        Me.RzTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RzTB.FillColor = System.Drawing.Color.White
        Me.RzTB.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RzTB.Location = New System.Drawing.Point(281, 534)
        Me.RzTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RzTB.Maximum = 2147483647.0R
        Me.RzTB.Minimum = -2147483648.0R
        Me.RzTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RzTB.Name = "RzTB"
        Me.RzTB.Padding = New System.Windows.Forms.Padding(5)
        Me.RzTB.ReadOnly = True
        Me.RzTB.Size = New System.Drawing.Size(80, 29)
        Me.RzTB.TabIndex = 333
        Me.RzTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'RButton
        '
        Me.RButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RButton.Location = New System.Drawing.Point(185, 530)
        Me.RButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RButton.Name = "RButton"
        Me.RButton.Size = New System.Drawing.Size(85, 37)
        Me.RButton.TabIndex = 332
        Me.RButton.Text = "R值"
        '
        'BcButton
        '
        Me.BcButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BcButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BcButton.Location = New System.Drawing.Point(370, 530)
        Me.BcButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.BcButton.Name = "BcButton"
        Me.BcButton.Size = New System.Drawing.Size(85, 37)
        Me.BcButton.TabIndex = 334
        Me.BcButton.Text = "保存"
        '
        'DyButton
        '
        Me.DyButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DyButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DyButton.Location = New System.Drawing.Point(470, 530)
        Me.DyButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DyButton.Name = "DyButton"
        Me.DyButton.Size = New System.Drawing.Size(85, 37)
        Me.DyButton.TabIndex = 335
        Me.DyButton.Text = "打印"
        '
        'FhButton
        '
        Me.FhButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FhButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FhButton.Location = New System.Drawing.Point(670, 530)
        Me.FhButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FhButton.Name = "FhButton"
        Me.FhButton.Size = New System.Drawing.Size(85, 37)
        Me.FhButton.TabIndex = 337
        Me.FhButton.Text = "返回"
        Me.FhButton.Visible = False
        '
        'CxButton
        '
        Me.CxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CxButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CxButton.Location = New System.Drawing.Point(570, 530)
        Me.CxButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CxButton.Name = "CxButton"
        Me.CxButton.Size = New System.Drawing.Size(85, 37)
        Me.CxButton.TabIndex = 336
        Me.CxButton.Text = "查询"
        '
        'ZfTB
        '
        Me.ZfTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZfTB.FillColor = System.Drawing.Color.White
        Me.ZfTB.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ZfTB.Location = New System.Drawing.Point(112, 534)
        Me.ZfTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZfTB.Maximum = 2147483647.0R
        Me.ZfTB.Minimum = -2147483648.0R
        Me.ZfTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZfTB.Name = "ZfTB"
        Me.ZfTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZfTB.Size = New System.Drawing.Size(62, 29)
        Me.ZfTB.TabIndex = 334
        Me.ZfTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(918, 544)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 19)
        Me.Label3.TabIndex = 338
        Me.Label3.Text = "版权：elmevia"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SybLB
        '
        Me.SybLB.AutoSize = True
        Me.SybLB.Font = New System.Drawing.Font("微软雅黑", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SybLB.Location = New System.Drawing.Point(767, 526)
        Me.SybLB.Name = "SybLB"
        Me.SybLB.Size = New System.Drawing.Size(146, 41)
        Me.SybLB.TabIndex = 339
        Me.SybLB.Text = "试用版本"
        Me.SybLB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SybLB.Visible = False
        '
        'A1DGV
        '
        Me.A1DGV.AllowUserToAddRows = False
        Me.A1DGV.AllowUserToDeleteRows = False
        Me.A1DGV.AllowUserToResizeColumns = False
        Me.A1DGV.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.A1DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.A1DGV.BackgroundColor = System.Drawing.Color.White
        Me.A1DGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.A1DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.A1DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.A1DGV.DefaultCellStyle = DataGridViewCellStyle9
        Me.A1DGV.EnableHeadersVisualStyles = False
        Me.A1DGV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.A1DGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.A1DGV.Location = New System.Drawing.Point(669, 12)
        Me.A1DGV.Name = "A1DGV"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.A1DGV.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.A1DGV.RowTemplate.Height = 29
        Me.A1DGV.SelectedIndex = -1
        Me.A1DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.A1DGV.ShowGridLine = True
        Me.A1DGV.Size = New System.Drawing.Size(149, 51)
        Me.A1DGV.TabIndex = 343
        Me.A1DGV.Visible = False
        '
        'APACHE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 584)
        Me.Controls.Add(Me.A1DGV)
        Me.Controls.Add(Me.SybLB)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ZfTB)
        Me.Controls.Add(Me.FhButton)
        Me.Controls.Add(Me.CxButton)
        Me.Controls.Add(Me.DyButton)
        Me.Controls.Add(Me.BcButton)
        Me.Controls.Add(Me.RzTB)
        Me.Controls.Add(Me.RButton)
        Me.Controls.Add(Me.PfButton)
        Me.Controls.Add(Me.YyTB)
        Me.Controls.Add(Me.HC3TB)
        Me.Controls.Add(Me.HC1TB)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.UiGroupBox4)
        Me.Controls.Add(Me.BTLB)
        Me.Name = "APACHE"
        Me.Text = "FPage1"
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        CType(Me.A1DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
