Namespace Sunny.UI.Demo
Partial Class NUTRIC
    Inherits UIPage

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Me.DGV1 = New Sunny.UI.UIDataGridView()
        Me.YyTB = New Sunny.UI.UITextBox()
        Me.BTLB = New Sunny.UI.UILabel()
        Me.HC3TB = New Sunny.UI.UITextBox()
        Me.UiGroupBox3 = New Sunny.UI.UIGroupBox()
        Me.XmTB = New Sunny.UI.UITextBox()
        Me.ZyhTB = New Sunny.UI.UITextBox()
        Me.XbCB = New Sunny.UI.UIComboBox()
        Me.ChTB = New Sunny.UI.UITextBox()
        Me.NlTB = New Sunny.UI.UITextBox()
        Me.PgrqDTP = New Sunny.UI.UIDatePicker()
        Me.XMLabel = New Sunny.UI.UILabel()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.ZyhLabel = New Sunny.UI.UILabel()
        Me.XbLabel = New Sunny.UI.UILabel()
        Me.NlLabel = New Sunny.UI.UILabel()
        Me.ChLabel = New Sunny.UI.UILabel()
        Me.UiGroupBox7 = New Sunny.UI.UIGroupBox()
        Me.C2Button = New Sunny.UI.UIButton()
        Me.C1Button = New Sunny.UI.UIButton()
        Me.FZ1TB = New Sunny.UI.UITextBox()
        Me.Z1TB = New Sunny.UI.UITextBox()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.FZ6TB = New Sunny.UI.UITextBox()
        Me.FZ3TB = New Sunny.UI.UITextBox()
        Me.FZ4TB = New Sunny.UI.UITextBox()
        Me.FZ5TB = New Sunny.UI.UITextBox()
        Me.FZ2TB = New Sunny.UI.UITextBox()
        Me.UiLabel30 = New Sunny.UI.UILabel()
        Me.UiLabel31 = New Sunny.UI.UILabel()
        Me.Z6TB = New Sunny.UI.UITextBox()
        Me.Z3TB = New Sunny.UI.UITextBox()
        Me.Z4TB = New Sunny.UI.UITextBox()
        Me.UiLabel33 = New Sunny.UI.UILabel()
        Me.UiLabel34 = New Sunny.UI.UILabel()
        Me.Z5TB = New Sunny.UI.UITextBox()
        Me.UiLabel35 = New Sunny.UI.UILabel()
        Me.UiLabel36 = New Sunny.UI.UILabel()
        Me.Z2TB = New Sunny.UI.UITextBox()
        Me.UiLabel37 = New Sunny.UI.UILabel()
        Me.zfTB = New Sunny.UI.UITextBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiGroupBox1 = New Sunny.UI.UIGroupBox()
        Me.Hbz0CB = New Sunny.UI.UICheckBox()
        Me.Hbz28CB = New Sunny.UI.UICheckBox()
        Me.Hbz27CB = New Sunny.UI.UICheckBox()
        Me.Hbz26CB = New Sunny.UI.UICheckBox()
        Me.Hbz25CB = New Sunny.UI.UICheckBox()
        Me.Hbz20CB = New Sunny.UI.UICheckBox()
        Me.Hbz19CB = New Sunny.UI.UICheckBox()
        Me.Hbz23CB = New Sunny.UI.UICheckBox()
        Me.Hbz22CB = New Sunny.UI.UICheckBox()
        Me.Hbz21CB = New Sunny.UI.UICheckBox()
        Me.Hbz18CB = New Sunny.UI.UICheckBox()
        Me.Hbz15CB = New Sunny.UI.UICheckBox()
        Me.Hbz14CB = New Sunny.UI.UICheckBox()
        Me.Hbz16CB = New Sunny.UI.UICheckBox()
        Me.Hbz24CB = New Sunny.UI.UICheckBox()
        Me.Hbz17CB = New Sunny.UI.UICheckBox()
        Me.Hbz13CB = New Sunny.UI.UICheckBox()
        Me.Hbz12CB = New Sunny.UI.UICheckBox()
        Me.Hbz11CB = New Sunny.UI.UICheckBox()
        Me.Hbz10CB = New Sunny.UI.UICheckBox()
        Me.Hbz9CB = New Sunny.UI.UICheckBox()
        Me.Hbz8CB = New Sunny.UI.UICheckBox()
        Me.Hbz7CB = New Sunny.UI.UICheckBox()
        Me.Hbz6CB = New Sunny.UI.UICheckBox()
        Me.Hbz5CB = New Sunny.UI.UICheckBox()
        Me.Hbz4CB = New Sunny.UI.UICheckBox()
        Me.Hbz3CB = New Sunny.UI.UICheckBox()
        Me.Hbz2CB = New Sunny.UI.UICheckBox()
        Me.Hbz1CB = New Sunny.UI.UICheckBox()
        Me.Grid = New unvell.ReoGrid.ReoGridControl()
        Me.CxButton = New Sunny.UI.UIButton()
        Me.DyButton = New Sunny.UI.UIButton()
        Me.BcButton = New Sunny.UI.UIButton()
        Me.SybLB = New Sunny.UI.UILabel()
        Me.HbznrTB = New Sunny.UI.UITextBox()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.FhButton = New Sunny.UI.UIButton()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        Me.UiGroupBox7.SuspendLayout()
        Me.UiGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeColumns = False
        Me.DGV1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGV1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV1.BackgroundColor = System.Drawing.Color.White
        Me.DGV1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV1.EnableHeadersVisualStyles = False
        Me.DGV1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DGV1.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGV1.Location = New System.Drawing.Point(607, 12)
        Me.DGV1.Name = "DGV1"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.DGV1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV1.RowTemplate.Height = 29
        Me.DGV1.SelectedIndex = -1
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV1.ShowGridLine = True
        Me.DGV1.Size = New System.Drawing.Size(149, 51)
        Me.DGV1.TabIndex = 361
        Me.DGV1.Visible = False
        '
        'YyTB
        '
        Me.YyTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YyTB.FillColor = System.Drawing.Color.White
        Me.YyTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YyTB.Location = New System.Drawing.Point(776, 16)
        Me.YyTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.YyTB.Maximum = 2147483647.0R
        Me.YyTB.Minimum = -2147483648.0R
        Me.YyTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.YyTB.Name = "YyTB"
        Me.YyTB.Padding = New System.Windows.Forms.Padding(5)
        Me.YyTB.Size = New System.Drawing.Size(164, 29)
        Me.YyTB.TabIndex = 350
        Me.YyTB.Visible = False
        Me.YyTB.Watermark = "医院名称"
        '
        'BTLB
        '
        Me.BTLB.AutoSize = True
        Me.BTLB.Font = New System.Drawing.Font("微软雅黑", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BTLB.Location = New System.Drawing.Point(267, 12)
        Me.BTLB.Name = "BTLB"
        Me.BTLB.Size = New System.Drawing.Size(425, 41)
        Me.BTLB.TabIndex = 344
        Me.BTLB.Text = "重症营养风险NUTRIC评分表"
        Me.BTLB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HC3TB
        '
        Me.HC3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HC3TB.FillColor = System.Drawing.Color.White
        Me.HC3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HC3TB.Location = New System.Drawing.Point(13, 12)
        Me.HC3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HC3TB.Maximum = 2147483647.0R
        Me.HC3TB.Minimum = -2147483648.0R
        Me.HC3TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HC3TB.Name = "HC3TB"
        Me.HC3TB.Padding = New System.Windows.Forms.Padding(5)
        Me.HC3TB.Size = New System.Drawing.Size(94, 29)
        Me.HC3TB.TabIndex = 351
        Me.HC3TB.Visible = False
        Me.HC3TB.Watermark = "唯一值"
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Controls.Add(Me.XmTB)
        Me.UiGroupBox3.Controls.Add(Me.ZyhTB)
        Me.UiGroupBox3.Controls.Add(Me.XbCB)
        Me.UiGroupBox3.Controls.Add(Me.ChTB)
        Me.UiGroupBox3.Controls.Add(Me.NlTB)
        Me.UiGroupBox3.Controls.Add(Me.PgrqDTP)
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
        Me.UiGroupBox3.Size = New System.Drawing.Size(942, 77)
        Me.UiGroupBox3.TabIndex = 346
        Me.UiGroupBox3.Text = "基本信息"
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
        Me.XmTB.TabIndex = 328
        Me.XmTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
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
        Me.ZyhTB.Size = New System.Drawing.Size(92, 29)
        Me.ZyhTB.TabIndex = 330
        Me.ZyhTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'XbCB
        '
        Me.XbCB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.XbCB.FillColor = System.Drawing.Color.White
        Me.XbCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XbCB.Items.AddRange(New Object() {"男", "女"})
        Me.XbCB.Location = New System.Drawing.Point(384, 36)
        Me.XbCB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XbCB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.XbCB.Name = "XbCB"
        Me.XbCB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.XbCB.Size = New System.Drawing.Size(63, 29)
        Me.XbCB.TabIndex = 336
        Me.XbCB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChTB
        '
        Me.ChTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ChTB.FillColor = System.Drawing.Color.White
        Me.ChTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ChTB.Location = New System.Drawing.Point(601, 36)
        Me.ChTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ChTB.Maximum = 2147483647.0R
        Me.ChTB.Minimum = -2147483648.0R
        Me.ChTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ChTB.Name = "ChTB"
        Me.ChTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ChTB.Size = New System.Drawing.Size(48, 29)
        Me.ChTB.TabIndex = 332
        Me.ChTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'NlTB
        '
        Me.NlTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NlTB.FillColor = System.Drawing.Color.White
        Me.NlTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NlTB.Location = New System.Drawing.Point(500, 36)
        Me.NlTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NlTB.Maximum = 2147483647.0R
        Me.NlTB.Minimum = -2147483648.0R
        Me.NlTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.NlTB.Name = "NlTB"
        Me.NlTB.Padding = New System.Windows.Forms.Padding(5)
        Me.NlTB.Size = New System.Drawing.Size(48, 29)
        Me.NlTB.TabIndex = 331
        Me.NlTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'PgrqDTP
        '
        Me.PgrqDTP.FillColor = System.Drawing.Color.White
        Me.PgrqDTP.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.PgrqDTP.Location = New System.Drawing.Point(792, 36)
        Me.PgrqDTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PgrqDTP.MaxLength = 10
        Me.PgrqDTP.MinimumSize = New System.Drawing.Size(63, 0)
        Me.PgrqDTP.Name = "PgrqDTP"
        Me.PgrqDTP.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.PgrqDTP.Size = New System.Drawing.Size(116, 29)
        Me.PgrqDTP.SymbolDropDown = 61555
        Me.PgrqDTP.SymbolNormal = 61555
        Me.PgrqDTP.TabIndex = 338
        Me.PgrqDTP.Text = "2021-01-10"
        Me.PgrqDTP.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.PgrqDTP.Value = New Date(2021, 1, 10, 16, 38, 51, 823)
        '
        'XMLabel
        '
        Me.XMLabel.AutoSize = True
        Me.XMLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XMLabel.Location = New System.Drawing.Point(9, 40)
        Me.XMLabel.Name = "XMLabel"
        Me.XMLabel.Size = New System.Drawing.Size(58, 21)
        Me.XMLabel.TabIndex = 327
        Me.XMLabel.Text = "姓名："
        Me.XMLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Location = New System.Drawing.Point(710, 40)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel1.TabIndex = 337
        Me.UiLabel1.Text = "评估日期："
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZyhLabel
        '
        Me.ZyhLabel.AutoSize = True
        Me.ZyhLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZyhLabel.Location = New System.Drawing.Point(173, 40)
        Me.ZyhLabel.Name = "ZyhLabel"
        Me.ZyhLabel.Size = New System.Drawing.Size(74, 21)
        Me.ZyhLabel.TabIndex = 329
        Me.ZyhLabel.Text = "住院号："
        Me.ZyhLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XbLabel
        '
        Me.XbLabel.AutoSize = True
        Me.XbLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XbLabel.Location = New System.Drawing.Point(334, 40)
        Me.XbLabel.Name = "XbLabel"
        Me.XbLabel.Size = New System.Drawing.Size(58, 21)
        Me.XbLabel.TabIndex = 333
        Me.XbLabel.Text = "性别："
        Me.XbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NlLabel
        '
        Me.NlLabel.AutoSize = True
        Me.NlLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NlLabel.Location = New System.Drawing.Point(450, 40)
        Me.NlLabel.Name = "NlLabel"
        Me.NlLabel.Size = New System.Drawing.Size(58, 21)
        Me.NlLabel.TabIndex = 334
        Me.NlLabel.Text = "年龄："
        Me.NlLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChLabel
        '
        Me.ChLabel.AutoSize = True
        Me.ChLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ChLabel.Location = New System.Drawing.Point(551, 40)
        Me.ChLabel.Name = "ChLabel"
        Me.ChLabel.Size = New System.Drawing.Size(58, 21)
        Me.ChLabel.TabIndex = 335
        Me.ChLabel.Text = "床号："
        Me.ChLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox7
        '
        Me.UiGroupBox7.Controls.Add(Me.C2Button)
        Me.UiGroupBox7.Controls.Add(Me.C1Button)
        Me.UiGroupBox7.Controls.Add(Me.FZ1TB)
        Me.UiGroupBox7.Controls.Add(Me.Z1TB)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel4)
        Me.UiGroupBox7.Controls.Add(Me.FZ6TB)
        Me.UiGroupBox7.Controls.Add(Me.FZ3TB)
        Me.UiGroupBox7.Controls.Add(Me.FZ4TB)
        Me.UiGroupBox7.Controls.Add(Me.FZ5TB)
        Me.UiGroupBox7.Controls.Add(Me.FZ2TB)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel30)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel31)
        Me.UiGroupBox7.Controls.Add(Me.Z6TB)
        Me.UiGroupBox7.Controls.Add(Me.Z3TB)
        Me.UiGroupBox7.Controls.Add(Me.Z4TB)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel33)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel34)
        Me.UiGroupBox7.Controls.Add(Me.Z5TB)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel35)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel36)
        Me.UiGroupBox7.Controls.Add(Me.Z2TB)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel37)
        Me.UiGroupBox7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox7.Location = New System.Drawing.Point(15, 142)
        Me.UiGroupBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox7.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox7.Name = "UiGroupBox7"
        Me.UiGroupBox7.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox7.Size = New System.Drawing.Size(302, 270)
        Me.UiGroupBox7.TabIndex = 368
        Me.UiGroupBox7.Text = "变量"
        '
        'C2Button
        '
        Me.C2Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C2Button.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.C2Button.Location = New System.Drawing.Point(74, 115)
        Me.C2Button.MinimumSize = New System.Drawing.Size(1, 1)
        Me.C2Button.Name = "C2Button"
        Me.C2Button.Size = New System.Drawing.Size(30, 30)
        Me.C2Button.TabIndex = 390
        Me.C2Button.Text = "查"
        '
        'C1Button
        '
        Me.C1Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.C1Button.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.C1Button.Location = New System.Drawing.Point(110, 79)
        Me.C1Button.MinimumSize = New System.Drawing.Size(1, 1)
        Me.C1Button.Name = "C1Button"
        Me.C1Button.Size = New System.Drawing.Size(30, 30)
        Me.C1Button.TabIndex = 389
        Me.C1Button.Text = "查"
        '
        'FZ1TB
        '
        Me.FZ1TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FZ1TB.FillColor = System.Drawing.Color.White
        Me.FZ1TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FZ1TB.Location = New System.Drawing.Point(237, 40)
        Me.FZ1TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FZ1TB.Maximum = 2147483647.0R
        Me.FZ1TB.Minimum = -2147483648.0R
        Me.FZ1TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FZ1TB.Name = "FZ1TB"
        Me.FZ1TB.Padding = New System.Windows.Forms.Padding(5)
        Me.FZ1TB.ReadOnly = True
        Me.FZ1TB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.FZ1TB.Size = New System.Drawing.Size(50, 29)
        Me.FZ1TB.Style = Sunny.UI.UIStyle.Gray
        Me.FZ1TB.StyleCustomMode = True
        Me.FZ1TB.TabIndex = 361
        Me.FZ1TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Z1TB
        '
        Me.Z1TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Z1TB.FillColor = System.Drawing.Color.White
        Me.Z1TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Z1TB.Location = New System.Drawing.Point(174, 40)
        Me.Z1TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Z1TB.Maximum = 2147483647.0R
        Me.Z1TB.Minimum = -2147483648.0R
        Me.Z1TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Z1TB.Name = "Z1TB"
        Me.Z1TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Z1TB.ReadOnly = True
        Me.Z1TB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Z1TB.Size = New System.Drawing.Size(50, 29)
        Me.Z1TB.Style = Sunny.UI.UIStyle.Gray
        Me.Z1TB.StyleCustomMode = True
        Me.Z1TB.TabIndex = 360
        Me.Z1TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel4.Location = New System.Drawing.Point(14, 42)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(42, 21)
        Me.UiLabel4.TabIndex = 359
        Me.UiLabel4.Text = "年龄"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FZ6TB
        '
        Me.FZ6TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FZ6TB.FillColor = System.Drawing.Color.White
        Me.FZ6TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FZ6TB.Location = New System.Drawing.Point(237, 232)
        Me.FZ6TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FZ6TB.Maximum = 2147483647.0R
        Me.FZ6TB.Minimum = -2147483648.0R
        Me.FZ6TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FZ6TB.Name = "FZ6TB"
        Me.FZ6TB.Padding = New System.Windows.Forms.Padding(5)
        Me.FZ6TB.ReadOnly = True
        Me.FZ6TB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.FZ6TB.Size = New System.Drawing.Size(50, 29)
        Me.FZ6TB.Style = Sunny.UI.UIStyle.Gray
        Me.FZ6TB.StyleCustomMode = True
        Me.FZ6TB.TabIndex = 358
        Me.FZ6TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'FZ3TB
        '
        Me.FZ3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FZ3TB.FillColor = System.Drawing.Color.White
        Me.FZ3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FZ3TB.Location = New System.Drawing.Point(237, 118)
        Me.FZ3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FZ3TB.Maximum = 2147483647.0R
        Me.FZ3TB.Minimum = -2147483648.0R
        Me.FZ3TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FZ3TB.Name = "FZ3TB"
        Me.FZ3TB.Padding = New System.Windows.Forms.Padding(5)
        Me.FZ3TB.ReadOnly = True
        Me.FZ3TB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.FZ3TB.Size = New System.Drawing.Size(50, 29)
        Me.FZ3TB.Style = Sunny.UI.UIStyle.Gray
        Me.FZ3TB.StyleCustomMode = True
        Me.FZ3TB.TabIndex = 355
        Me.FZ3TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'FZ4TB
        '
        Me.FZ4TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FZ4TB.FillColor = System.Drawing.Color.White
        Me.FZ4TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FZ4TB.Location = New System.Drawing.Point(237, 156)
        Me.FZ4TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FZ4TB.Maximum = 2147483647.0R
        Me.FZ4TB.Minimum = -2147483648.0R
        Me.FZ4TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FZ4TB.Name = "FZ4TB"
        Me.FZ4TB.Padding = New System.Windows.Forms.Padding(5)
        Me.FZ4TB.ReadOnly = True
        Me.FZ4TB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.FZ4TB.Size = New System.Drawing.Size(50, 29)
        Me.FZ4TB.Style = Sunny.UI.UIStyle.Gray
        Me.FZ4TB.StyleCustomMode = True
        Me.FZ4TB.TabIndex = 356
        Me.FZ4TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'FZ5TB
        '
        Me.FZ5TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FZ5TB.FillColor = System.Drawing.Color.White
        Me.FZ5TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FZ5TB.Location = New System.Drawing.Point(237, 194)
        Me.FZ5TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FZ5TB.Maximum = 2147483647.0R
        Me.FZ5TB.Minimum = -2147483648.0R
        Me.FZ5TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FZ5TB.Name = "FZ5TB"
        Me.FZ5TB.Padding = New System.Windows.Forms.Padding(5)
        Me.FZ5TB.ReadOnly = True
        Me.FZ5TB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.FZ5TB.Size = New System.Drawing.Size(50, 29)
        Me.FZ5TB.Style = Sunny.UI.UIStyle.Gray
        Me.FZ5TB.StyleCustomMode = True
        Me.FZ5TB.TabIndex = 357
        Me.FZ5TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'FZ2TB
        '
        Me.FZ2TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FZ2TB.FillColor = System.Drawing.Color.White
        Me.FZ2TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FZ2TB.Location = New System.Drawing.Point(237, 80)
        Me.FZ2TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.FZ2TB.Maximum = 2147483647.0R
        Me.FZ2TB.Minimum = -2147483648.0R
        Me.FZ2TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FZ2TB.Name = "FZ2TB"
        Me.FZ2TB.Padding = New System.Windows.Forms.Padding(5)
        Me.FZ2TB.ReadOnly = True
        Me.FZ2TB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.FZ2TB.Size = New System.Drawing.Size(50, 29)
        Me.FZ2TB.Style = Sunny.UI.UIStyle.Gray
        Me.FZ2TB.StyleCustomMode = True
        Me.FZ2TB.TabIndex = 354
        Me.FZ2TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel30
        '
        Me.UiLabel30.AutoSize = True
        Me.UiLabel30.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel30.Location = New System.Drawing.Point(240, 6)
        Me.UiLabel30.Name = "UiLabel30"
        Me.UiLabel30.Size = New System.Drawing.Size(42, 21)
        Me.UiLabel30.TabIndex = 352
        Me.UiLabel30.Text = "分值"
        Me.UiLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel31
        '
        Me.UiLabel31.AutoSize = True
        Me.UiLabel31.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel31.Location = New System.Drawing.Point(187, 6)
        Me.UiLabel31.Name = "UiLabel31"
        Me.UiLabel31.Size = New System.Drawing.Size(26, 21)
        Me.UiLabel31.TabIndex = 351
        Me.UiLabel31.Text = "值"
        Me.UiLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Z6TB
        '
        Me.Z6TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Z6TB.FillColor = System.Drawing.Color.White
        Me.Z6TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Z6TB.Location = New System.Drawing.Point(174, 232)
        Me.Z6TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Z6TB.Maximum = 2147483647.0R
        Me.Z6TB.Minimum = -2147483648.0R
        Me.Z6TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Z6TB.Name = "Z6TB"
        Me.Z6TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Z6TB.Size = New System.Drawing.Size(50, 29)
        Me.Z6TB.TabIndex = 347
        Me.Z6TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Z3TB
        '
        Me.Z3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Z3TB.FillColor = System.Drawing.Color.White
        Me.Z3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Z3TB.Location = New System.Drawing.Point(174, 118)
        Me.Z3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Z3TB.Maximum = 2147483647.0R
        Me.Z3TB.Minimum = -2147483648.0R
        Me.Z3TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Z3TB.Name = "Z3TB"
        Me.Z3TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Z3TB.Size = New System.Drawing.Size(50, 29)
        Me.Z3TB.TabIndex = 341
        Me.Z3TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'Z4TB
        '
        Me.Z4TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Z4TB.FillColor = System.Drawing.Color.White
        Me.Z4TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Z4TB.Location = New System.Drawing.Point(174, 156)
        Me.Z4TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Z4TB.Maximum = 2147483647.0R
        Me.Z4TB.Minimum = -2147483648.0R
        Me.Z4TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Z4TB.Name = "Z4TB"
        Me.Z4TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Z4TB.ReadOnly = True
        Me.Z4TB.RectColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Z4TB.Size = New System.Drawing.Size(50, 29)
        Me.Z4TB.Style = Sunny.UI.UIStyle.Gray
        Me.Z4TB.StyleCustomMode = True
        Me.Z4TB.TabIndex = 342
        Me.Z4TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel33
        '
        Me.UiLabel33.AutoSize = True
        Me.UiLabel33.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel33.Location = New System.Drawing.Point(14, 234)
        Me.UiLabel33.Name = "UiLabel33"
        Me.UiLabel33.Size = New System.Drawing.Size(39, 21)
        Me.UiLabel33.TabIndex = 349
        Me.UiLabel33.Text = "IL-6"
        Me.UiLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel34
        '
        Me.UiLabel34.AutoSize = True
        Me.UiLabel34.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel34.Location = New System.Drawing.Point(14, 158)
        Me.UiLabel34.Name = "UiLabel34"
        Me.UiLabel34.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel34.TabIndex = 344
        Me.UiLabel34.Text = "合并症数量"
        Me.UiLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Z5TB
        '
        Me.Z5TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Z5TB.FillColor = System.Drawing.Color.White
        Me.Z5TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Z5TB.Location = New System.Drawing.Point(174, 194)
        Me.Z5TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Z5TB.Maximum = 2147483647.0R
        Me.Z5TB.Minimum = -2147483648.0R
        Me.Z5TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Z5TB.Name = "Z5TB"
        Me.Z5TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Z5TB.Size = New System.Drawing.Size(50, 29)
        Me.Z5TB.TabIndex = 346
        Me.Z5TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel35
        '
        Me.UiLabel35.AutoSize = True
        Me.UiLabel35.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel35.Location = New System.Drawing.Point(14, 120)
        Me.UiLabel35.Name = "UiLabel35"
        Me.UiLabel35.Size = New System.Drawing.Size(52, 21)
        Me.UiLabel35.TabIndex = 343
        Me.UiLabel35.Text = "SOFA"
        Me.UiLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel36
        '
        Me.UiLabel36.AutoSize = True
        Me.UiLabel36.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel36.Location = New System.Drawing.Point(14, 196)
        Me.UiLabel36.Name = "UiLabel36"
        Me.UiLabel36.Size = New System.Drawing.Size(134, 21)
        Me.UiLabel36.TabIndex = 345
        Me.UiLabel36.Text = "入院至入ICU天数"
        Me.UiLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Z2TB
        '
        Me.Z2TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Z2TB.FillColor = System.Drawing.Color.White
        Me.Z2TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Z2TB.Location = New System.Drawing.Point(174, 80)
        Me.Z2TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Z2TB.Maximum = 2147483647.0R
        Me.Z2TB.Minimum = -2147483648.0R
        Me.Z2TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Z2TB.Name = "Z2TB"
        Me.Z2TB.Padding = New System.Windows.Forms.Padding(5)
        Me.Z2TB.Size = New System.Drawing.Size(50, 29)
        Me.Z2TB.TabIndex = 340
        Me.Z2TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel37
        '
        Me.UiLabel37.AutoSize = True
        Me.UiLabel37.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel37.Location = New System.Drawing.Point(14, 82)
        Me.UiLabel37.Name = "UiLabel37"
        Me.UiLabel37.Size = New System.Drawing.Size(89, 21)
        Me.UiLabel37.TabIndex = 339
        Me.UiLabel37.Text = "APACHE II"
        Me.UiLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'zfTB
        '
        Me.zfTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.zfTB.FillColor = System.Drawing.Color.White
        Me.zfTB.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zfTB.Location = New System.Drawing.Point(78, 437)
        Me.zfTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.zfTB.Maximum = 2147483647.0R
        Me.zfTB.Minimum = -2147483648.0R
        Me.zfTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.zfTB.Name = "zfTB"
        Me.zfTB.Padding = New System.Windows.Forms.Padding(5)
        Me.zfTB.ReadOnly = True
        Me.zfTB.Size = New System.Drawing.Size(62, 29)
        Me.zfTB.TabIndex = 371
        Me.zfTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Font = New System.Drawing.Font("微软雅黑", 16.0!)
        Me.UiLabel3.Location = New System.Drawing.Point(18, 435)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(57, 30)
        Me.UiLabel3.TabIndex = 376
        Me.UiLabel3.Text = "评分"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.Hbz0CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz28CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz27CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz26CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz25CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz20CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz19CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz23CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz22CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz21CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz18CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz15CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz14CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz16CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz24CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz17CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz13CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz12CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz11CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz10CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz9CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz8CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz7CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz6CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz5CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz4CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz3CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz2CB)
        Me.UiGroupBox1.Controls.Add(Me.Hbz1CB)
        Me.UiGroupBox1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox1.Location = New System.Drawing.Point(326, 142)
        Me.UiGroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox1.Size = New System.Drawing.Size(631, 270)
        Me.UiGroupBox1.TabIndex = 377
        Me.UiGroupBox1.Text = "合并症"
        '
        'Hbz0CB
        '
        Me.Hbz0CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz0CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz0CB.Location = New System.Drawing.Point(75, 4)
        Me.Hbz0CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz0CB.Name = "Hbz0CB"
        Me.Hbz0CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz0CB.Size = New System.Drawing.Size(50, 25)
        Me.Hbz0CB.TabIndex = 396
        Me.Hbz0CB.Text = "无"
        '
        'Hbz28CB
        '
        Me.Hbz28CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz28CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz28CB.Location = New System.Drawing.Point(383, 234)
        Me.Hbz28CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz28CB.Name = "Hbz28CB"
        Me.Hbz28CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz28CB.Size = New System.Drawing.Size(168, 25)
        Me.Hbz28CB.TabIndex = 395
        Me.Hbz28CB.Text = "听力/视力损害"
        '
        'Hbz27CB
        '
        Me.Hbz27CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz27CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz27CB.Location = New System.Drawing.Point(260, 234)
        Me.Hbz27CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz27CB.Name = "Hbz27CB"
        Me.Hbz27CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz27CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz27CB.TabIndex = 394
        Me.Hbz27CB.Text = "吸毒"
        '
        'Hbz26CB
        '
        Me.Hbz26CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz26CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz26CB.Location = New System.Drawing.Point(137, 234)
        Me.Hbz26CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz26CB.Name = "Hbz26CB"
        Me.Hbz26CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz26CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz26CB.TabIndex = 393
        Me.Hbz26CB.Text = "吸烟"
        '
        'Hbz25CB
        '
        Me.Hbz25CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz25CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz25CB.Location = New System.Drawing.Point(14, 234)
        Me.Hbz25CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz25CB.Name = "Hbz25CB"
        Me.Hbz25CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz25CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz25CB.TabIndex = 392
        Me.Hbz25CB.Text = "关节炎"
        '
        'Hbz20CB
        '
        Me.Hbz20CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz20CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz20CB.Location = New System.Drawing.Point(506, 158)
        Me.Hbz20CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz20CB.Name = "Hbz20CB"
        Me.Hbz20CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz20CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz20CB.TabIndex = 391
        Me.Hbz20CB.Text = "抑郁"
        '
        'Hbz19CB
        '
        Me.Hbz19CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz19CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz19CB.Location = New System.Drawing.Point(383, 158)
        Me.Hbz19CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz19CB.Name = "Hbz19CB"
        Me.Hbz19CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz19CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz19CB.TabIndex = 390
        Me.Hbz19CB.Text = "焦虑"
        '
        'Hbz23CB
        '
        Me.Hbz23CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz23CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz23CB.Location = New System.Drawing.Point(260, 195)
        Me.Hbz23CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz23CB.Name = "Hbz23CB"
        Me.Hbz23CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz23CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz23CB.TabIndex = 389
        Me.Hbz23CB.Text = "白血病"
        '
        'Hbz22CB
        '
        Me.Hbz22CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz22CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz22CB.Location = New System.Drawing.Point(137, 195)
        Me.Hbz22CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz22CB.Name = "Hbz22CB"
        Me.Hbz22CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz22CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz22CB.TabIndex = 388
        Me.Hbz22CB.Text = "艾滋病"
        '
        'Hbz21CB
        '
        Me.Hbz21CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz21CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz21CB.Location = New System.Drawing.Point(14, 195)
        Me.Hbz21CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz21CB.Name = "Hbz21CB"
        Me.Hbz21CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz21CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz21CB.TabIndex = 387
        Me.Hbz21CB.Text = "癌症"
        '
        'Hbz18CB
        '
        Me.Hbz18CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz18CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz18CB.Location = New System.Drawing.Point(260, 158)
        Me.Hbz18CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz18CB.Name = "Hbz18CB"
        Me.Hbz18CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz18CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz18CB.TabIndex = 386
        Me.Hbz18CB.Text = "肝脏疾病"
        '
        'Hbz15CB
        '
        Me.Hbz15CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz15CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz15CB.Location = New System.Drawing.Point(506, 118)
        Me.Hbz15CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz15CB.Name = "Hbz15CB"
        Me.Hbz15CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz15CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz15CB.TabIndex = 385
        Me.Hbz15CB.Text = "胃溃疡"
        '
        'Hbz14CB
        '
        Me.Hbz14CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz14CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz14CB.Location = New System.Drawing.Point(383, 118)
        Me.Hbz14CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz14CB.Name = "Hbz14CB"
        Me.Hbz14CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz14CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz14CB.TabIndex = 384
        Me.Hbz14CB.Text = "胃炎"
        '
        'Hbz16CB
        '
        Me.Hbz16CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz16CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz16CB.Location = New System.Drawing.Point(15, 158)
        Me.Hbz16CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz16CB.Name = "Hbz16CB"
        Me.Hbz16CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz16CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz16CB.TabIndex = 383
        Me.Hbz16CB.Text = "疝气"
        '
        'Hbz24CB
        '
        Me.Hbz24CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz24CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz24CB.Location = New System.Drawing.Point(383, 195)
        Me.Hbz24CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz24CB.Name = "Hbz24CB"
        Me.Hbz24CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz24CB.Size = New System.Drawing.Size(150, 25)
        Me.Hbz24CB.TabIndex = 379
        Me.Hbz24CB.Text = "糖尿病及并发症"
        '
        'Hbz17CB
        '
        Me.Hbz17CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz17CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz17CB.Location = New System.Drawing.Point(137, 158)
        Me.Hbz17CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz17CB.Name = "Hbz17CB"
        Me.Hbz17CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz17CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz17CB.TabIndex = 382
        Me.Hbz17CB.Text = "肾脏疾病"
        '
        'Hbz13CB
        '
        Me.Hbz13CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz13CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz13CB.Location = New System.Drawing.Point(260, 119)
        Me.Hbz13CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz13CB.Name = "Hbz13CB"
        Me.Hbz13CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz13CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz13CB.TabIndex = 381
        Me.Hbz13CB.Text = "肥胖"
        '
        'Hbz12CB
        '
        Me.Hbz12CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz12CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz12CB.Location = New System.Drawing.Point(137, 119)
        Me.Hbz12CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz12CB.Name = "Hbz12CB"
        Me.Hbz12CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz12CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz12CB.TabIndex = 378
        Me.Hbz12CB.Text = "帕金森"
        '
        'Hbz11CB
        '
        Me.Hbz11CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz11CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz11CB.Location = New System.Drawing.Point(14, 119)
        Me.Hbz11CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz11CB.Name = "Hbz11CB"
        Me.Hbz11CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz11CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz11CB.TabIndex = 377
        Me.Hbz11CB.Text = "痴呆"
        '
        'Hbz10CB
        '
        Me.Hbz10CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz10CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz10CB.Location = New System.Drawing.Point(506, 80)
        Me.Hbz10CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz10CB.Name = "Hbz10CB"
        Me.Hbz10CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz10CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz10CB.TabIndex = 376
        Me.Hbz10CB.Text = "COPD"
        '
        'Hbz9CB
        '
        Me.Hbz9CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz9CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz9CB.Location = New System.Drawing.Point(383, 81)
        Me.Hbz9CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz9CB.Name = "Hbz9CB"
        Me.Hbz9CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz9CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz9CB.TabIndex = 375
        Me.Hbz9CB.Text = "支气管哮喘"
        '
        'Hbz8CB
        '
        Me.Hbz8CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz8CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz8CB.Location = New System.Drawing.Point(260, 81)
        Me.Hbz8CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz8CB.Name = "Hbz8CB"
        Me.Hbz8CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz8CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz8CB.TabIndex = 374
        Me.Hbz8CB.Text = "周围血管病"
        '
        'Hbz7CB
        '
        Me.Hbz7CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz7CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz7CB.Location = New System.Drawing.Point(137, 81)
        Me.Hbz7CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz7CB.Name = "Hbz7CB"
        Me.Hbz7CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz7CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz7CB.TabIndex = 373
        Me.Hbz7CB.Text = "高血压"
        '
        'Hbz6CB
        '
        Me.Hbz6CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz6CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz6CB.Location = New System.Drawing.Point(14, 81)
        Me.Hbz6CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz6CB.Name = "Hbz6CB"
        Me.Hbz6CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz6CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz6CB.TabIndex = 372
        Me.Hbz6CB.Text = "脑卒中"
        '
        'Hbz5CB
        '
        Me.Hbz5CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz5CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz5CB.Location = New System.Drawing.Point(506, 41)
        Me.Hbz5CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz5CB.Name = "Hbz5CB"
        Me.Hbz5CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz5CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz5CB.TabIndex = 371
        Me.Hbz5CB.Text = "心脏瓣膜病"
        '
        'Hbz4CB
        '
        Me.Hbz4CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz4CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz4CB.Location = New System.Drawing.Point(383, 42)
        Me.Hbz4CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz4CB.Name = "Hbz4CB"
        Me.Hbz4CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz4CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz4CB.TabIndex = 370
        Me.Hbz4CB.Text = "心力衰竭"
        '
        'Hbz3CB
        '
        Me.Hbz3CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz3CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz3CB.Location = New System.Drawing.Point(260, 42)
        Me.Hbz3CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz3CB.Name = "Hbz3CB"
        Me.Hbz3CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz3CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz3CB.TabIndex = 369
        Me.Hbz3CB.Text = "心肌梗塞"
        '
        'Hbz2CB
        '
        Me.Hbz2CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz2CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz2CB.Location = New System.Drawing.Point(137, 42)
        Me.Hbz2CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz2CB.Name = "Hbz2CB"
        Me.Hbz2CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz2CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz2CB.TabIndex = 368
        Me.Hbz2CB.Text = "心律失常"
        '
        'Hbz1CB
        '
        Me.Hbz1CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Hbz1CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Hbz1CB.Location = New System.Drawing.Point(14, 42)
        Me.Hbz1CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Hbz1CB.Name = "Hbz1CB"
        Me.Hbz1CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Hbz1CB.Size = New System.Drawing.Size(123, 25)
        Me.Hbz1CB.TabIndex = 367
        Me.Hbz1CB.Text = "心绞痛"
        '
        'Grid
        '
        Me.Grid.BackColor = System.Drawing.Color.White
        Me.Grid.ColumnHeaderContextMenuStrip = Nothing
        Me.Grid.LeadHeaderContextMenuStrip = Nothing
        Me.Grid.Location = New System.Drawing.Point(636, 420)
        Me.Grid.Name = "Grid"
        Me.Grid.RowHeaderContextMenuStrip = Nothing
        Me.Grid.Script = Nothing
        Me.Grid.SheetTabContextMenuStrip = Nothing
        Me.Grid.SheetTabNewButtonVisible = True
        Me.Grid.SheetTabVisible = True
        Me.Grid.SheetTabWidth = 95
        Me.Grid.ShowScrollEndSpacing = True
        Me.Grid.Size = New System.Drawing.Size(135, 55)
        Me.Grid.TabIndex = 382
        Me.Grid.Text = "ReoGridControl1"
        Me.Grid.Visible = False
        '
        'CxButton
        '
        Me.CxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CxButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CxButton.Location = New System.Drawing.Point(350, 433)
        Me.CxButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CxButton.Name = "CxButton"
        Me.CxButton.Size = New System.Drawing.Size(85, 37)
        Me.CxButton.TabIndex = 385
        Me.CxButton.Text = "查询"
        '
        'DyButton
        '
        Me.DyButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DyButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DyButton.Location = New System.Drawing.Point(250, 433)
        Me.DyButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DyButton.Name = "DyButton"
        Me.DyButton.Size = New System.Drawing.Size(85, 37)
        Me.DyButton.TabIndex = 384
        Me.DyButton.Text = "打印"
        '
        'BcButton
        '
        Me.BcButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BcButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BcButton.Location = New System.Drawing.Point(150, 433)
        Me.BcButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.BcButton.Name = "BcButton"
        Me.BcButton.Size = New System.Drawing.Size(85, 37)
        Me.BcButton.TabIndex = 383
        Me.BcButton.Text = "保存"
        '
        'SybLB
        '
        Me.SybLB.AutoSize = True
        Me.SybLB.Font = New System.Drawing.Font("微软雅黑", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.SybLB.Location = New System.Drawing.Point(805, 425)
        Me.SybLB.Name = "SybLB"
        Me.SybLB.Size = New System.Drawing.Size(146, 41)
        Me.SybLB.TabIndex = 387
        Me.SybLB.Text = "试用版本"
        Me.SybLB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SybLB.Visible = False
        '
        'HbznrTB
        '
        Me.HbznrTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HbznrTB.FillColor = System.Drawing.Color.White
        Me.HbznrTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HbznrTB.Location = New System.Drawing.Point(119, 14)
        Me.HbznrTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HbznrTB.Maximum = 2147483647.0R
        Me.HbznrTB.Minimum = -2147483648.0R
        Me.HbznrTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HbznrTB.Name = "HbznrTB"
        Me.HbznrTB.Padding = New System.Windows.Forms.Padding(5)
        Me.HbznrTB.Size = New System.Drawing.Size(104, 29)
        Me.HbznrTB.TabIndex = 388
        Me.HbznrTB.Visible = False
        Me.HbznrTB.Watermark = "合并症具体内容"
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(19, 492)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel2.TabIndex = 389
        Me.UiLabel2.Text = "分值说明："
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel5
        '
        Me.UiLabel5.AutoSize = True
        Me.UiLabel5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel5.Location = New System.Drawing.Point(62, 529)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(342, 21)
        Me.UiLabel5.TabIndex = 390
        Me.UiLabel5.Text = "有IL-6：0-5分，无IL-6：0-4分，低营养风险组"
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel6
        '
        Me.UiLabel6.AutoSize = True
        Me.UiLabel6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel6.Location = New System.Drawing.Point(62, 566)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(607, 21)
        Me.UiLabel6.TabIndex = 391
        Me.UiLabel6.Text = "有IL-6：6-10分，无IL-6：5-9分，高营养风险组，应接受营养支持，需每周复评一次"
        Me.UiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FhButton
        '
        Me.FhButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FhButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FhButton.Location = New System.Drawing.Point(450, 433)
        Me.FhButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FhButton.Name = "FhButton"
        Me.FhButton.Size = New System.Drawing.Size(85, 37)
        Me.FhButton.TabIndex = 392
        Me.FhButton.Text = "返回"
        Me.FhButton.Visible = False
        '
        'NUTRIC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 633)
        Me.Controls.Add(Me.FhButton)
        Me.Controls.Add(Me.UiLabel6)
        Me.Controls.Add(Me.UiLabel5)
        Me.Controls.Add(Me.UiLabel2)
        Me.Controls.Add(Me.HbznrTB)
        Me.Controls.Add(Me.SybLB)
        Me.Controls.Add(Me.CxButton)
        Me.Controls.Add(Me.DyButton)
        Me.Controls.Add(Me.BcButton)
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.UiLabel3)
        Me.Controls.Add(Me.zfTB)
        Me.Controls.Add(Me.UiGroupBox7)
        Me.Controls.Add(Me.HC3TB)
        Me.Controls.Add(Me.DGV1)
        Me.Controls.Add(Me.YyTB)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Controls.Add(Me.BTLB)
        Me.Name = "NUTRIC"
        Me.Text = "FPage1"
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.UiGroupBox7.ResumeLayout(False)
        Me.UiGroupBox7.PerformLayout()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGV1 As UIDataGridView
    Friend WithEvents YyTB As UITextBox
    Friend WithEvents BTLB As UILabel
    Friend WithEvents HC3TB As Sunny.UI.UITextBox
    Friend WithEvents UiGroupBox3 As Sunny.UI.UIGroupBox
    Friend WithEvents UiGroupBox7 As Sunny.UI.UIGroupBox
    Friend WithEvents FZ6TB As Sunny.UI.UITextBox
    Friend WithEvents FZ3TB As Sunny.UI.UITextBox
    Friend WithEvents FZ4TB As Sunny.UI.UITextBox
    Friend WithEvents FZ5TB As Sunny.UI.UITextBox
    Friend WithEvents FZ2TB As Sunny.UI.UITextBox
    Friend WithEvents UiLabel30 As Sunny.UI.UILabel
    Friend WithEvents UiLabel31 As Sunny.UI.UILabel
    Friend WithEvents Z6TB As Sunny.UI.UITextBox
    Friend WithEvents Z3TB As Sunny.UI.UITextBox
    Friend WithEvents Z4TB As Sunny.UI.UITextBox
    Friend WithEvents UiLabel33 As Sunny.UI.UILabel
    Friend WithEvents UiLabel34 As Sunny.UI.UILabel
    Friend WithEvents Z5TB As Sunny.UI.UITextBox
    Friend WithEvents UiLabel35 As Sunny.UI.UILabel
    Friend WithEvents UiLabel36 As Sunny.UI.UILabel
    Friend WithEvents Z2TB As Sunny.UI.UITextBox
    Friend WithEvents UiLabel37 As Sunny.UI.UILabel
    Friend WithEvents zfTB As Sunny.UI.UITextBox
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Friend WithEvents UiGroupBox1 As Sunny.UI.UIGroupBox
    Friend WithEvents Hbz1CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz28CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz27CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz26CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz25CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz20CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz19CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz23CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz22CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz21CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz18CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz15CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz14CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz16CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz17CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz13CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz24CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz12CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz11CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz10CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz9CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz8CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz7CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz6CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz5CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz4CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz3CB As Sunny.UI.UICheckBox
    Friend WithEvents Hbz2CB As Sunny.UI.UICheckBox
    Friend WithEvents Grid As unvell.ReoGrid.ReoGridControl
    Friend WithEvents XmTB As UITextBox
    Friend WithEvents ZyhTB As UITextBox
    Friend WithEvents XbCB As UIComboBox
    Friend WithEvents ChTB As UITextBox
    Friend WithEvents NlTB As UITextBox
    Friend WithEvents PgrqDTP As UIDatePicker
    Friend WithEvents XMLabel As UILabel
    Friend WithEvents UiLabel1 As UILabel
    Friend WithEvents ZyhLabel As UILabel
    Friend WithEvents XbLabel As UILabel
    Friend WithEvents NlLabel As UILabel
    Friend WithEvents ChLabel As UILabel
    Friend WithEvents FZ1TB As UITextBox
    Friend WithEvents Z1TB As UITextBox
    Friend WithEvents UiLabel4 As UILabel
    Friend WithEvents CxButton As UIButton
    Friend WithEvents DyButton As UIButton
    Friend WithEvents BcButton As UIButton
    Friend WithEvents SybLB As UILabel
    Friend WithEvents HbznrTB As UITextBox
    Friend WithEvents C1Button As UIButton
    Friend WithEvents C2Button As UIButton
    Friend WithEvents Hbz0CB As UICheckBox
    Friend WithEvents UiLabel2 As UILabel
    Friend WithEvents UiLabel5 As UILabel
    Friend WithEvents UiLabel6 As UILabel
    Friend WithEvents FhButton As UIButton
End Class
End Namespace
