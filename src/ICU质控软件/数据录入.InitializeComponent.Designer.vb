Namespace ICU质控软件
Partial Class 数据录入
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.CheckBox30 = New System.Windows.Forms.CheckBox()
        Me.CheckBox31 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.bundle7 = New System.Windows.Forms.CheckBox()
        Me.bundle5 = New System.Windows.Forms.CheckBox()
        Me.bundle6 = New System.Windows.Forms.CheckBox()
        Me.bundle4 = New System.Windows.Forms.CheckBox()
        Me.bundle1 = New System.Windows.Forms.CheckBox()
        Me.bundle2 = New System.Windows.Forms.CheckBox()
        Me.bundle3 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.yw12a = New System.Windows.Forms.TextBox()
        Me.yw4 = New System.Windows.Forms.TextBox()
        Me.yw11a = New System.Windows.Forms.TextBox()
        Me.yw5 = New System.Windows.Forms.TextBox()
        Me.yw10a = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.yw9a = New System.Windows.Forms.TextBox()
        Me.yw6 = New System.Windows.Forms.TextBox()
        Me.yw8a = New System.Windows.Forms.TextBox()
        Me.yw7 = New System.Windows.Forms.TextBox()
        Me.yw7a = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.yw6a = New System.Windows.Forms.TextBox()
        Me.yw8 = New System.Windows.Forms.TextBox()
        Me.yw5a = New System.Windows.Forms.TextBox()
        Me.yw9 = New System.Windows.Forms.TextBox()
        Me.yw4a = New System.Windows.Forms.TextBox()
        Me.yw10 = New System.Windows.Forms.TextBox()
        Me.yw3a = New System.Windows.Forms.TextBox()
        Me.yw1 = New System.Windows.Forms.TextBox()
        Me.yw2a = New System.Windows.Forms.TextBox()
        Me.yw3 = New System.Windows.Forms.TextBox()
        Me.yw1a = New System.Windows.Forms.TextBox()
        Me.yw11 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.yw12 = New System.Windows.Forms.TextBox()
        Me.yw12c = New System.Windows.Forms.TextBox()
        Me.yw2 = New System.Windows.Forms.TextBox()
        Me.yw11c = New System.Windows.Forms.TextBox()
        Me.yw1b = New System.Windows.Forms.TextBox()
        Me.yw10c = New System.Windows.Forms.TextBox()
        Me.yw2b = New System.Windows.Forms.TextBox()
        Me.yw9c = New System.Windows.Forms.TextBox()
        Me.yw3b = New System.Windows.Forms.TextBox()
        Me.yw8c = New System.Windows.Forms.TextBox()
        Me.yw4b = New System.Windows.Forms.TextBox()
        Me.yw7c = New System.Windows.Forms.TextBox()
        Me.yw5b = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.yw6b = New System.Windows.Forms.TextBox()
        Me.yw6c = New System.Windows.Forms.TextBox()
        Me.yw7b = New System.Windows.Forms.TextBox()
        Me.yw5c = New System.Windows.Forms.TextBox()
        Me.yw8b = New System.Windows.Forms.TextBox()
        Me.yw4c = New System.Windows.Forms.TextBox()
        Me.yw9b = New System.Windows.Forms.TextBox()
        Me.yw3c = New System.Windows.Forms.TextBox()
        Me.yw10b = New System.Windows.Forms.TextBox()
        Me.yw2c = New System.Windows.Forms.TextBox()
        Me.yw11b = New System.Windows.Forms.TextBox()
        Me.yw1c = New System.Windows.Forms.TextBox()
        Me.yw12b = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.zd2 = New System.Windows.Forms.TextBox()
        Me.zd12 = New System.Windows.Forms.TextBox()
        Me.zd11 = New System.Windows.Forms.TextBox()
        Me.zd3 = New System.Windows.Forms.TextBox()
        Me.zd1 = New System.Windows.Forms.TextBox()
        Me.zd10 = New System.Windows.Forms.TextBox()
        Me.zd9 = New System.Windows.Forms.TextBox()
        Me.zd8 = New System.Windows.Forms.TextBox()
        Me.zd7 = New System.Windows.Forms.TextBox()
        Me.zd6 = New System.Windows.Forms.TextBox()
        Me.zd5 = New System.Windows.Forms.TextBox()
        Me.zd4 = New System.Windows.Forms.TextBox()
        Me.wsw6e = New System.Windows.Forms.TextBox()
        Me.wsw5e = New System.Windows.Forms.TextBox()
        Me.wsw4e = New System.Windows.Forms.TextBox()
        Me.wsw3e = New System.Windows.Forms.TextBox()
        Me.wsw2e = New System.Windows.Forms.TextBox()
        Me.wsw1e = New System.Windows.Forms.TextBox()
        Me.wsw6d = New System.Windows.Forms.TextBox()
        Me.wsw5d = New System.Windows.Forms.TextBox()
        Me.wsw4d = New System.Windows.Forms.TextBox()
        Me.wsw3d = New System.Windows.Forms.TextBox()
        Me.wsw2d = New System.Windows.Forms.TextBox()
        Me.wsw1d = New System.Windows.Forms.TextBox()
        Me.wsw6c = New System.Windows.Forms.TextBox()
        Me.wsw5c = New System.Windows.Forms.TextBox()
        Me.wsw4c = New System.Windows.Forms.TextBox()
        Me.wsw3c = New System.Windows.Forms.TextBox()
        Me.wsw2c = New System.Windows.Forms.TextBox()
        Me.wsw1c = New System.Windows.Forms.TextBox()
        Me.wsw6b = New System.Windows.Forms.TextBox()
        Me.wsw5b = New System.Windows.Forms.TextBox()
        Me.wsw4b = New System.Windows.Forms.TextBox()
        Me.wsw3b = New System.Windows.Forms.TextBox()
        Me.wsw2b = New System.Windows.Forms.TextBox()
        Me.wsw1b = New System.Windows.Forms.TextBox()
        Me.ny6 = New System.Windows.Forms.CheckBox()
        Me.ny5 = New System.Windows.Forms.CheckBox()
        Me.ny4 = New System.Windows.Forms.CheckBox()
        Me.ny3 = New System.Windows.Forms.CheckBox()
        Me.ny2 = New System.Windows.Forms.CheckBox()
        Me.ny1 = New System.Windows.Forms.CheckBox()
        Me.ny = New System.Windows.Forms.Label()
        Me.yg6 = New System.Windows.Forms.CheckBox()
        Me.yg5 = New System.Windows.Forms.CheckBox()
        Me.yg4 = New System.Windows.Forms.CheckBox()
        Me.yg3 = New System.Windows.Forms.CheckBox()
        Me.yg2 = New System.Windows.Forms.CheckBox()
        Me.yg1 = New System.Windows.Forms.CheckBox()
        Me.wsw6a = New System.Windows.Forms.TextBox()
        Me.wsw5a = New System.Windows.Forms.TextBox()
        Me.wsw4a = New System.Windows.Forms.TextBox()
        Me.wsw3a = New System.Windows.Forms.TextBox()
        Me.wsw2a = New System.Windows.Forms.TextBox()
        Me.wsw1a = New System.Windows.Forms.TextBox()
        Me.yg = New System.Windows.Forms.Label()
        Me.grzd2 = New System.Windows.Forms.TextBox()
        Me.grzd3 = New System.Windows.Forms.TextBox()
        Me.grzd1 = New System.Windows.Forms.TextBox()
        Me.grzd6 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.grzd5 = New System.Windows.Forms.TextBox()
        Me.grzd4 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ChTB = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "患者姓名："
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(77, 26)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(105, 21)
        Me.TextBox1.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(242, 26)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(65, 21)
        Me.TextBox2.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(194, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "住院号："
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(451, 26)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(30, 21)
        Me.TextBox3.TabIndex = 4
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(311, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "性别："
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"男", "女"})
        Me.ComboBox1.Location = New System.Drawing.Point(351, 26)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(50, 20)
        Me.ComboBox1.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(413, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "年龄："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "入科日期："
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(288, 67)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(30, 21)
        Me.TextBox4.TabIndex = 8
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(77, 67)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(105, 21)
        Me.DateTimePicker1.TabIndex = 6
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(77, 148)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(105, 21)
        Me.DateTimePicker2.TabIndex = 22
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 12)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "出科日期："
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(570, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "医疗组："
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"男", "女"})
        Me.ComboBox2.Location = New System.Drawing.Point(624, 26)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(84, 20)
        Me.ComboBox2.TabIndex = 5
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"男", "女"})
        Me.ComboBox3.Location = New System.Drawing.Point(77, 108)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(105, 20)
        Me.ComboBox3.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 12)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "入科科室："
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 194)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 12)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "出科去向："
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"男", "女"})
        Me.ComboBox4.Location = New System.Drawing.Point(77, 189)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(105, 20)
        Me.ComboBox4.TabIndex = 23
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(77, 229)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.Size = New System.Drawing.Size(37, 21)
        Me.TextBox80.TabIndex = 25
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(194, 71)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 12)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "APACHE II评分："
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(324, 71)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "R（%）："
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(377, 67)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(50, 21)
        Me.TextBox5.TabIndex = 9
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(194, 112)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 12)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "使用抗菌药物："
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(280, 111)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox1.TabIndex = 12
        Me.CheckBox1.Text = "是"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(368, 108)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(30, 21)
        Me.TextBox6.TabIndex = 26
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(450, 108)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(30, 21)
        Me.TextBox7.TabIndex = 27
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(315, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 12)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "药物数："
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(409, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 12)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "DDDs："
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(262, 152)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox2.TabIndex = 14
        Me.CheckBox2.Text = "是"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(194, 153)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 12)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "是否感染："
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Enabled = False
        Me.CheckBox3.Location = New System.Drawing.Point(303, 152)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox3.TabIndex = 28
        Me.CheckBox3.Text = "院感"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(358, 152)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox4.TabIndex = 0
        Me.CheckBox4.Text = "耐药"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Enabled = False
        Me.CheckBox7.Location = New System.Drawing.Point(523, 152)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(54, 16)
        Me.CheckBox7.TabIndex = 0
        Me.CheckBox7.Text = "CAUTI"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Enabled = False
        Me.CheckBox6.Location = New System.Drawing.Point(462, 152)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(54, 16)
        Me.CheckBox6.TabIndex = 0
        Me.CheckBox6.Text = "CRBSI"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.Location = New System.Drawing.Point(413, 152)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(42, 16)
        Me.CheckBox5.TabIndex = 0
        Me.CheckBox5.Text = "VAP"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(271, 193)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox10.TabIndex = 15
        Me.CheckBox10.Text = "是"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(194, 194)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 12)
        Me.Label16.TabIndex = 162
        Me.Label16.Text = "感染性休克："
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Enabled = False
        Me.CheckBox12.Location = New System.Drawing.Point(400, 193)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox12.TabIndex = 0
        Me.CheckBox12.Text = "6hBundle"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Enabled = False
        Me.CheckBox11.Location = New System.Drawing.Point(320, 193)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox11.TabIndex = 0
        Me.CheckBox11.Text = "3hBundle"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(437, 71)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 12)
        Me.Label17.TabIndex = 167
        Me.Label17.Text = "SOFA评分："
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(503, 67)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(30, 21)
        Me.TextBox8.TabIndex = 10
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Enabled = False
        Me.CheckBox8.Location = New System.Drawing.Point(585, 111)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox8.TabIndex = 13
        Me.CheckBox8.Text = "病原送检"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(603, 67)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(105, 20)
        Me.ComboBox5.TabIndex = 11
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(546, 71)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 12)
        Me.Label19.TabIndex = 171
        Me.Label19.Text = "DVT预防："
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(262, 234)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(36, 16)
        Me.CheckBox20.TabIndex = 18
        Me.CheckBox20.Text = "是"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(194, 235)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 12)
        Me.Label20.TabIndex = 172
        Me.Label20.Text = "人工气道："
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.Enabled = False
        Me.CheckBox22.Location = New System.Drawing.Point(358, 234)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox22.TabIndex = 20
        Me.CheckBox22.Text = "非计划拔管"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Enabled = False
        Me.CheckBox21.Location = New System.Drawing.Point(303, 234)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(48, 16)
        Me.CheckBox21.TabIndex = 19
        Me.CheckBox21.Text = "拔管"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.Enabled = False
        Me.CheckBox23.Location = New System.Drawing.Point(453, 234)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(78, 16)
        Me.CheckBox23.TabIndex = 21
        Me.CheckBox23.Text = "48h再插管"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'CheckBox30
        '
        Me.CheckBox30.AutoSize = True
        Me.CheckBox30.Location = New System.Drawing.Point(503, 193)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox30.TabIndex = 16
        Me.CheckBox30.Text = "非计划转入ICU"
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.Location = New System.Drawing.Point(611, 193)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox31.TabIndex = 17
        Me.CheckBox31.Text = "48h重返ICU"
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 235)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 12)
        Me.Label21.TabIndex = 179
        Me.Label21.Text = "住院天数："
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Button1.Location = New System.Drawing.Point(633, 265)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 32)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(488, 112)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 12)
        Me.Label18.TabIndex = 181
        Me.Label18.Text = "AUD："
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(525, 108)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(50, 21)
        Me.TextBox9.TabIndex = 180
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("宋体", 10.0!)
        Me.Button2.Location = New System.Drawing.Point(548, 265)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(79, 32)
        Me.Button2.TabIndex = 182
        Me.Button2.Text = "录入诊断"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(230, -1)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(105, 21)
        Me.TextBox10.TabIndex = 183
        Me.TextBox10.Text = "10，缓存住院号"
        Me.TextBox10.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.bundle7)
        Me.GroupBox1.Controls.Add(Me.bundle5)
        Me.GroupBox1.Controls.Add(Me.bundle6)
        Me.GroupBox1.Controls.Add(Me.bundle4)
        Me.GroupBox1.Controls.Add(Me.bundle1)
        Me.GroupBox1.Controls.Add(Me.bundle2)
        Me.GroupBox1.Controls.Add(Me.bundle3)
        Me.GroupBox1.Location = New System.Drawing.Point(738, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(344, 50)
        Me.GroupBox1.TabIndex = 184
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bundle"
        '
        'bundle7
        '
        Me.bundle7.AutoSize = True
        Me.bundle7.Location = New System.Drawing.Point(294, 20)
        Me.bundle7.Name = "bundle7"
        Me.bundle7.Size = New System.Drawing.Size(42, 16)
        Me.bundle7.TabIndex = 105
        Me.bundle7.Text = "6-3"
        Me.bundle7.UseVisualStyleBackColor = True
        '
        'bundle5
        '
        Me.bundle5.AutoSize = True
        Me.bundle5.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bundle5.Location = New System.Drawing.Point(202, 20)
        Me.bundle5.Name = "bundle5"
        Me.bundle5.Size = New System.Drawing.Size(42, 16)
        Me.bundle5.TabIndex = 103
        Me.bundle5.Text = "6-1"
        Me.bundle5.UseVisualStyleBackColor = True
        '
        'bundle6
        '
        Me.bundle6.AutoSize = True
        Me.bundle6.Location = New System.Drawing.Point(248, 20)
        Me.bundle6.Name = "bundle6"
        Me.bundle6.Size = New System.Drawing.Size(42, 16)
        Me.bundle6.TabIndex = 104
        Me.bundle6.Text = "6-2"
        Me.bundle6.UseVisualStyleBackColor = True
        '
        'bundle4
        '
        Me.bundle4.AutoSize = True
        Me.bundle4.Location = New System.Drawing.Point(156, 20)
        Me.bundle4.Name = "bundle4"
        Me.bundle4.Size = New System.Drawing.Size(42, 16)
        Me.bundle4.TabIndex = 102
        Me.bundle4.Text = "3-4"
        Me.bundle4.UseVisualStyleBackColor = True
        '
        'bundle1
        '
        Me.bundle1.AutoSize = True
        Me.bundle1.Location = New System.Drawing.Point(18, 20)
        Me.bundle1.Name = "bundle1"
        Me.bundle1.Size = New System.Drawing.Size(42, 16)
        Me.bundle1.TabIndex = 99
        Me.bundle1.Text = "3-1"
        Me.bundle1.UseVisualStyleBackColor = True
        '
        'bundle2
        '
        Me.bundle2.AutoSize = True
        Me.bundle2.Location = New System.Drawing.Point(64, 20)
        Me.bundle2.Name = "bundle2"
        Me.bundle2.Size = New System.Drawing.Size(42, 16)
        Me.bundle2.TabIndex = 100
        Me.bundle2.Text = "3-2"
        Me.bundle2.UseVisualStyleBackColor = True
        '
        'bundle3
        '
        Me.bundle3.AutoSize = True
        Me.bundle3.Location = New System.Drawing.Point(110, 20)
        Me.bundle3.Name = "bundle3"
        Me.bundle3.Size = New System.Drawing.Size(42, 16)
        Me.bundle3.TabIndex = 101
        Me.bundle3.Text = "3-3"
        Me.bundle3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.yw12a)
        Me.GroupBox3.Controls.Add(Me.yw4)
        Me.GroupBox3.Controls.Add(Me.yw11a)
        Me.GroupBox3.Controls.Add(Me.yw5)
        Me.GroupBox3.Controls.Add(Me.yw10a)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.yw9a)
        Me.GroupBox3.Controls.Add(Me.yw6)
        Me.GroupBox3.Controls.Add(Me.yw8a)
        Me.GroupBox3.Controls.Add(Me.yw7)
        Me.GroupBox3.Controls.Add(Me.yw7a)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.yw6a)
        Me.GroupBox3.Controls.Add(Me.yw8)
        Me.GroupBox3.Controls.Add(Me.yw5a)
        Me.GroupBox3.Controls.Add(Me.yw9)
        Me.GroupBox3.Controls.Add(Me.yw4a)
        Me.GroupBox3.Controls.Add(Me.yw10)
        Me.GroupBox3.Controls.Add(Me.yw3a)
        Me.GroupBox3.Controls.Add(Me.yw1)
        Me.GroupBox3.Controls.Add(Me.yw2a)
        Me.GroupBox3.Controls.Add(Me.yw3)
        Me.GroupBox3.Controls.Add(Me.yw1a)
        Me.GroupBox3.Controls.Add(Me.yw11)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.yw12)
        Me.GroupBox3.Controls.Add(Me.yw12c)
        Me.GroupBox3.Controls.Add(Me.yw2)
        Me.GroupBox3.Controls.Add(Me.yw11c)
        Me.GroupBox3.Controls.Add(Me.yw1b)
        Me.GroupBox3.Controls.Add(Me.yw10c)
        Me.GroupBox3.Controls.Add(Me.yw2b)
        Me.GroupBox3.Controls.Add(Me.yw9c)
        Me.GroupBox3.Controls.Add(Me.yw3b)
        Me.GroupBox3.Controls.Add(Me.yw8c)
        Me.GroupBox3.Controls.Add(Me.yw4b)
        Me.GroupBox3.Controls.Add(Me.yw7c)
        Me.GroupBox3.Controls.Add(Me.yw5b)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.yw6b)
        Me.GroupBox3.Controls.Add(Me.yw6c)
        Me.GroupBox3.Controls.Add(Me.yw7b)
        Me.GroupBox3.Controls.Add(Me.yw5c)
        Me.GroupBox3.Controls.Add(Me.yw8b)
        Me.GroupBox3.Controls.Add(Me.yw4c)
        Me.GroupBox3.Controls.Add(Me.yw9b)
        Me.GroupBox3.Controls.Add(Me.yw3c)
        Me.GroupBox3.Controls.Add(Me.yw10b)
        Me.GroupBox3.Controls.Add(Me.yw2c)
        Me.GroupBox3.Controls.Add(Me.yw11b)
        Me.GroupBox3.Controls.Add(Me.yw1c)
        Me.GroupBox3.Controls.Add(Me.yw12b)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(639, 338)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(588, 265)
        Me.GroupBox3.TabIndex = 243
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "药物yw(i)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(19, 23)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(65, 12)
        Me.Label29.TabIndex = 188
        Me.Label29.Text = "药物名称："
        '
        'yw12a
        '
        Me.yw12a.BackColor = System.Drawing.SystemColors.Control
        Me.yw12a.Location = New System.Drawing.Point(440, 227)
        Me.yw12a.Name = "yw12a"
        Me.yw12a.ReadOnly = True
        Me.yw12a.Size = New System.Drawing.Size(34, 21)
        Me.yw12a.TabIndex = 242
        Me.yw12a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw4
        '
        Me.yw4.BackColor = System.Drawing.SystemColors.Control
        Me.yw4.Location = New System.Drawing.Point(19, 155)
        Me.yw4.Name = "yw4"
        Me.yw4.ReadOnly = True
        Me.yw4.Size = New System.Drawing.Size(119, 21)
        Me.yw4.TabIndex = 186
        '
        'yw11a
        '
        Me.yw11a.BackColor = System.Drawing.SystemColors.Control
        Me.yw11a.Location = New System.Drawing.Point(440, 191)
        Me.yw11a.Name = "yw11a"
        Me.yw11a.ReadOnly = True
        Me.yw11a.Size = New System.Drawing.Size(34, 21)
        Me.yw11a.TabIndex = 241
        Me.yw11a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw5
        '
        Me.yw5.BackColor = System.Drawing.SystemColors.Control
        Me.yw5.Location = New System.Drawing.Point(19, 191)
        Me.yw5.Name = "yw5"
        Me.yw5.ReadOnly = True
        Me.yw5.Size = New System.Drawing.Size(121, 21)
        Me.yw5.TabIndex = 187
        '
        'yw10a
        '
        Me.yw10a.BackColor = System.Drawing.SystemColors.Control
        Me.yw10a.Location = New System.Drawing.Point(440, 155)
        Me.yw10a.Name = "yw10a"
        Me.yw10a.ReadOnly = True
        Me.yw10a.Size = New System.Drawing.Size(34, 21)
        Me.yw10a.TabIndex = 240
        Me.yw10a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(198, 23)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 12)
        Me.Label28.TabIndex = 189
        Me.Label28.Text = "总数量"
        '
        'yw9a
        '
        Me.yw9a.BackColor = System.Drawing.SystemColors.Control
        Me.yw9a.Location = New System.Drawing.Point(440, 119)
        Me.yw9a.Name = "yw9a"
        Me.yw9a.ReadOnly = True
        Me.yw9a.Size = New System.Drawing.Size(34, 21)
        Me.yw9a.TabIndex = 239
        Me.yw9a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw6
        '
        Me.yw6.BackColor = System.Drawing.SystemColors.Control
        Me.yw6.Location = New System.Drawing.Point(19, 227)
        Me.yw6.Name = "yw6"
        Me.yw6.ReadOnly = True
        Me.yw6.Size = New System.Drawing.Size(121, 21)
        Me.yw6.TabIndex = 190
        '
        'yw8a
        '
        Me.yw8a.BackColor = System.Drawing.SystemColors.Control
        Me.yw8a.Location = New System.Drawing.Point(440, 83)
        Me.yw8a.Name = "yw8a"
        Me.yw8a.ReadOnly = True
        Me.yw8a.Size = New System.Drawing.Size(34, 21)
        Me.yw8a.TabIndex = 238
        Me.yw8a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw7
        '
        Me.yw7.BackColor = System.Drawing.SystemColors.Control
        Me.yw7.Location = New System.Drawing.Point(307, 47)
        Me.yw7.Name = "yw7"
        Me.yw7.ReadOnly = True
        Me.yw7.Size = New System.Drawing.Size(121, 21)
        Me.yw7.TabIndex = 191
        '
        'yw7a
        '
        Me.yw7a.BackColor = System.Drawing.SystemColors.Control
        Me.yw7a.Location = New System.Drawing.Point(440, 47)
        Me.yw7a.Name = "yw7a"
        Me.yw7a.ReadOnly = True
        Me.yw7a.Size = New System.Drawing.Size(34, 21)
        Me.yw7a.TabIndex = 237
        Me.yw7a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(307, 23)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 12)
        Me.Label27.TabIndex = 192
        Me.Label27.Text = "药物名称："
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(440, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 12)
        Me.Label22.TabIndex = 236
        Me.Label22.Text = "DDD值"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(486, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 12)
        Me.Label26.TabIndex = 193
        Me.Label26.Text = "总数量"
        '
        'yw6a
        '
        Me.yw6a.BackColor = System.Drawing.SystemColors.Control
        Me.yw6a.Location = New System.Drawing.Point(152, 227)
        Me.yw6a.Name = "yw6a"
        Me.yw6a.ReadOnly = True
        Me.yw6a.Size = New System.Drawing.Size(34, 21)
        Me.yw6a.TabIndex = 235
        Me.yw6a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw8
        '
        Me.yw8.BackColor = System.Drawing.SystemColors.Control
        Me.yw8.Location = New System.Drawing.Point(307, 83)
        Me.yw8.Name = "yw8"
        Me.yw8.ReadOnly = True
        Me.yw8.Size = New System.Drawing.Size(121, 21)
        Me.yw8.TabIndex = 194
        '
        'yw5a
        '
        Me.yw5a.BackColor = System.Drawing.SystemColors.Control
        Me.yw5a.Location = New System.Drawing.Point(152, 191)
        Me.yw5a.Name = "yw5a"
        Me.yw5a.ReadOnly = True
        Me.yw5a.Size = New System.Drawing.Size(34, 21)
        Me.yw5a.TabIndex = 234
        Me.yw5a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw9
        '
        Me.yw9.BackColor = System.Drawing.SystemColors.Control
        Me.yw9.Location = New System.Drawing.Point(307, 119)
        Me.yw9.Name = "yw9"
        Me.yw9.ReadOnly = True
        Me.yw9.Size = New System.Drawing.Size(121, 21)
        Me.yw9.TabIndex = 195
        '
        'yw4a
        '
        Me.yw4a.BackColor = System.Drawing.SystemColors.Control
        Me.yw4a.Location = New System.Drawing.Point(152, 155)
        Me.yw4a.Name = "yw4a"
        Me.yw4a.ReadOnly = True
        Me.yw4a.Size = New System.Drawing.Size(34, 21)
        Me.yw4a.TabIndex = 233
        Me.yw4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw10
        '
        Me.yw10.BackColor = System.Drawing.SystemColors.Control
        Me.yw10.Location = New System.Drawing.Point(307, 155)
        Me.yw10.Name = "yw10"
        Me.yw10.ReadOnly = True
        Me.yw10.Size = New System.Drawing.Size(121, 21)
        Me.yw10.TabIndex = 196
        '
        'yw3a
        '
        Me.yw3a.BackColor = System.Drawing.SystemColors.Control
        Me.yw3a.Location = New System.Drawing.Point(152, 119)
        Me.yw3a.Name = "yw3a"
        Me.yw3a.ReadOnly = True
        Me.yw3a.Size = New System.Drawing.Size(34, 21)
        Me.yw3a.TabIndex = 232
        Me.yw3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw1
        '
        Me.yw1.BackColor = System.Drawing.SystemColors.Control
        Me.yw1.Location = New System.Drawing.Point(19, 47)
        Me.yw1.Name = "yw1"
        Me.yw1.ReadOnly = True
        Me.yw1.Size = New System.Drawing.Size(121, 21)
        Me.yw1.TabIndex = 197
        '
        'yw2a
        '
        Me.yw2a.BackColor = System.Drawing.SystemColors.Control
        Me.yw2a.Location = New System.Drawing.Point(152, 83)
        Me.yw2a.Name = "yw2a"
        Me.yw2a.ReadOnly = True
        Me.yw2a.Size = New System.Drawing.Size(34, 21)
        Me.yw2a.TabIndex = 231
        Me.yw2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw3
        '
        Me.yw3.BackColor = System.Drawing.SystemColors.Control
        Me.yw3.Location = New System.Drawing.Point(19, 119)
        Me.yw3.Name = "yw3"
        Me.yw3.ReadOnly = True
        Me.yw3.Size = New System.Drawing.Size(121, 21)
        Me.yw3.TabIndex = 198
        '
        'yw1a
        '
        Me.yw1a.BackColor = System.Drawing.SystemColors.Control
        Me.yw1a.Location = New System.Drawing.Point(152, 47)
        Me.yw1a.Name = "yw1a"
        Me.yw1a.ReadOnly = True
        Me.yw1a.Size = New System.Drawing.Size(34, 21)
        Me.yw1a.TabIndex = 230
        Me.yw1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw11
        '
        Me.yw11.BackColor = System.Drawing.SystemColors.Control
        Me.yw11.Location = New System.Drawing.Point(307, 191)
        Me.yw11.Name = "yw11"
        Me.yw11.ReadOnly = True
        Me.yw11.Size = New System.Drawing.Size(121, 21)
        Me.yw11.TabIndex = 199
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(152, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(35, 12)
        Me.Label23.TabIndex = 229
        Me.Label23.Text = "DDD值"
        '
        'yw12
        '
        Me.yw12.BackColor = System.Drawing.SystemColors.Control
        Me.yw12.Location = New System.Drawing.Point(307, 227)
        Me.yw12.Name = "yw12"
        Me.yw12.ReadOnly = True
        Me.yw12.Size = New System.Drawing.Size(121, 21)
        Me.yw12.TabIndex = 200
        '
        'yw12c
        '
        Me.yw12c.BackColor = System.Drawing.SystemColors.Control
        Me.yw12c.Location = New System.Drawing.Point(538, 227)
        Me.yw12c.Name = "yw12c"
        Me.yw12c.ReadOnly = True
        Me.yw12c.Size = New System.Drawing.Size(38, 21)
        Me.yw12c.TabIndex = 228
        Me.yw12c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw2
        '
        Me.yw2.BackColor = System.Drawing.SystemColors.Control
        Me.yw2.Location = New System.Drawing.Point(19, 83)
        Me.yw2.Name = "yw2"
        Me.yw2.ReadOnly = True
        Me.yw2.Size = New System.Drawing.Size(121, 21)
        Me.yw2.TabIndex = 201
        '
        'yw11c
        '
        Me.yw11c.BackColor = System.Drawing.SystemColors.Control
        Me.yw11c.Location = New System.Drawing.Point(538, 191)
        Me.yw11c.Name = "yw11c"
        Me.yw11c.ReadOnly = True
        Me.yw11c.Size = New System.Drawing.Size(38, 21)
        Me.yw11c.TabIndex = 227
        Me.yw11c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw1b
        '
        Me.yw1b.Location = New System.Drawing.Point(201, 47)
        Me.yw1b.Name = "yw1b"
        Me.yw1b.ReadOnly = True
        Me.yw1b.Size = New System.Drawing.Size(34, 21)
        Me.yw1b.TabIndex = 202
        Me.yw1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw10c
        '
        Me.yw10c.BackColor = System.Drawing.SystemColors.Control
        Me.yw10c.Location = New System.Drawing.Point(538, 155)
        Me.yw10c.Name = "yw10c"
        Me.yw10c.ReadOnly = True
        Me.yw10c.Size = New System.Drawing.Size(38, 21)
        Me.yw10c.TabIndex = 226
        Me.yw10c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw2b
        '
        Me.yw2b.Location = New System.Drawing.Point(201, 83)
        Me.yw2b.Name = "yw2b"
        Me.yw2b.ReadOnly = True
        Me.yw2b.Size = New System.Drawing.Size(34, 21)
        Me.yw2b.TabIndex = 203
        Me.yw2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw9c
        '
        Me.yw9c.BackColor = System.Drawing.SystemColors.Control
        Me.yw9c.Location = New System.Drawing.Point(538, 119)
        Me.yw9c.Name = "yw9c"
        Me.yw9c.ReadOnly = True
        Me.yw9c.Size = New System.Drawing.Size(38, 21)
        Me.yw9c.TabIndex = 225
        Me.yw9c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw3b
        '
        Me.yw3b.Location = New System.Drawing.Point(201, 119)
        Me.yw3b.Name = "yw3b"
        Me.yw3b.ReadOnly = True
        Me.yw3b.Size = New System.Drawing.Size(34, 21)
        Me.yw3b.TabIndex = 204
        Me.yw3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw8c
        '
        Me.yw8c.BackColor = System.Drawing.SystemColors.Control
        Me.yw8c.Location = New System.Drawing.Point(538, 83)
        Me.yw8c.Name = "yw8c"
        Me.yw8c.ReadOnly = True
        Me.yw8c.Size = New System.Drawing.Size(38, 21)
        Me.yw8c.TabIndex = 224
        Me.yw8c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw4b
        '
        Me.yw4b.Location = New System.Drawing.Point(201, 155)
        Me.yw4b.Name = "yw4b"
        Me.yw4b.ReadOnly = True
        Me.yw4b.Size = New System.Drawing.Size(34, 21)
        Me.yw4b.TabIndex = 205
        Me.yw4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw7c
        '
        Me.yw7c.BackColor = System.Drawing.SystemColors.Control
        Me.yw7c.Location = New System.Drawing.Point(538, 47)
        Me.yw7c.Name = "yw7c"
        Me.yw7c.ReadOnly = True
        Me.yw7c.Size = New System.Drawing.Size(38, 21)
        Me.yw7c.TabIndex = 223
        Me.yw7c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw5b
        '
        Me.yw5b.Location = New System.Drawing.Point(201, 191)
        Me.yw5b.Name = "yw5b"
        Me.yw5b.ReadOnly = True
        Me.yw5b.Size = New System.Drawing.Size(34, 21)
        Me.yw5b.TabIndex = 206
        Me.yw5b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(543, 23)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 12)
        Me.Label24.TabIndex = 222
        Me.Label24.Text = "DDDs"
        '
        'yw6b
        '
        Me.yw6b.Location = New System.Drawing.Point(201, 227)
        Me.yw6b.Name = "yw6b"
        Me.yw6b.ReadOnly = True
        Me.yw6b.Size = New System.Drawing.Size(34, 21)
        Me.yw6b.TabIndex = 207
        Me.yw6b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw6c
        '
        Me.yw6c.BackColor = System.Drawing.SystemColors.Control
        Me.yw6c.Location = New System.Drawing.Point(250, 227)
        Me.yw6c.Name = "yw6c"
        Me.yw6c.ReadOnly = True
        Me.yw6c.Size = New System.Drawing.Size(38, 21)
        Me.yw6c.TabIndex = 221
        Me.yw6c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw7b
        '
        Me.yw7b.Location = New System.Drawing.Point(489, 47)
        Me.yw7b.Name = "yw7b"
        Me.yw7b.ReadOnly = True
        Me.yw7b.Size = New System.Drawing.Size(34, 21)
        Me.yw7b.TabIndex = 208
        Me.yw7b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw5c
        '
        Me.yw5c.BackColor = System.Drawing.SystemColors.Control
        Me.yw5c.Location = New System.Drawing.Point(250, 191)
        Me.yw5c.Name = "yw5c"
        Me.yw5c.ReadOnly = True
        Me.yw5c.Size = New System.Drawing.Size(38, 21)
        Me.yw5c.TabIndex = 220
        Me.yw5c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw8b
        '
        Me.yw8b.Location = New System.Drawing.Point(489, 83)
        Me.yw8b.Name = "yw8b"
        Me.yw8b.ReadOnly = True
        Me.yw8b.Size = New System.Drawing.Size(34, 21)
        Me.yw8b.TabIndex = 209
        Me.yw8b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw4c
        '
        Me.yw4c.BackColor = System.Drawing.SystemColors.Control
        Me.yw4c.Location = New System.Drawing.Point(250, 155)
        Me.yw4c.Name = "yw4c"
        Me.yw4c.ReadOnly = True
        Me.yw4c.Size = New System.Drawing.Size(38, 21)
        Me.yw4c.TabIndex = 219
        Me.yw4c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw9b
        '
        Me.yw9b.Location = New System.Drawing.Point(489, 119)
        Me.yw9b.Name = "yw9b"
        Me.yw9b.ReadOnly = True
        Me.yw9b.Size = New System.Drawing.Size(34, 21)
        Me.yw9b.TabIndex = 210
        Me.yw9b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw3c
        '
        Me.yw3c.BackColor = System.Drawing.SystemColors.Control
        Me.yw3c.Location = New System.Drawing.Point(250, 119)
        Me.yw3c.Name = "yw3c"
        Me.yw3c.ReadOnly = True
        Me.yw3c.Size = New System.Drawing.Size(38, 21)
        Me.yw3c.TabIndex = 218
        Me.yw3c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw10b
        '
        Me.yw10b.Location = New System.Drawing.Point(489, 155)
        Me.yw10b.Name = "yw10b"
        Me.yw10b.ReadOnly = True
        Me.yw10b.Size = New System.Drawing.Size(34, 21)
        Me.yw10b.TabIndex = 211
        Me.yw10b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw2c
        '
        Me.yw2c.BackColor = System.Drawing.SystemColors.Control
        Me.yw2c.Location = New System.Drawing.Point(250, 83)
        Me.yw2c.Name = "yw2c"
        Me.yw2c.ReadOnly = True
        Me.yw2c.Size = New System.Drawing.Size(38, 21)
        Me.yw2c.TabIndex = 217
        Me.yw2c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw11b
        '
        Me.yw11b.Location = New System.Drawing.Point(489, 191)
        Me.yw11b.Name = "yw11b"
        Me.yw11b.ReadOnly = True
        Me.yw11b.Size = New System.Drawing.Size(34, 21)
        Me.yw11b.TabIndex = 212
        Me.yw11b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw1c
        '
        Me.yw1c.BackColor = System.Drawing.SystemColors.Control
        Me.yw1c.Location = New System.Drawing.Point(250, 47)
        Me.yw1c.Name = "yw1c"
        Me.yw1c.ReadOnly = True
        Me.yw1c.Size = New System.Drawing.Size(38, 21)
        Me.yw1c.TabIndex = 216
        Me.yw1c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yw12b
        '
        Me.yw12b.Location = New System.Drawing.Point(489, 227)
        Me.yw12b.Name = "yw12b"
        Me.yw12b.ReadOnly = True
        Me.yw12b.Size = New System.Drawing.Size(34, 21)
        Me.yw12b.TabIndex = 213
        Me.yw12b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(255, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 12)
        Me.Label25.TabIndex = 215
        Me.Label25.Text = "DDDs"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.PictureBox1.Location = New System.Drawing.Point(297, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1, 231)
        Me.PictureBox1.TabIndex = 214
        Me.PictureBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.zd2)
        Me.GroupBox2.Controls.Add(Me.zd12)
        Me.GroupBox2.Controls.Add(Me.zd11)
        Me.GroupBox2.Controls.Add(Me.zd3)
        Me.GroupBox2.Controls.Add(Me.zd1)
        Me.GroupBox2.Controls.Add(Me.zd10)
        Me.GroupBox2.Controls.Add(Me.zd9)
        Me.GroupBox2.Controls.Add(Me.zd8)
        Me.GroupBox2.Controls.Add(Me.zd7)
        Me.GroupBox2.Controls.Add(Me.zd6)
        Me.GroupBox2.Controls.Add(Me.zd5)
        Me.GroupBox2.Controls.Add(Me.zd4)
        Me.GroupBox2.Location = New System.Drawing.Point(738, 67)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(344, 238)
        Me.GroupBox2.TabIndex = 185
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "诊断zd(i)"
        '
        'zd2
        '
        Me.zd2.BackColor = System.Drawing.SystemColors.Control
        Me.zd2.Location = New System.Drawing.Point(22, 56)
        Me.zd2.Name = "zd2"
        Me.zd2.ReadOnly = True
        Me.zd2.Size = New System.Drawing.Size(140, 21)
        Me.zd2.TabIndex = 59
        '
        'zd12
        '
        Me.zd12.BackColor = System.Drawing.SystemColors.Control
        Me.zd12.Location = New System.Drawing.Point(186, 200)
        Me.zd12.Name = "zd12"
        Me.zd12.ReadOnly = True
        Me.zd12.Size = New System.Drawing.Size(140, 21)
        Me.zd12.TabIndex = 58
        '
        'zd11
        '
        Me.zd11.BackColor = System.Drawing.SystemColors.Control
        Me.zd11.Location = New System.Drawing.Point(186, 164)
        Me.zd11.Name = "zd11"
        Me.zd11.ReadOnly = True
        Me.zd11.Size = New System.Drawing.Size(140, 21)
        Me.zd11.TabIndex = 57
        '
        'zd3
        '
        Me.zd3.BackColor = System.Drawing.SystemColors.Control
        Me.zd3.Location = New System.Drawing.Point(22, 92)
        Me.zd3.Name = "zd3"
        Me.zd3.ReadOnly = True
        Me.zd3.Size = New System.Drawing.Size(140, 21)
        Me.zd3.TabIndex = 56
        '
        'zd1
        '
        Me.zd1.BackColor = System.Drawing.SystemColors.Control
        Me.zd1.Location = New System.Drawing.Point(22, 20)
        Me.zd1.Name = "zd1"
        Me.zd1.ReadOnly = True
        Me.zd1.Size = New System.Drawing.Size(140, 21)
        Me.zd1.TabIndex = 55
        '
        'zd10
        '
        Me.zd10.BackColor = System.Drawing.SystemColors.Control
        Me.zd10.Location = New System.Drawing.Point(186, 128)
        Me.zd10.Name = "zd10"
        Me.zd10.ReadOnly = True
        Me.zd10.Size = New System.Drawing.Size(140, 21)
        Me.zd10.TabIndex = 54
        '
        'zd9
        '
        Me.zd9.BackColor = System.Drawing.SystemColors.Control
        Me.zd9.Location = New System.Drawing.Point(186, 92)
        Me.zd9.Name = "zd9"
        Me.zd9.ReadOnly = True
        Me.zd9.Size = New System.Drawing.Size(140, 21)
        Me.zd9.TabIndex = 53
        '
        'zd8
        '
        Me.zd8.BackColor = System.Drawing.SystemColors.Control
        Me.zd8.Location = New System.Drawing.Point(186, 56)
        Me.zd8.Name = "zd8"
        Me.zd8.ReadOnly = True
        Me.zd8.Size = New System.Drawing.Size(140, 21)
        Me.zd8.TabIndex = 52
        '
        'zd7
        '
        Me.zd7.BackColor = System.Drawing.SystemColors.Control
        Me.zd7.Location = New System.Drawing.Point(186, 20)
        Me.zd7.Name = "zd7"
        Me.zd7.ReadOnly = True
        Me.zd7.Size = New System.Drawing.Size(140, 21)
        Me.zd7.TabIndex = 51
        '
        'zd6
        '
        Me.zd6.BackColor = System.Drawing.SystemColors.Control
        Me.zd6.Location = New System.Drawing.Point(22, 200)
        Me.zd6.Name = "zd6"
        Me.zd6.ReadOnly = True
        Me.zd6.Size = New System.Drawing.Size(140, 21)
        Me.zd6.TabIndex = 50
        '
        'zd5
        '
        Me.zd5.BackColor = System.Drawing.SystemColors.Control
        Me.zd5.Location = New System.Drawing.Point(22, 164)
        Me.zd5.Name = "zd5"
        Me.zd5.ReadOnly = True
        Me.zd5.Size = New System.Drawing.Size(140, 21)
        Me.zd5.TabIndex = 49
        '
        'zd4
        '
        Me.zd4.BackColor = System.Drawing.SystemColors.Control
        Me.zd4.Location = New System.Drawing.Point(22, 128)
        Me.zd4.Name = "zd4"
        Me.zd4.ReadOnly = True
        Me.zd4.Size = New System.Drawing.Size(138, 21)
        Me.zd4.TabIndex = 48
        '
        'wsw6e
        '
        Me.wsw6e.BackColor = System.Drawing.SystemColors.Control
        Me.wsw6e.Location = New System.Drawing.Point(510, 225)
        Me.wsw6e.Name = "wsw6e"
        Me.wsw6e.ReadOnly = True
        Me.wsw6e.Size = New System.Drawing.Size(80, 21)
        Me.wsw6e.TabIndex = 293
        Me.wsw6e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw5e
        '
        Me.wsw5e.BackColor = System.Drawing.SystemColors.Control
        Me.wsw5e.Location = New System.Drawing.Point(510, 189)
        Me.wsw5e.Name = "wsw5e"
        Me.wsw5e.ReadOnly = True
        Me.wsw5e.Size = New System.Drawing.Size(80, 21)
        Me.wsw5e.TabIndex = 285
        Me.wsw5e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw4e
        '
        Me.wsw4e.BackColor = System.Drawing.SystemColors.Control
        Me.wsw4e.Location = New System.Drawing.Point(510, 153)
        Me.wsw4e.Name = "wsw4e"
        Me.wsw4e.ReadOnly = True
        Me.wsw4e.Size = New System.Drawing.Size(80, 21)
        Me.wsw4e.TabIndex = 277
        Me.wsw4e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw3e
        '
        Me.wsw3e.BackColor = System.Drawing.SystemColors.Control
        Me.wsw3e.Location = New System.Drawing.Point(510, 117)
        Me.wsw3e.Name = "wsw3e"
        Me.wsw3e.ReadOnly = True
        Me.wsw3e.Size = New System.Drawing.Size(80, 21)
        Me.wsw3e.TabIndex = 269
        Me.wsw3e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw2e
        '
        Me.wsw2e.BackColor = System.Drawing.SystemColors.Control
        Me.wsw2e.Location = New System.Drawing.Point(510, 81)
        Me.wsw2e.Name = "wsw2e"
        Me.wsw2e.ReadOnly = True
        Me.wsw2e.Size = New System.Drawing.Size(80, 21)
        Me.wsw2e.TabIndex = 259
        Me.wsw2e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw1e
        '
        Me.wsw1e.BackColor = System.Drawing.SystemColors.Control
        Me.wsw1e.Location = New System.Drawing.Point(510, 45)
        Me.wsw1e.Name = "wsw1e"
        Me.wsw1e.ReadOnly = True
        Me.wsw1e.Size = New System.Drawing.Size(80, 21)
        Me.wsw1e.TabIndex = 251
        Me.wsw1e.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw6d
        '
        Me.wsw6d.BackColor = System.Drawing.SystemColors.Control
        Me.wsw6d.Location = New System.Drawing.Point(426, 225)
        Me.wsw6d.Name = "wsw6d"
        Me.wsw6d.ReadOnly = True
        Me.wsw6d.Size = New System.Drawing.Size(80, 21)
        Me.wsw6d.TabIndex = 292
        Me.wsw6d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw5d
        '
        Me.wsw5d.BackColor = System.Drawing.SystemColors.Control
        Me.wsw5d.Location = New System.Drawing.Point(426, 189)
        Me.wsw5d.Name = "wsw5d"
        Me.wsw5d.ReadOnly = True
        Me.wsw5d.Size = New System.Drawing.Size(80, 21)
        Me.wsw5d.TabIndex = 284
        Me.wsw5d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw4d
        '
        Me.wsw4d.BackColor = System.Drawing.SystemColors.Control
        Me.wsw4d.Location = New System.Drawing.Point(426, 153)
        Me.wsw4d.Name = "wsw4d"
        Me.wsw4d.ReadOnly = True
        Me.wsw4d.Size = New System.Drawing.Size(80, 21)
        Me.wsw4d.TabIndex = 276
        Me.wsw4d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw3d
        '
        Me.wsw3d.BackColor = System.Drawing.SystemColors.Control
        Me.wsw3d.Location = New System.Drawing.Point(426, 117)
        Me.wsw3d.Name = "wsw3d"
        Me.wsw3d.ReadOnly = True
        Me.wsw3d.Size = New System.Drawing.Size(80, 21)
        Me.wsw3d.TabIndex = 268
        Me.wsw3d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw2d
        '
        Me.wsw2d.BackColor = System.Drawing.SystemColors.Control
        Me.wsw2d.Location = New System.Drawing.Point(426, 81)
        Me.wsw2d.Name = "wsw2d"
        Me.wsw2d.ReadOnly = True
        Me.wsw2d.Size = New System.Drawing.Size(80, 21)
        Me.wsw2d.TabIndex = 258
        Me.wsw2d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw1d
        '
        Me.wsw1d.BackColor = System.Drawing.SystemColors.Control
        Me.wsw1d.Location = New System.Drawing.Point(426, 45)
        Me.wsw1d.Name = "wsw1d"
        Me.wsw1d.ReadOnly = True
        Me.wsw1d.Size = New System.Drawing.Size(80, 21)
        Me.wsw1d.TabIndex = 250
        Me.wsw1d.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw6c
        '
        Me.wsw6c.BackColor = System.Drawing.SystemColors.Control
        Me.wsw6c.Location = New System.Drawing.Point(342, 225)
        Me.wsw6c.Name = "wsw6c"
        Me.wsw6c.ReadOnly = True
        Me.wsw6c.Size = New System.Drawing.Size(80, 21)
        Me.wsw6c.TabIndex = 291
        Me.wsw6c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw5c
        '
        Me.wsw5c.BackColor = System.Drawing.SystemColors.Control
        Me.wsw5c.Location = New System.Drawing.Point(342, 189)
        Me.wsw5c.Name = "wsw5c"
        Me.wsw5c.ReadOnly = True
        Me.wsw5c.Size = New System.Drawing.Size(80, 21)
        Me.wsw5c.TabIndex = 283
        Me.wsw5c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw4c
        '
        Me.wsw4c.BackColor = System.Drawing.SystemColors.Control
        Me.wsw4c.Location = New System.Drawing.Point(342, 153)
        Me.wsw4c.Name = "wsw4c"
        Me.wsw4c.ReadOnly = True
        Me.wsw4c.Size = New System.Drawing.Size(80, 21)
        Me.wsw4c.TabIndex = 275
        Me.wsw4c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw3c
        '
        Me.wsw3c.BackColor = System.Drawing.SystemColors.Control
        Me.wsw3c.Location = New System.Drawing.Point(342, 117)
        Me.wsw3c.Name = "wsw3c"
        Me.wsw3c.ReadOnly = True
        Me.wsw3c.Size = New System.Drawing.Size(80, 21)
        Me.wsw3c.TabIndex = 267
        Me.wsw3c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw2c
        '
        Me.wsw2c.BackColor = System.Drawing.SystemColors.Control
        Me.wsw2c.Location = New System.Drawing.Point(342, 81)
        Me.wsw2c.Name = "wsw2c"
        Me.wsw2c.ReadOnly = True
        Me.wsw2c.Size = New System.Drawing.Size(80, 21)
        Me.wsw2c.TabIndex = 257
        Me.wsw2c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw1c
        '
        Me.wsw1c.BackColor = System.Drawing.SystemColors.Control
        Me.wsw1c.Location = New System.Drawing.Point(342, 45)
        Me.wsw1c.Name = "wsw1c"
        Me.wsw1c.ReadOnly = True
        Me.wsw1c.Size = New System.Drawing.Size(80, 21)
        Me.wsw1c.TabIndex = 249
        Me.wsw1c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw6b
        '
        Me.wsw6b.BackColor = System.Drawing.SystemColors.Control
        Me.wsw6b.Location = New System.Drawing.Point(258, 225)
        Me.wsw6b.Name = "wsw6b"
        Me.wsw6b.ReadOnly = True
        Me.wsw6b.Size = New System.Drawing.Size(80, 21)
        Me.wsw6b.TabIndex = 290
        Me.wsw6b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw5b
        '
        Me.wsw5b.BackColor = System.Drawing.SystemColors.Control
        Me.wsw5b.Location = New System.Drawing.Point(258, 189)
        Me.wsw5b.Name = "wsw5b"
        Me.wsw5b.ReadOnly = True
        Me.wsw5b.Size = New System.Drawing.Size(80, 21)
        Me.wsw5b.TabIndex = 282
        Me.wsw5b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw4b
        '
        Me.wsw4b.BackColor = System.Drawing.SystemColors.Control
        Me.wsw4b.Location = New System.Drawing.Point(258, 153)
        Me.wsw4b.Name = "wsw4b"
        Me.wsw4b.ReadOnly = True
        Me.wsw4b.Size = New System.Drawing.Size(80, 21)
        Me.wsw4b.TabIndex = 274
        Me.wsw4b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw3b
        '
        Me.wsw3b.BackColor = System.Drawing.SystemColors.Control
        Me.wsw3b.Location = New System.Drawing.Point(258, 117)
        Me.wsw3b.Name = "wsw3b"
        Me.wsw3b.ReadOnly = True
        Me.wsw3b.Size = New System.Drawing.Size(80, 21)
        Me.wsw3b.TabIndex = 266
        Me.wsw3b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw2b
        '
        Me.wsw2b.BackColor = System.Drawing.SystemColors.Control
        Me.wsw2b.Location = New System.Drawing.Point(258, 81)
        Me.wsw2b.Name = "wsw2b"
        Me.wsw2b.ReadOnly = True
        Me.wsw2b.Size = New System.Drawing.Size(80, 21)
        Me.wsw2b.TabIndex = 256
        Me.wsw2b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw1b
        '
        Me.wsw1b.BackColor = System.Drawing.SystemColors.Control
        Me.wsw1b.Location = New System.Drawing.Point(258, 45)
        Me.wsw1b.Name = "wsw1b"
        Me.wsw1b.ReadOnly = True
        Me.wsw1b.Size = New System.Drawing.Size(80, 21)
        Me.wsw1b.TabIndex = 248
        Me.wsw1b.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ny6
        '
        Me.ny6.AutoSize = True
        Me.ny6.Location = New System.Drawing.Point(148, 228)
        Me.ny6.Name = "ny6"
        Me.ny6.Size = New System.Drawing.Size(15, 14)
        Me.ny6.TabIndex = 288
        Me.ny6.UseVisualStyleBackColor = True
        '
        'ny5
        '
        Me.ny5.AutoSize = True
        Me.ny5.Location = New System.Drawing.Point(148, 192)
        Me.ny5.Name = "ny5"
        Me.ny5.Size = New System.Drawing.Size(15, 14)
        Me.ny5.TabIndex = 280
        Me.ny5.UseVisualStyleBackColor = True
        '
        'ny4
        '
        Me.ny4.AutoSize = True
        Me.ny4.Location = New System.Drawing.Point(148, 156)
        Me.ny4.Name = "ny4"
        Me.ny4.Size = New System.Drawing.Size(15, 14)
        Me.ny4.TabIndex = 272
        Me.ny4.UseVisualStyleBackColor = True
        '
        'ny3
        '
        Me.ny3.AutoSize = True
        Me.ny3.Location = New System.Drawing.Point(148, 120)
        Me.ny3.Name = "ny3"
        Me.ny3.Size = New System.Drawing.Size(15, 14)
        Me.ny3.TabIndex = 264
        Me.ny3.UseVisualStyleBackColor = True
        '
        'ny2
        '
        Me.ny2.AutoSize = True
        Me.ny2.Location = New System.Drawing.Point(148, 84)
        Me.ny2.Name = "ny2"
        Me.ny2.Size = New System.Drawing.Size(15, 14)
        Me.ny2.TabIndex = 254
        Me.ny2.UseVisualStyleBackColor = True
        '
        'ny1
        '
        Me.ny1.AutoSize = True
        Me.ny1.Location = New System.Drawing.Point(148, 48)
        Me.ny1.Name = "ny1"
        Me.ny1.Size = New System.Drawing.Size(15, 14)
        Me.ny1.TabIndex = 246
        Me.ny1.UseVisualStyleBackColor = True
        '
        'ny
        '
        Me.ny.AutoSize = True
        Me.ny.Location = New System.Drawing.Point(141, 21)
        Me.ny.Name = "ny"
        Me.ny.Size = New System.Drawing.Size(29, 12)
        Me.ny.TabIndex = 295
        Me.ny.Text = "耐药"
        '
        'yg6
        '
        Me.yg6.AutoSize = True
        Me.yg6.Location = New System.Drawing.Point(116, 228)
        Me.yg6.Name = "yg6"
        Me.yg6.Size = New System.Drawing.Size(15, 14)
        Me.yg6.TabIndex = 287
        Me.yg6.UseVisualStyleBackColor = True
        '
        'yg5
        '
        Me.yg5.AutoSize = True
        Me.yg5.Location = New System.Drawing.Point(116, 192)
        Me.yg5.Name = "yg5"
        Me.yg5.Size = New System.Drawing.Size(15, 14)
        Me.yg5.TabIndex = 279
        Me.yg5.UseVisualStyleBackColor = True
        '
        'yg4
        '
        Me.yg4.AutoSize = True
        Me.yg4.Location = New System.Drawing.Point(116, 156)
        Me.yg4.Name = "yg4"
        Me.yg4.Size = New System.Drawing.Size(15, 14)
        Me.yg4.TabIndex = 271
        Me.yg4.UseVisualStyleBackColor = True
        '
        'yg3
        '
        Me.yg3.AutoSize = True
        Me.yg3.Location = New System.Drawing.Point(116, 120)
        Me.yg3.Name = "yg3"
        Me.yg3.Size = New System.Drawing.Size(15, 14)
        Me.yg3.TabIndex = 263
        Me.yg3.UseVisualStyleBackColor = True
        '
        'yg2
        '
        Me.yg2.AutoSize = True
        Me.yg2.Location = New System.Drawing.Point(116, 84)
        Me.yg2.Name = "yg2"
        Me.yg2.Size = New System.Drawing.Size(15, 14)
        Me.yg2.TabIndex = 253
        Me.yg2.UseVisualStyleBackColor = True
        '
        'yg1
        '
        Me.yg1.AutoSize = True
        Me.yg1.Location = New System.Drawing.Point(116, 48)
        Me.yg1.Name = "yg1"
        Me.yg1.Size = New System.Drawing.Size(15, 14)
        Me.yg1.TabIndex = 245
        Me.yg1.UseVisualStyleBackColor = True
        '
        'wsw6a
        '
        Me.wsw6a.BackColor = System.Drawing.SystemColors.Control
        Me.wsw6a.Location = New System.Drawing.Point(174, 225)
        Me.wsw6a.Name = "wsw6a"
        Me.wsw6a.ReadOnly = True
        Me.wsw6a.Size = New System.Drawing.Size(80, 21)
        Me.wsw6a.TabIndex = 289
        Me.wsw6a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw5a
        '
        Me.wsw5a.BackColor = System.Drawing.SystemColors.Control
        Me.wsw5a.Location = New System.Drawing.Point(174, 189)
        Me.wsw5a.Name = "wsw5a"
        Me.wsw5a.ReadOnly = True
        Me.wsw5a.Size = New System.Drawing.Size(80, 21)
        Me.wsw5a.TabIndex = 281
        Me.wsw5a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw4a
        '
        Me.wsw4a.BackColor = System.Drawing.SystemColors.Control
        Me.wsw4a.Location = New System.Drawing.Point(174, 153)
        Me.wsw4a.Name = "wsw4a"
        Me.wsw4a.ReadOnly = True
        Me.wsw4a.Size = New System.Drawing.Size(80, 21)
        Me.wsw4a.TabIndex = 273
        Me.wsw4a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw3a
        '
        Me.wsw3a.BackColor = System.Drawing.SystemColors.Control
        Me.wsw3a.Location = New System.Drawing.Point(174, 117)
        Me.wsw3a.Name = "wsw3a"
        Me.wsw3a.ReadOnly = True
        Me.wsw3a.Size = New System.Drawing.Size(80, 21)
        Me.wsw3a.TabIndex = 265
        Me.wsw3a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw2a
        '
        Me.wsw2a.BackColor = System.Drawing.SystemColors.Control
        Me.wsw2a.Location = New System.Drawing.Point(174, 81)
        Me.wsw2a.Name = "wsw2a"
        Me.wsw2a.ReadOnly = True
        Me.wsw2a.Size = New System.Drawing.Size(80, 21)
        Me.wsw2a.TabIndex = 255
        Me.wsw2a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wsw1a
        '
        Me.wsw1a.BackColor = System.Drawing.SystemColors.Control
        Me.wsw1a.Location = New System.Drawing.Point(174, 45)
        Me.wsw1a.Name = "wsw1a"
        Me.wsw1a.ReadOnly = True
        Me.wsw1a.Size = New System.Drawing.Size(80, 21)
        Me.wsw1a.TabIndex = 247
        Me.wsw1a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yg
        '
        Me.yg.AutoSize = True
        Me.yg.Location = New System.Drawing.Point(109, 21)
        Me.yg.Name = "yg"
        Me.yg.Size = New System.Drawing.Size(29, 12)
        Me.yg.TabIndex = 294
        Me.yg.Text = "院感"
        '
        'grzd2
        '
        Me.grzd2.BackColor = System.Drawing.SystemColors.Control
        Me.grzd2.Location = New System.Drawing.Point(12, 81)
        Me.grzd2.Name = "grzd2"
        Me.grzd2.ReadOnly = True
        Me.grzd2.Size = New System.Drawing.Size(94, 21)
        Me.grzd2.TabIndex = 252
        '
        'grzd3
        '
        Me.grzd3.BackColor = System.Drawing.SystemColors.Control
        Me.grzd3.Location = New System.Drawing.Point(12, 117)
        Me.grzd3.Name = "grzd3"
        Me.grzd3.ReadOnly = True
        Me.grzd3.Size = New System.Drawing.Size(94, 21)
        Me.grzd3.TabIndex = 260
        '
        'grzd1
        '
        Me.grzd1.BackColor = System.Drawing.SystemColors.Control
        Me.grzd1.Location = New System.Drawing.Point(12, 45)
        Me.grzd1.Name = "grzd1"
        Me.grzd1.ReadOnly = True
        Me.grzd1.Size = New System.Drawing.Size(94, 21)
        Me.grzd1.TabIndex = 244
        '
        'grzd6
        '
        Me.grzd6.BackColor = System.Drawing.SystemColors.Control
        Me.grzd6.Location = New System.Drawing.Point(12, 225)
        Me.grzd6.Name = "grzd6"
        Me.grzd6.ReadOnly = True
        Me.grzd6.Size = New System.Drawing.Size(94, 21)
        Me.grzd6.TabIndex = 286
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(179, 21)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 12)
        Me.Label32.TabIndex = 262
        Me.Label32.Text = "微生物"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(18, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 12)
        Me.Label33.TabIndex = 261
        Me.Label33.Text = "诊断名称"
        '
        'grzd5
        '
        Me.grzd5.BackColor = System.Drawing.SystemColors.Control
        Me.grzd5.Location = New System.Drawing.Point(12, 189)
        Me.grzd5.Name = "grzd5"
        Me.grzd5.ReadOnly = True
        Me.grzd5.Size = New System.Drawing.Size(94, 21)
        Me.grzd5.TabIndex = 278
        '
        'grzd4
        '
        Me.grzd4.BackColor = System.Drawing.SystemColors.Control
        Me.grzd4.Location = New System.Drawing.Point(13, 153)
        Me.grzd4.Name = "grzd4"
        Me.grzd4.ReadOnly = True
        Me.grzd4.Size = New System.Drawing.Size(92, 21)
        Me.grzd4.TabIndex = 270
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.wsw4a)
        Me.GroupBox4.Controls.Add(Me.wsw6e)
        Me.GroupBox4.Controls.Add(Me.grzd4)
        Me.GroupBox4.Controls.Add(Me.wsw5e)
        Me.GroupBox4.Controls.Add(Me.grzd5)
        Me.GroupBox4.Controls.Add(Me.wsw4e)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.wsw3e)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.wsw2e)
        Me.GroupBox4.Controls.Add(Me.grzd6)
        Me.GroupBox4.Controls.Add(Me.wsw1e)
        Me.GroupBox4.Controls.Add(Me.grzd1)
        Me.GroupBox4.Controls.Add(Me.wsw6d)
        Me.GroupBox4.Controls.Add(Me.grzd3)
        Me.GroupBox4.Controls.Add(Me.wsw5d)
        Me.GroupBox4.Controls.Add(Me.grzd2)
        Me.GroupBox4.Controls.Add(Me.wsw4d)
        Me.GroupBox4.Controls.Add(Me.yg)
        Me.GroupBox4.Controls.Add(Me.wsw3d)
        Me.GroupBox4.Controls.Add(Me.wsw1a)
        Me.GroupBox4.Controls.Add(Me.wsw2d)
        Me.GroupBox4.Controls.Add(Me.wsw2a)
        Me.GroupBox4.Controls.Add(Me.wsw1d)
        Me.GroupBox4.Controls.Add(Me.wsw3a)
        Me.GroupBox4.Controls.Add(Me.wsw6c)
        Me.GroupBox4.Controls.Add(Me.wsw5a)
        Me.GroupBox4.Controls.Add(Me.wsw5c)
        Me.GroupBox4.Controls.Add(Me.wsw6a)
        Me.GroupBox4.Controls.Add(Me.wsw4c)
        Me.GroupBox4.Controls.Add(Me.yg1)
        Me.GroupBox4.Controls.Add(Me.wsw3c)
        Me.GroupBox4.Controls.Add(Me.yg2)
        Me.GroupBox4.Controls.Add(Me.wsw2c)
        Me.GroupBox4.Controls.Add(Me.yg3)
        Me.GroupBox4.Controls.Add(Me.wsw1c)
        Me.GroupBox4.Controls.Add(Me.yg4)
        Me.GroupBox4.Controls.Add(Me.wsw6b)
        Me.GroupBox4.Controls.Add(Me.yg5)
        Me.GroupBox4.Controls.Add(Me.wsw5b)
        Me.GroupBox4.Controls.Add(Me.yg6)
        Me.GroupBox4.Controls.Add(Me.wsw4b)
        Me.GroupBox4.Controls.Add(Me.ny)
        Me.GroupBox4.Controls.Add(Me.wsw3b)
        Me.GroupBox4.Controls.Add(Me.ny1)
        Me.GroupBox4.Controls.Add(Me.wsw2b)
        Me.GroupBox4.Controls.Add(Me.ny2)
        Me.GroupBox4.Controls.Add(Me.wsw1b)
        Me.GroupBox4.Controls.Add(Me.ny3)
        Me.GroupBox4.Controls.Add(Me.ny6)
        Me.GroupBox4.Controls.Add(Me.ny4)
        Me.GroupBox4.Controls.Add(Me.ny5)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 338)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(602, 265)
        Me.GroupBox4.TabIndex = 296
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "感染诊断grzd(i)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("宋体", 8.0!)
        Me.Label30.Location = New System.Drawing.Point(318, 53)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(181, 11)
        Me.Label30.TabIndex = 297
        Me.Label30.Text = "直接输入或点击空格键调出评分页面"
        Me.Label30.Visible = False
        '
        'ChTB
        '
        Me.ChTB.Location = New System.Drawing.Point(531, 26)
        Me.ChTB.Name = "ChTB"
        Me.ChTB.Size = New System.Drawing.Size(30, 21)
        Me.ChTB.TabIndex = 298
        Me.ChTB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(493, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 12)
        Me.Label31.TabIndex = 299
        Me.Label31.Text = "床号："
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(10, 276)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 12)
        Me.Label34.TabIndex = 300
        Me.Label34.Text = "三管时间："
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(68, 276)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(113, 12)
        Me.Label35.TabIndex = 301
        Me.Label35.Text = "有创机械通气时间："
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(216, 276)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(11, 12)
        Me.Label36.TabIndex = 303
        Me.Label36.Text = "h"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(345, 276)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(11, 12)
        Me.Label37.TabIndex = 306
        Me.Label37.Text = "d"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(314, 272)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(30, 21)
        Me.TextBox12.TabIndex = 305
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(230, 276)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(89, 12)
        Me.Label38.TabIndex = 304
        Me.Label38.Text = "留置尿管天数："
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(511, 276)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(11, 12)
        Me.Label39.TabIndex = 309
        Me.Label39.Text = "d"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(480, 272)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(30, 21)
        Me.TextBox13.TabIndex = 308
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(359, 276)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(125, 12)
        Me.Label40.TabIndex = 307
        Me.Label40.Text = "留置血管内导管天数："
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(137, 232)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(38, 21)
        Me.TextBox14.TabIndex = 310
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox14.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(176, 272)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(38, 21)
        Me.TextBox11.TabIndex = 302
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '数据录入
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(725, 303)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.ChTB)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.CheckBox31)
        Me.Controls.Add(Me.CheckBox30)
        Me.Controls.Add(Me.CheckBox23)
        Me.Controls.Add(Me.CheckBox22)
        Me.Controls.Add(Me.CheckBox21)
        Me.Controls.Add(Me.CheckBox20)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.CheckBox12)
        Me.Controls.Add(Me.CheckBox11)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "数据录入"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "数据录入"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
