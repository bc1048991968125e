Namespace Sunny.UI.Demo
Partial Class 录入
    Inherits UIPage

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.Button1 = New Sunny.UI.UIButton()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.CkzdRB = New Sunny.UI.UIRadioButton()
        Me.RkzdRB = New Sunny.UI.UIRadioButton()
        Me.CkzdTB = New Sunny.UI.UIRichTextBox()
        Me.RkzdTB = New Sunny.UI.UIRichTextBox()
        Me.TP5sxButton = New Sunny.UI.UIButton()
        Me.TP5tjButton = New Sunny.UI.UIButton()
        Me.ZdcxTB = New Sunny.UI.UITextBox()
        Me.xsLabel = New Sunny.UI.UILabel()
        Me.UiLabel25 = New Sunny.UI.UILabel()
        Me.UiLabel29 = New Sunny.UI.UILabel()
        Me.UiGroupBox12 = New Sunny.UI.UIGroupBox()
        Me.ZdDGV1 = New Sunny.UI.UIDataGridView()
        Me.ZdzdButton = New Sunny.UI.UIButton()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.BundleDGV = New Sunny.UI.UIDataGridView()
        Me.Bundle1CB = New Sunny.UI.UICheckBox()
        Me.UiGroupBox13 = New Sunny.UI.UIGroupBox()
        Me.CB15 = New Sunny.UI.UICheckBox()
        Me.CB14 = New Sunny.UI.UICheckBox()
        Me.CB13 = New Sunny.UI.UICheckBox()
        Me.CB12 = New Sunny.UI.UICheckBox()
        Me.CB11 = New Sunny.UI.UICheckBox()
        Me.UiGroupBox11 = New Sunny.UI.UIGroupBox()
        Me.CB63 = New Sunny.UI.UICheckBox()
        Me.CB62 = New Sunny.UI.UICheckBox()
        Me.CB61 = New Sunny.UI.UICheckBox()
        Me.UiGroupBox10 = New Sunny.UI.UIGroupBox()
        Me.CB32 = New Sunny.UI.UICheckBox()
        Me.CB31 = New Sunny.UI.UICheckBox()
        Me.Bundle6CB = New Sunny.UI.UICheckBox()
        Me.Bundle3CB = New Sunny.UI.UICheckBox()
        Me.grxxkCB = New Sunny.UI.UICheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TP3tjButton = New Sunny.UI.UIButton()
        Me.GrwswDGV = New Sunny.UI.UIDataGridView()
        Me.CAUTICB = New Sunny.UI.UICheckBox()
        Me.CRBSICB = New Sunny.UI.UICheckBox()
        Me.VAPCB = New Sunny.UI.UICheckBox()
        Me.NyCB = New Sunny.UI.UICheckBox()
        Me.YgCB = New Sunny.UI.UICheckBox()
        Me.TP3sxButton = New Sunny.UI.UIButton()
        Me.GrCB = New Sunny.UI.UICheckBox()
        Me.GrsTB = New Sunny.UI.UITextBox()
        Me.TP3scButton = New Sunny.UI.UIButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ny = New System.Windows.Forms.Label()
        Me.yg = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ny1 = New Sunny.UI.UICheckBox()
        Me.yg1 = New Sunny.UI.UICheckBox()
        Me.wsw1d = New Sunny.UI.UITextBox()
        Me.wsw1c = New Sunny.UI.UITextBox()
        Me.wsw1b = New Sunny.UI.UITextBox()
        Me.wsw1a = New Sunny.UI.UITextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.grzd1 = New Sunny.UI.UITextBox()
        Me.UiGroupBox9 = New Sunny.UI.UIGroupBox()
        Me.WswDGV = New Sunny.UI.UIDataGridView()
        Me.wswzdButton = New Sunny.UI.UIButton()
        Me.UiGroupBox8 = New Sunny.UI.UIGroupBox()
        Me.GrzdDGV = New Sunny.UI.UIDataGridView()
        Me.GrzdButton = New Sunny.UI.UIButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.kjywRB2 = New Sunny.UI.UIRadioButton()
        Me.kjywRB1 = New Sunny.UI.UIRadioButton()
        Me.bysj6TB = New Sunny.UI.UITextBox()
        Me.bysj5CB = New Sunny.UI.UICheckBox()
        Me.bysj4CB = New Sunny.UI.UICheckBox()
        Me.bysj3CB = New Sunny.UI.UICheckBox()
        Me.bysj2CB = New Sunny.UI.UICheckBox()
        Me.bysj1CB = New Sunny.UI.UICheckBox()
        Me.YwDGV2 = New Sunny.UI.UIDataGridView()
        Me.tp2tjButton = New Sunny.UI.UIButton()
        Me.yw1d = New Sunny.UI.UITextBox()
        Me.yw1c = New Sunny.UI.UITextBox()
        Me.yw1b = New Sunny.UI.UITextBox()
        Me.yw1a = New Sunny.UI.UITextBox()
        Me.yw1 = New Sunny.UI.UITextBox()
        Me.TP2scButton = New Sunny.UI.UIButton()
        Me.YwCXTB = New Sunny.UI.UITextBox()
        Me.TP2sxButton = New Sunny.UI.UIButton()
        Me.DDDsTB = New Sunny.UI.UITextBox()
        Me.AUDTB = New Sunny.UI.UITextBox()
        Me.YwsTB = New Sunny.UI.UITextBox()
        Me.BysjCB = New Sunny.UI.UICheckBox()
        Me.KjywCB = New Sunny.UI.UICheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.UiLabel21 = New Sunny.UI.UILabel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.UiGroupBox7 = New Sunny.UI.UIGroupBox()
        Me.YwDGV1 = New Sunny.UI.UIDataGridView()
        Me.ywzdButton = New Sunny.UI.UIButton()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.UiGroupBox2 = New Sunny.UI.UIGroupBox()
        Me.FOURTB = New Sunny.UI.UITextBox()
        Me.GCSTB = New Sunny.UI.UITextBox()
        Me.FOURL = New Sunny.UI.UILabel()
        Me.jxnssCB = New Sunny.UI.UICheckBox()
        Me.UiLabel42 = New Sunny.UI.UILabel()
        Me.SASTB = New Sunny.UI.UITextBox()
        Me.UiLabel44 = New Sunny.UI.UILabel()
        Me.RASSTB = New Sunny.UI.UITextBox()
        Me.UiLabel43 = New Sunny.UI.UILabel()
        Me.BPSTB = New Sunny.UI.UITextBox()
        Me.UiLabel41 = New Sunny.UI.UILabel()
        Me.CPOTTB = New Sunny.UI.UITextBox()
        Me.UiLabel26 = New Sunny.UI.UILabel()
        Me.NRSTB = New Sunny.UI.UITextBox()
        Me.UiLabel24 = New Sunny.UI.UILabel()
        Me.NUTRICTB = New Sunny.UI.UITextBox()
        Me.UiLabel18 = New Sunny.UI.UILabel()
        Me.L103 = New Sunny.UI.UILabel()
        Me.L102 = New Sunny.UI.UILabel()
        Me.SofaTB = New Sunny.UI.UITextBox()
        Me.ApacheTB = New Sunny.UI.UITextBox()
        Me.RTB = New Sunny.UI.UITextBox()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.UiLabel9 = New Sunny.UI.UILabel()
        Me.UiLabel8 = New Sunny.UI.UILabel()
        Me.UiGroupBox5 = New Sunny.UI.UIGroupBox()
        Me.en48CB = New Sunny.UI.UICheckBox()
        Me.Cf48CB = New Sunny.UI.UICheckBox()
        Me.FjhzrCB = New Sunny.UI.UICheckBox()
        Me.UiGroupBox3 = New Sunny.UI.UIGroupBox()
        Me.Zcg48CB = New Sunny.UI.UICheckBox()
        Me.RgqdCB = New Sunny.UI.UICheckBox()
        Me.BgCB = New Sunny.UI.UICheckBox()
        Me.UiLabel10 = New Sunny.UI.UILabel()
        Me.FjhbgCB = New Sunny.UI.UICheckBox()
        Me.UiGroupBox6 = New Sunny.UI.UIGroupBox()
        Me.TqtsTB = New Sunny.UI.UITextBox()
        Me.UiLabel15 = New Sunny.UI.UILabel()
        Me.TqsjTB = New Sunny.UI.UITextBox()
        Me.DgtsTB = New Sunny.UI.UITextBox()
        Me.UiLabel12 = New Sunny.UI.UILabel()
        Me.UiLabel13 = New Sunny.UI.UILabel()
        Me.NgtsTB = New Sunny.UI.UITextBox()
        Me.UiLabel11 = New Sunny.UI.UILabel()
        Me.UiLabel19 = New Sunny.UI.UILabel()
        Me.UiLabel16 = New Sunny.UI.UILabel()
        Me.UiLabel20 = New Sunny.UI.UILabel()
        Me.UiLabel14 = New Sunny.UI.UILabel()
        Me.UiGroupBox1 = New Sunny.UI.UIGroupBox()
        Me.YlzCBB = New Sunny.UI.UIComboBox()
        Me.ZytsTB = New Sunny.UI.UITextBox()
        Me.UiLabel17 = New Sunny.UI.UILabel()
        Me.RkrqDTP = New Sunny.UI.UIDatePicker()
        Me.ZycsTB = New Sunny.UI.UITextBox()
        Me.CkrqDTP = New Sunny.UI.UIDatePicker()
        Me.RkksCBB = New Sunny.UI.UIComboBox()
        Me.CkqxCBB = New Sunny.UI.UIComboBox()
        Me.L101 = New Sunny.UI.UILabel()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.UiTabControl1 = New Sunny.UI.UITabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.VTECB = New Sunny.UI.UICheckBox()
        Me.PECB = New Sunny.UI.UICheckBox()
        Me.DVTCB = New Sunny.UI.UICheckBox()
        Me.VTEtjButton = New Sunny.UI.UIButton()
        Me.VTEscButton = New Sunny.UI.UIButton()
        Me.VTEDGV = New Sunny.UI.UIDataGridView()
        Me.UiGroupBox17 = New Sunny.UI.UIGroupBox()
        Me.VTExgsjCTV = New Sunny.UI.UIComboTreeView()
        Me.UiLabel27 = New Sunny.UI.UILabel()
        Me.UiGroupBox18 = New Sunny.UI.UIGroupBox()
        Me.VTEzlcsCTV = New Sunny.UI.UIComboTreeView()
        Me.UiLabel28 = New Sunny.UI.UILabel()
        Me.UiGroupBox20 = New Sunny.UI.UIGroupBox()
        Me.WellsTB4 = New Sunny.UI.UITextBox()
        Me.WellsTB3 = New Sunny.UI.UITextBox()
        Me.UiLabel33 = New Sunny.UI.UILabel()
        Me.PECB2 = New Sunny.UI.UICheckBox()
        Me.DVTCB2 = New Sunny.UI.UICheckBox()
        Me.VTEfzjcCTV = New Sunny.UI.UIComboTreeView()
        Me.UiLabel34 = New Sunny.UI.UILabel()
        Me.WellsTB2 = New Sunny.UI.UITextBox()
        Me.WellsTB1 = New Sunny.UI.UITextBox()
        Me.UiLabel35 = New Sunny.UI.UILabel()
        Me.PECB1 = New Sunny.UI.UICheckBox()
        Me.DVTCB1 = New Sunny.UI.UICheckBox()
        Me.UiGroupBox21 = New Sunny.UI.UIGroupBox()
        Me.VTEywyfCTV = New Sunny.UI.UIComboTreeView()
        Me.VTEpgsjCBB = New Sunny.UI.UIComboBox()
        Me.UiLabel30 = New Sunny.UI.UILabel()
        Me.UiLabel36 = New Sunny.UI.UILabel()
        Me.VTEwlyfCTV = New Sunny.UI.UIComboTreeView()
        Me.UiLabel37 = New Sunny.UI.UILabel()
        Me.VTEjcyfCTV = New Sunny.UI.UIComboTreeView()
        Me.PaduaTB2 = New Sunny.UI.UITextBox()
        Me.UiLabel31 = New Sunny.UI.UILabel()
        Me.CapriniTB2 = New Sunny.UI.UITextBox()
        Me.UiLabel32 = New Sunny.UI.UILabel()
        Me.CxfxTB1 = New Sunny.UI.UITextBox()
        Me.PaduaTB1 = New Sunny.UI.UITextBox()
        Me.CapriniTB1 = New Sunny.UI.UITextBox()
        Me.UiLabel38 = New Sunny.UI.UILabel()
        Me.UiLabel39 = New Sunny.UI.UILabel()
        Me.UiLabel40 = New Sunny.UI.UILabel()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.UiGroupBox14 = New Sunny.UI.UIGroupBox()
        Me.qtCTV = New Sunny.UI.UIComboTreeView()
        Me.UiLabel23 = New Sunny.UI.UILabel()
        Me.UiGroupBox15 = New Sunny.UI.UIGroupBox()
        Me.ARDScb0 = New Sunny.UI.UICheckBox()
        Me.ARDScb2 = New Sunny.UI.UICheckBox()
        Me.ARDScb1 = New Sunny.UI.UICheckBox()
        Me.UiLabel22 = New Sunny.UI.UILabel()
        Me.TsjlRTB = New Sunny.UI.UIRichTextBox()
        Me.L100 = New Sunny.UI.UILabel()
        Me.HC2TB = New Sunny.UI.UITextBox()
        Me.HC3TB = New Sunny.UI.UITextBox()
        Me.Button2 = New Sunny.UI.UIButton()
        Me.HC1TB = New Sunny.UI.UITextBox()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L99 = New Sunny.UI.UILabel()
        Me.L98 = New Sunny.UI.UILabel()
        Me.UiToolTip1 = New Sunny.UI.UIToolTip(Me.components)
        Me.TabPage5.SuspendLayout()
        Me.UiGroupBox12.SuspendLayout()
        CType(Me.ZdDGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.BundleDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox13.SuspendLayout()
        Me.UiGroupBox11.SuspendLayout()
        Me.UiGroupBox10.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.GrwswDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox9.SuspendLayout()
        CType(Me.WswDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox8.SuspendLayout()
        CType(Me.GrzdDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.YwDGV2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox7.SuspendLayout()
        CType(Me.YwDGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.UiGroupBox2.SuspendLayout()
        Me.UiGroupBox5.SuspendLayout()
        Me.UiGroupBox3.SuspendLayout()
        Me.UiGroupBox6.SuspendLayout()
        Me.UiGroupBox1.SuspendLayout()
        Me.UiTabControl1.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.VTEDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox17.SuspendLayout()
        Me.UiGroupBox18.SuspendLayout()
        Me.UiGroupBox20.SuspendLayout()
        Me.UiGroupBox21.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.UiGroupBox14.SuspendLayout()
        Me.UiGroupBox15.SuspendLayout()
        Me.SuspendLayout()
        '
        'XbCB
        '
        Me.XbCB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.XbCB.FillColor = System.Drawing.Color.White
        Me.XbCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XbCB.Items.AddRange(New Object() {"男", "女"})
        Me.XbCB.Location = New System.Drawing.Point(452, 20)
        Me.XbCB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XbCB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.XbCB.Name = "XbCB"
        Me.XbCB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.XbCB.Size = New System.Drawing.Size(63, 29)
        Me.XbCB.TabIndex = 2
        Me.XbCB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NlTB
        '
        Me.NlTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NlTB.DoubleValue = 1.0R
        Me.NlTB.FillColor = System.Drawing.Color.White
        Me.NlTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NlTB.IntValue = 1
        Me.NlTB.Location = New System.Drawing.Point(573, 20)
        Me.NlTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NlTB.Maximum = 2147483647.0R
        Me.NlTB.Minimum = -2147483648.0R
        Me.NlTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.NlTB.Name = "NlTB"
        Me.NlTB.Padding = New System.Windows.Forms.Padding(5)
        Me.NlTB.Size = New System.Drawing.Size(48, 29)
        Me.NlTB.TabIndex = 3
        Me.NlTB.Text = "1"
        Me.NlTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ChTB
        '
        Me.ChTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ChTB.FillColor = System.Drawing.Color.White
        Me.ChTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ChTB.Location = New System.Drawing.Point(696, 20)
        Me.ChTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ChTB.Maximum = 2147483647.0R
        Me.ChTB.Minimum = -2147483648.0R
        Me.ChTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ChTB.Name = "ChTB"
        Me.ChTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ChTB.Size = New System.Drawing.Size(48, 29)
        Me.ChTB.TabIndex = 4
        Me.ChTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ChLabel
        '
        Me.ChLabel.AutoSize = True
        Me.ChLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ChLabel.Location = New System.Drawing.Point(646, 24)
        Me.ChLabel.Name = "ChLabel"
        Me.ChLabel.Size = New System.Drawing.Size(58, 21)
        Me.ChLabel.TabIndex = 21
        Me.ChLabel.Text = "床号："
        Me.ChLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NlLabel
        '
        Me.NlLabel.AutoSize = True
        Me.NlLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NlLabel.Location = New System.Drawing.Point(523, 24)
        Me.NlLabel.Name = "NlLabel"
        Me.NlLabel.Size = New System.Drawing.Size(58, 21)
        Me.NlLabel.TabIndex = 20
        Me.NlLabel.Text = "年龄："
        Me.NlLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XbLabel
        '
        Me.XbLabel.AutoSize = True
        Me.XbLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XbLabel.Location = New System.Drawing.Point(402, 24)
        Me.XbLabel.Name = "XbLabel"
        Me.XbLabel.Size = New System.Drawing.Size(58, 21)
        Me.XbLabel.TabIndex = 19
        Me.XbLabel.Text = "性别："
        Me.XbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ZyhTB
        '
        Me.ZyhTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZyhTB.DoubleValue = 1.0R
        Me.ZyhTB.FillColor = System.Drawing.Color.White
        Me.ZyhTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZyhTB.IntValue = 1
        Me.ZyhTB.Location = New System.Drawing.Point(275, 20)
        Me.ZyhTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZyhTB.Maximum = 2147483647.0R
        Me.ZyhTB.Minimum = -2147483648.0R
        Me.ZyhTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZyhTB.Name = "ZyhTB"
        Me.ZyhTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZyhTB.Size = New System.Drawing.Size(102, 29)
        Me.ZyhTB.TabIndex = 1
        Me.ZyhTB.Text = "1"
        Me.ZyhTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ZyhLabel
        '
        Me.ZyhLabel.AutoSize = True
        Me.ZyhLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZyhLabel.Location = New System.Drawing.Point(209, 24)
        Me.ZyhLabel.Name = "ZyhLabel"
        Me.ZyhLabel.Size = New System.Drawing.Size(74, 21)
        Me.ZyhLabel.TabIndex = 15
        Me.ZyhLabel.Text = "住院号："
        Me.ZyhLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XmTB
        '
        Me.XmTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XmTB.DoubleValue = 1.0R
        Me.XmTB.FillColor = System.Drawing.Color.White
        Me.XmTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XmTB.IntValue = 1
        Me.XmTB.Location = New System.Drawing.Point(78, 20)
        Me.XmTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XmTB.Maximum = 2147483647.0R
        Me.XmTB.Minimum = -2147483648.0R
        Me.XmTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XmTB.Name = "XmTB"
        Me.XmTB.Padding = New System.Windows.Forms.Padding(5)
        Me.XmTB.Size = New System.Drawing.Size(111, 29)
        Me.XmTB.TabIndex = 0
        Me.XmTB.Text = "1"
        Me.XmTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'XMLabel
        '
        Me.XMLabel.AutoSize = True
        Me.XMLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XMLabel.Location = New System.Drawing.Point(28, 24)
        Me.XMLabel.Name = "XMLabel"
        Me.XMLabel.Size = New System.Drawing.Size(58, 21)
        Me.XMLabel.TabIndex = 13
        Me.XMLabel.Text = "姓名："
        Me.XMLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Button1.Location = New System.Drawing.Point(887, 16)
        Me.Button1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 37)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "保存"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.CkzdRB)
        Me.TabPage5.Controls.Add(Me.RkzdRB)
        Me.TabPage5.Controls.Add(Me.CkzdTB)
        Me.TabPage5.Controls.Add(Me.RkzdTB)
        Me.TabPage5.Controls.Add(Me.TP5sxButton)
        Me.TabPage5.Controls.Add(Me.TP5tjButton)
        Me.TabPage5.Controls.Add(Me.ZdcxTB)
        Me.TabPage5.Controls.Add(Me.xsLabel)
        Me.TabPage5.Controls.Add(Me.UiLabel25)
        Me.TabPage5.Controls.Add(Me.UiLabel29)
        Me.TabPage5.Controls.Add(Me.UiGroupBox12)
        Me.TabPage5.Location = New System.Drawing.Point(0, 40)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1022, 590)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "诊断"
        '
        'CkzdRB
        '
        Me.CkzdRB.Checked = True
        Me.CkzdRB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CkzdRB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CkzdRB.Location = New System.Drawing.Point(393, 264)
        Me.CkzdRB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CkzdRB.Name = "CkzdRB"
        Me.CkzdRB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CkzdRB.Size = New System.Drawing.Size(90, 25)
        Me.CkzdRB.TabIndex = 538
        Me.CkzdRB.Text = "出科诊断"
        '
        'RkzdRB
        '
        Me.RkzdRB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RkzdRB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RkzdRB.Location = New System.Drawing.Point(393, 123)
        Me.RkzdRB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RkzdRB.Name = "RkzdRB"
        Me.RkzdRB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RkzdRB.Size = New System.Drawing.Size(90, 25)
        Me.RkzdRB.TabIndex = 537
        Me.RkzdRB.Text = "入科诊断"
        '
        'CkzdTB
        '
        Me.CkzdTB.AutoWordSelection = True
        Me.CkzdTB.FillColor = System.Drawing.Color.White
        Me.CkzdTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CkzdTB.Location = New System.Drawing.Point(393, 292)
        Me.CkzdTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CkzdTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CkzdTB.Name = "CkzdTB"
        Me.CkzdTB.Padding = New System.Windows.Forms.Padding(2)
        Me.CkzdTB.Size = New System.Drawing.Size(602, 110)
        Me.CkzdTB.Style = Sunny.UI.UIStyle.Custom
        Me.CkzdTB.TabIndex = 536
        '
        'RkzdTB
        '
        Me.RkzdTB.AutoWordSelection = True
        Me.RkzdTB.FillColor = System.Drawing.Color.White
        Me.RkzdTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RkzdTB.Location = New System.Drawing.Point(393, 151)
        Me.RkzdTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RkzdTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RkzdTB.Name = "RkzdTB"
        Me.RkzdTB.Padding = New System.Windows.Forms.Padding(2)
        Me.RkzdTB.Size = New System.Drawing.Size(602, 110)
        Me.RkzdTB.Style = Sunny.UI.UIStyle.Custom
        Me.RkzdTB.TabIndex = 535
        '
        'TP5sxButton
        '
        Me.TP5sxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TP5sxButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TP5sxButton.Location = New System.Drawing.Point(666, 73)
        Me.TP5sxButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TP5sxButton.Name = "TP5sxButton"
        Me.TP5sxButton.Size = New System.Drawing.Size(100, 35)
        Me.TP5sxButton.TabIndex = 533
        Me.TP5sxButton.Text = "刷新"
        '
        'TP5tjButton
        '
        Me.TP5tjButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TP5tjButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.TP5tjButton.Location = New System.Drawing.Point(559, 73)
        Me.TP5tjButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TP5tjButton.Name = "TP5tjButton"
        Me.TP5tjButton.Size = New System.Drawing.Size(100, 35)
        Me.TP5tjButton.TabIndex = 532
        Me.TP5tjButton.Text = "添加"
        '
        'ZdcxTB
        '
        Me.ZdcxTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZdcxTB.FillColor = System.Drawing.Color.White
        Me.ZdcxTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZdcxTB.Location = New System.Drawing.Point(438, 76)
        Me.ZdcxTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZdcxTB.Maximum = 2147483647.0R
        Me.ZdcxTB.Minimum = -2147483648.0R
        Me.ZdcxTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZdcxTB.Name = "ZdcxTB"
        Me.ZdcxTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZdcxTB.Size = New System.Drawing.Size(106, 29)
        Me.ZdcxTB.TabIndex = 0
        '
        'xsLabel
        '
        Me.xsLabel.AutoSize = True
        Me.xsLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold)
        Me.xsLabel.ForeColor = System.Drawing.Color.Red
        Me.xsLabel.Location = New System.Drawing.Point(470, 35)
        Me.xsLabel.Name = "xsLabel"
        Me.xsLabel.Size = New System.Drawing.Size(106, 22)
        Me.xsLabel.Style = Sunny.UI.UIStyle.Custom
        Me.xsLabel.TabIndex = 495
        Me.xsLabel.Text = "点击左侧选择"
        Me.xsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel25
        '
        Me.UiLabel25.AutoSize = True
        Me.UiLabel25.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel25.Location = New System.Drawing.Point(389, 35)
        Me.UiLabel25.Name = "UiLabel25"
        Me.UiLabel25.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel25.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel25.TabIndex = 494
        Me.UiLabel25.Text = "当前选择："
        Me.UiLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel29
        '
        Me.UiLabel29.AutoSize = True
        Me.UiLabel29.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel29.Location = New System.Drawing.Point(389, 80)
        Me.UiLabel29.Name = "UiLabel29"
        Me.UiLabel29.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel29.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel29.TabIndex = 493
        Me.UiLabel29.Text = "查询："
        Me.UiLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox12
        '
        Me.UiGroupBox12.Controls.Add(Me.ZdDGV1)
        Me.UiGroupBox12.Controls.Add(Me.ZdzdButton)
        Me.UiGroupBox12.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox12.Location = New System.Drawing.Point(12, 5)
        Me.UiGroupBox12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox12.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox12.Name = "UiGroupBox12"
        Me.UiGroupBox12.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox12.RectColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.UiGroupBox12.Size = New System.Drawing.Size(360, 580)
        Me.UiGroupBox12.Style = Sunny.UI.UIStyle.Custom
        Me.UiGroupBox12.TabIndex = 491
        Me.UiGroupBox12.Text = "诊断列表"
        '
        'ZdDGV1
        '
        Me.ZdDGV1.AllowUserToAddRows = False
        Me.ZdDGV1.AllowUserToDeleteRows = False
        Me.ZdDGV1.AllowUserToResizeColumns = False
        Me.ZdDGV1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ZdDGV1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ZdDGV1.BackgroundColor = System.Drawing.Color.White
        Me.ZdDGV1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ZdDGV1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ZdDGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ZdDGV1.DefaultCellStyle = DataGridViewCellStyle3
        Me.ZdDGV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ZdDGV1.EnableHeadersVisualStyles = False
        Me.ZdDGV1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZdDGV1.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ZdDGV1.Location = New System.Drawing.Point(0, 32)
        Me.ZdDGV1.Name = "ZdDGV1"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.ZdDGV1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.ZdDGV1.RowTemplate.Height = 29
        Me.ZdDGV1.SelectedIndex = -1
        Me.ZdDGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ZdDGV1.ShowGridLine = True
        Me.ZdDGV1.Size = New System.Drawing.Size(360, 548)
        Me.ZdDGV1.Style = Sunny.UI.UIStyle.Custom
        Me.ZdDGV1.TabIndex = 323
        '
        'ZdzdButton
        '
        Me.ZdzdButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ZdzdButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZdzdButton.Location = New System.Drawing.Point(292, 0)
        Me.ZdzdButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZdzdButton.Name = "ZdzdButton"
        Me.ZdzdButton.Size = New System.Drawing.Size(60, 30)
        Me.ZdzdButton.Style = Sunny.UI.UIStyle.Custom
        Me.ZdzdButton.TabIndex = 534
        Me.ZdzdButton.Text = "字典"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.BundleDGV)
        Me.TabPage4.Controls.Add(Me.Bundle1CB)
        Me.TabPage4.Controls.Add(Me.UiGroupBox13)
        Me.TabPage4.Controls.Add(Me.UiGroupBox11)
        Me.TabPage4.Controls.Add(Me.UiGroupBox10)
        Me.TabPage4.Controls.Add(Me.Bundle6CB)
        Me.TabPage4.Controls.Add(Me.Bundle3CB)
        Me.TabPage4.Controls.Add(Me.grxxkCB)
        Me.TabPage4.Location = New System.Drawing.Point(0, 40)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1022, 590)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Bundle"
        '
        'BundleDGV
        '
        Me.BundleDGV.AllowUserToAddRows = False
        Me.BundleDGV.AllowUserToDeleteRows = False
        Me.BundleDGV.AllowUserToResizeColumns = False
        Me.BundleDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BundleDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.BundleDGV.BackgroundColor = System.Drawing.Color.White
        Me.BundleDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BundleDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.BundleDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BundleDGV.DefaultCellStyle = DataGridViewCellStyle7
        Me.BundleDGV.EnableHeadersVisualStyles = False
        Me.BundleDGV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BundleDGV.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BundleDGV.Location = New System.Drawing.Point(128, 350)
        Me.BundleDGV.Name = "BundleDGV"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        Me.BundleDGV.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.BundleDGV.RowTemplate.Height = 29
        Me.BundleDGV.SelectedIndex = -1
        Me.BundleDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BundleDGV.ShowGridLine = True
        Me.BundleDGV.Size = New System.Drawing.Size(832, 174)
        Me.BundleDGV.Style = Sunny.UI.UIStyle.Custom
        Me.BundleDGV.TabIndex = 527
        Me.BundleDGV.Visible = False
        '
        'Bundle1CB
        '
        Me.Bundle1CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle1CB.Enabled = False
        Me.Bundle1CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Bundle1CB.Location = New System.Drawing.Point(336, 28)
        Me.Bundle1CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Bundle1CB.Name = "Bundle1CB"
        Me.Bundle1CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Bundle1CB.Size = New System.Drawing.Size(99, 25)
        Me.Bundle1CB.Style = Sunny.UI.UIStyle.Custom
        Me.Bundle1CB.TabIndex = 526
        Me.Bundle1CB.Text = "1hBundle"
        '
        'UiGroupBox13
        '
        Me.UiGroupBox13.Controls.Add(Me.CB15)
        Me.UiGroupBox13.Controls.Add(Me.CB14)
        Me.UiGroupBox13.Controls.Add(Me.CB13)
        Me.UiGroupBox13.Controls.Add(Me.CB12)
        Me.UiGroupBox13.Controls.Add(Me.CB11)
        Me.UiGroupBox13.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox13.Location = New System.Drawing.Point(32, 88)
        Me.UiGroupBox13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox13.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox13.Name = "UiGroupBox13"
        Me.UiGroupBox13.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox13.RectColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.UiGroupBox13.Size = New System.Drawing.Size(313, 254)
        Me.UiGroupBox13.Style = Sunny.UI.UIStyle.Custom
        Me.UiGroupBox13.TabIndex = 525
        Me.UiGroupBox13.Text = "1h内完成以下项目"
        '
        'CB15
        '
        Me.CB15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB15.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CB15.Location = New System.Drawing.Point(24, 213)
        Me.CB15.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CB15.Name = "CB15"
        Me.CB15.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CB15.Size = New System.Drawing.Size(267, 25)
        Me.CB15.Style = Sunny.UI.UIStyle.Custom
        Me.CB15.TabIndex = 522
        Me.CB15.Text = "血管活性药物（MAP<65mmHg)"
        '
        'CB14
        '
        Me.CB14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB14.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CB14.Location = New System.Drawing.Point(24, 169)
        Me.CB14.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CB14.Name = "CB14"
        Me.CB14.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CB14.Size = New System.Drawing.Size(238, 25)
        Me.CB14.Style = Sunny.UI.UIStyle.Custom
        Me.CB14.TabIndex = 521
        Me.CB14.Text = "开始液体复苏"
        '
        'CB13
        '
        Me.CB13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB13.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CB13.Location = New System.Drawing.Point(24, 128)
        Me.CB13.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CB13.Name = "CB13"
        Me.CB13.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CB13.Size = New System.Drawing.Size(172, 25)
        Me.CB13.Style = Sunny.UI.UIStyle.Custom
        Me.CB13.TabIndex = 520
        Me.CB13.Text = "广谱抗菌药物"
        '
        'CB12
        '
        Me.CB12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB12.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CB12.Location = New System.Drawing.Point(24, 87)
        Me.CB12.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CB12.Name = "CB12"
        Me.CB12.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CB12.Size = New System.Drawing.Size(222, 25)
        Me.CB12.Style = Sunny.UI.UIStyle.Custom
        Me.CB12.TabIndex = 519
        Me.CB12.Text = "应用抗菌药物前留取血培养"
        '
        'CB11
        '
        Me.CB11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB11.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CB11.Location = New System.Drawing.Point(24, 46)
        Me.CB11.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CB11.Name = "CB11"
        Me.CB11.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CB11.Size = New System.Drawing.Size(123, 25)
        Me.CB11.Style = Sunny.UI.UIStyle.Custom
        Me.CB11.TabIndex = 518
        Me.CB11.Text = "测定乳酸"
        '
        'UiGroupBox11
        '
        Me.UiGroupBox11.Controls.Add(Me.CB63)
        Me.UiGroupBox11.Controls.Add(Me.CB62)
        Me.UiGroupBox11.Controls.Add(Me.CB61)
        Me.UiGroupBox11.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox11.Location = New System.Drawing.Point(678, 88)
        Me.UiGroupBox11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox11.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox11.Name = "UiGroupBox11"
        Me.UiGroupBox11.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox11.RectColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.UiGroupBox11.Size = New System.Drawing.Size(313, 213)
        Me.UiGroupBox11.Style = Sunny.UI.UIStyle.Custom
        Me.UiGroupBox11.TabIndex = 524
        Me.UiGroupBox11.Text = "6h内完成以下项目"
        '
        'CB63
        '
        Me.CB63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB63.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CB63.Location = New System.Drawing.Point(28, 128)
        Me.CB63.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CB63.Name = "CB63"
        Me.CB63.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CB63.Size = New System.Drawing.Size(223, 25)
        Me.CB63.Style = Sunny.UI.UIStyle.Custom
        Me.CB63.TabIndex = 524
        Me.CB63.Text = "ScVO2或SVO2监测"
        '
        'CB62
        '
        Me.CB62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB62.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CB62.Location = New System.Drawing.Point(28, 87)
        Me.CB62.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CB62.Name = "CB62"
        Me.CB62.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CB62.Size = New System.Drawing.Size(103, 25)
        Me.CB62.Style = Sunny.UI.UIStyle.Custom
        Me.CB62.TabIndex = 523
        Me.CB62.Text = "CVP监测"
        '
        'CB61
        '
        Me.CB61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB61.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CB61.Location = New System.Drawing.Point(28, 46)
        Me.CB61.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CB61.Name = "CB61"
        Me.CB61.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CB61.Size = New System.Drawing.Size(234, 25)
        Me.CB61.Style = Sunny.UI.UIStyle.Custom
        Me.CB61.TabIndex = 522
        Me.CB61.Text = "初始乳酸＞2mol/L进行复测"
        '
        'UiGroupBox10
        '
        Me.UiGroupBox10.Controls.Add(Me.CB32)
        Me.UiGroupBox10.Controls.Add(Me.CB31)
        Me.UiGroupBox10.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox10.Location = New System.Drawing.Point(355, 88)
        Me.UiGroupBox10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox10.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox10.Name = "UiGroupBox10"
        Me.UiGroupBox10.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox10.RectColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(181, Byte), Integer))
        Me.UiGroupBox10.Size = New System.Drawing.Size(313, 213)
        Me.UiGroupBox10.Style = Sunny.UI.UIStyle.Custom
        Me.UiGroupBox10.TabIndex = 523
        Me.UiGroupBox10.Text = "3h内完成以下项目"
        '
        'CB32
        '
        Me.CB32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB32.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CB32.Location = New System.Drawing.Point(24, 87)
        Me.CB32.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CB32.Name = "CB32"
        Me.CB32.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CB32.Size = New System.Drawing.Size(251, 25)
        Me.CB32.Style = Sunny.UI.UIStyle.Custom
        Me.CB32.TabIndex = 519
        Me.CB32.Text = "容量不达标，病程有分析、记录"
        '
        'CB31
        '
        Me.CB31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CB31.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CB31.Location = New System.Drawing.Point(24, 46)
        Me.CB31.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CB31.Name = "CB31"
        Me.CB31.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.CB31.Size = New System.Drawing.Size(251, 25)
        Me.CB31.Style = Sunny.UI.UIStyle.Custom
        Me.CB31.TabIndex = 518
        Me.CB31.Text = "容量评估，晶体液≥30ml/kg"
        '
        'Bundle6CB
        '
        Me.Bundle6CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle6CB.Enabled = False
        Me.Bundle6CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Bundle6CB.Location = New System.Drawing.Point(542, 28)
        Me.Bundle6CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Bundle6CB.Name = "Bundle6CB"
        Me.Bundle6CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Bundle6CB.Size = New System.Drawing.Size(99, 25)
        Me.Bundle6CB.Style = Sunny.UI.UIStyle.Custom
        Me.Bundle6CB.TabIndex = 522
        Me.Bundle6CB.Text = "6hBundle"
        '
        'Bundle3CB
        '
        Me.Bundle3CB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bundle3CB.Enabled = False
        Me.Bundle3CB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Bundle3CB.Location = New System.Drawing.Point(439, 28)
        Me.Bundle3CB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.Bundle3CB.Name = "Bundle3CB"
        Me.Bundle3CB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.Bundle3CB.Size = New System.Drawing.Size(99, 25)
        Me.Bundle3CB.Style = Sunny.UI.UIStyle.Custom
        Me.Bundle3CB.TabIndex = 521
        Me.Bundle3CB.Text = "3hBundle"
        '
        'grxxkCB
        '
        Me.grxxkCB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.grxxkCB.Enabled = False
        Me.grxxkCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.grxxkCB.Location = New System.Drawing.Point(226, 28)
        Me.grxxkCB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.grxxkCB.Name = "grxxkCB"
        Me.grxxkCB.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.grxxkCB.Size = New System.Drawing.Size(106, 25)
        Me.grxxkCB.Style = Sunny.UI.UIStyle.Custom
        Me.grxxkCB.TabIndex = 520
        Me.grxxkCB.Text = "感染性休克"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.TP3tjButton)
        Me.TabPage3.Controls.Add(Me.GrwswDGV)
        Me.TabPage3.Controls.Add(Me.CAUTICB)
        Me.TabPage3.Controls.Add(Me.CRBSICB)
        Me.TabPage3.Controls.Add(Me.VAPCB)
        Me.TabPage3.Controls.Add(Me.NyCB)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
End Namespace
