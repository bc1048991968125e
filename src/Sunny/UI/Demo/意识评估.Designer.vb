Namespace Sunny.UI.Demo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 意识评估
	Inherits UIPage

	'Form 重写 Dispose，以清理组件列表。
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Windows 窗体设计器所必需的
	Private components As System.ComponentModel.IContainer

	'注意:  以下过程是 Windows 窗体设计器所必需的
	'可以使用 Windows 窗体设计器修改它。  
	'不要使用代码编辑器修改它。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-刺痛无反应")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-刺痛过伸")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3分-刺痛屈曲")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4分-刺痛回缩")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5分-定位准确")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("6分-遵令动作")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-不能发音")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-有音无语")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3分-答非所问")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4分-回答不切题")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5分-回答切题")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-不能睁眼")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-刺痛睁眼")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3分-呼之睁眼")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4分-自行睁眼")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("0分-双侧瞳孔散大且角膜反射消失，咳嗽反射消失")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-双侧瞳孔散大且角膜反射消失")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-双侧瞳孔散大或角膜反射消失")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3分-一侧瞳孔散大固定")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4分-正常大小瞳孔，角膜反射存在")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("0分-疼痛无反应/肌阵挛性癫痫持续状态")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-疼痛过伸反应")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-疼痛屈曲反应")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3分-疼痛定位")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4分-可遵嘱做出竖大拇指、握拳或剪刀手势")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("0分-疼痛刺激下也不睁眼")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-疼痛刺激下睁眼")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-响声下睁眼")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3分-主动睁眼，但无视线追踪")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4分-遵嘱进行视线追踪/眨眼")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("0分-机械通气，无自主呼吸")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-机械通气，有自主呼吸")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-无人工气道，不规则呼吸")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3分-无人工气道，潮式呼吸")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4分-无人工气道，规律呼吸节律")
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BTLB = New Sunny.UI.UILabel()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.HC3TB = New Sunny.UI.UITextBox()
        Me.YyTB = New Sunny.UI.UITextBox()
        Me.PgrqDTP = New Sunny.UI.UIDatetimePicker()
        Me.ChLabel = New Sunny.UI.UILabel()
        Me.NlLabel = New Sunny.UI.UILabel()
        Me.XbLabel = New Sunny.UI.UILabel()
        Me.ZyhLabel = New Sunny.UI.UILabel()
        Me.XMLabel = New Sunny.UI.UILabel()
        Me.UiGroupBox3 = New Sunny.UI.UIGroupBox()
        Me.XmTB = New Sunny.UI.UITextBox()
        Me.ZyhTB = New Sunny.UI.UITextBox()
        Me.XbCB = New Sunny.UI.UIComboBox()
        Me.ChTB = New Sunny.UI.UITextBox()
        Me.NlTB = New Sunny.UI.UITextBox()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.UiLabel10 = New Sunny.UI.UILabel()
        Me.UiGroupBox1 = New Sunny.UI.UIGroupBox()
        Me.gcsTB = New Sunny.UI.UITextBox()
        Me.gcs2TB = New Sunny.UI.UITextBox()
        Me.gcs3CTV = New Sunny.UI.UIComboTreeView()
        Me.gcs2CTV = New Sunny.UI.UIComboTreeView()
        Me.gcs3TB = New Sunny.UI.UITextBox()
        Me.gcs1TB = New Sunny.UI.UITextBox()
        Me.gcs1CTV = New Sunny.UI.UIComboTreeView()
        Me.BcButton = New Sunny.UI.UIButton()
        Me.CxButton = New Sunny.UI.UIButton()
        Me.FhButton = New Sunny.UI.UIButton()
        Me.UiGroupBox4 = New Sunny.UI.UIGroupBox()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.fourTB = New Sunny.UI.UITextBox()
        Me.four2TB = New Sunny.UI.UITextBox()
        Me.four3CTV = New Sunny.UI.UIComboTreeView()
        Me.four2CTV = New Sunny.UI.UIComboTreeView()
        Me.four1TB = New Sunny.UI.UITextBox()
        Me.four3TB = New Sunny.UI.UITextBox()
        Me.four1CTV = New Sunny.UI.UIComboTreeView()
        Me.four4TB = New Sunny.UI.UITextBox()
        Me.four4CTV = New Sunny.UI.UIComboTreeView()
        Me.DGV1 = New Sunny.UI.UIDataGridView()
        Me.UiGroupBox3.SuspendLayout()
        Me.UiGroupBox1.SuspendLayout()
        Me.UiGroupBox4.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BTLB
        '
        Me.BTLB.AutoSize = True
        Me.BTLB.Font = New System.Drawing.Font("微软雅黑", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BTLB.Location = New System.Drawing.Point(357, 12)
        Me.BTLB.Name = "BTLB"
        Me.BTLB.Size = New System.Drawing.Size(210, 41)
        Me.BTLB.TabIndex = 298
        Me.BTLB.Text = "意识评估量表"
        Me.BTLB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Location = New System.Drawing.Point(671, 40)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel1.TabIndex = 325
        Me.UiLabel1.Text = "时间："
        Me.UiLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HC3TB
        '
        Me.HC3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HC3TB.FillColor = System.Drawing.Color.White
        Me.HC3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.HC3TB.Location = New System.Drawing.Point(11, 12)
        Me.HC3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.HC3TB.Maximum = 2.147483647E+09R
        Me.HC3TB.Minimum = -2.147483648E+09R
        Me.HC3TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HC3TB.Name = "HC3TB"
        Me.HC3TB.Padding = New System.Windows.Forms.Padding(5)
        Me.HC3TB.Size = New System.Drawing.Size(67, 29)
        Me.HC3TB.TabIndex = 327
        Me.HC3TB.Text = "唯一值"
        Me.HC3TB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.HC3TB.Visible = False
        Me.HC3TB.Watermark = ""
        '
        'YyTB
        '
        Me.YyTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YyTB.FillColor = System.Drawing.Color.White
        Me.YyTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.YyTB.Location = New System.Drawing.Point(86, 12)
        Me.YyTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.YyTB.Maximum = 2.147483647E+09R
        Me.YyTB.Minimum = -2.147483648E+09R
        Me.YyTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.YyTB.Name = "YyTB"
        Me.YyTB.Padding = New System.Windows.Forms.Padding(5)
        Me.YyTB.Size = New System.Drawing.Size(53, 29)
        Me.YyTB.TabIndex = 328
        Me.YyTB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.YyTB.Visible = False
        Me.YyTB.Watermark = ""
        '
        'PgrqDTP
        '
        Me.PgrqDTP.DateFormat = "yyyy-MM-dd HH:mm"
        Me.PgrqDTP.FillColor = System.Drawing.Color.White
        Me.PgrqDTP.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.PgrqDTP.Location = New System.Drawing.Point(719, 36)
        Me.PgrqDTP.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PgrqDTP.MaxLength = 16
        Me.PgrqDTP.MinimumSize = New System.Drawing.Size(63, 0)
        Me.PgrqDTP.Name = "PgrqDTP"
        Me.PgrqDTP.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.PgrqDTP.Size = New System.Drawing.Size(168, 29)
        Me.PgrqDTP.SymbolDropDown = 61555
        Me.PgrqDTP.SymbolNormal = 61555
        Me.PgrqDTP.TabIndex = 517
        Me.PgrqDTP.Text = "2023-04-17 11:24"
        Me.PgrqDTP.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.PgrqDTP.Value = New Date(2023, 4, 17, 11, 24, 15, 807)
        Me.PgrqDTP.Watermark = ""
        '
        'ChLabel
        '
        Me.ChLabel.AutoSize = True
        Me.ChLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ChLabel.Location = New System.Drawing.Point(550, 40)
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
        Me.NlLabel.Location = New System.Drawing.Point(449, 40)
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
        Me.XbLabel.Location = New System.Drawing.Point(333, 40)
        Me.XbLabel.Name = "XbLabel"
        Me.XbLabel.Size = New System.Drawing.Size(58, 21)
        Me.XbLabel.TabIndex = 305
        Me.XbLabel.Text = "性别："
        Me.XbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'UiGroupBox3
        '
        Me.UiGroupBox3.Controls.Add(Me.XmTB)
        Me.UiGroupBox3.Controls.Add(Me.ZyhTB)
        Me.UiGroupBox3.Controls.Add(Me.XbCB)
        Me.UiGroupBox3.Controls.Add(Me.ChTB)
        Me.UiGroupBox3.Controls.Add(Me.NlTB)
        Me.UiGroupBox3.Controls.Add(Me.XMLabel)
        Me.UiGroupBox3.Controls.Add(Me.ZyhLabel)
        Me.UiGroupBox3.Controls.Add(Me.XbLabel)
        Me.UiGroupBox3.Controls.Add(Me.NlLabel)
        Me.UiGroupBox3.Controls.Add(Me.ChLabel)
        Me.UiGroupBox3.Controls.Add(Me.PgrqDTP)
        Me.UiGroupBox3.Controls.Add(Me.UiLabel1)
        Me.UiGroupBox3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox3.Location = New System.Drawing.Point(11, 55)
        Me.UiGroupBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox3.Size = New System.Drawing.Size(896, 77)
        Me.UiGroupBox3.TabIndex = 324
        Me.UiGroupBox3.Text = "基本信息"
        '
        'XmTB
        '
        Me.XmTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XmTB.FillColor = System.Drawing.Color.White
        Me.XmTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XmTB.Location = New System.Drawing.Point(59, 36)
        Me.XmTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XmTB.Maximum = 2.147483647E+09R
        Me.XmTB.Minimum = -2.147483648E+09R
        Me.XmTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XmTB.Name = "XmTB"
        Me.XmTB.Padding = New System.Windows.Forms.Padding(5)
        Me.XmTB.Size = New System.Drawing.Size(111, 29)
        Me.XmTB.TabIndex = 300
        Me.XmTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.XmTB.Watermark = ""
        '
        'ZyhTB
        '
        Me.ZyhTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZyhTB.FillColor = System.Drawing.Color.White
        Me.ZyhTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ZyhTB.Location = New System.Drawing.Point(234, 36)
        Me.ZyhTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZyhTB.Maximum = 2.147483647E+09R
        Me.ZyhTB.Minimum = -2.147483648E+09R
        Me.ZyhTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZyhTB.Name = "ZyhTB"
        Me.ZyhTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZyhTB.Size = New System.Drawing.Size(92, 29)
        Me.ZyhTB.TabIndex = 302
        Me.ZyhTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.ZyhTB.Watermark = ""
        '
        'XbCB
        '
        Me.XbCB.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.XbCB.FillColor = System.Drawing.Color.White
        Me.XbCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.XbCB.Items.AddRange(New Object() {"男", "女"})
        Me.XbCB.Location = New System.Drawing.Point(383, 36)
        Me.XbCB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.XbCB.MinimumSize = New System.Drawing.Size(63, 0)
        Me.XbCB.Name = "XbCB"
        Me.XbCB.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.XbCB.Size = New System.Drawing.Size(63, 29)
        Me.XbCB.TabIndex = 308
        Me.XbCB.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.XbCB.Watermark = ""
        '
        'ChTB
        '
        Me.ChTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ChTB.FillColor = System.Drawing.Color.White
        Me.ChTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ChTB.Location = New System.Drawing.Point(600, 36)
        Me.ChTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ChTB.Maximum = 2.147483647E+09R
        Me.ChTB.Minimum = -2.147483648E+09R
        Me.ChTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ChTB.Name = "ChTB"
        Me.ChTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ChTB.Size = New System.Drawing.Size(48, 29)
        Me.ChTB.TabIndex = 304
        Me.ChTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.ChTB.Watermark = ""
        '
        'NlTB
        '
        Me.NlTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NlTB.FillColor = System.Drawing.Color.White
        Me.NlTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NlTB.Location = New System.Drawing.Point(499, 36)
        Me.NlTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NlTB.Maximum = 2.147483647E+09R
        Me.NlTB.Minimum = -2.147483648E+09R
        Me.NlTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.NlTB.Name = "NlTB"
        Me.NlTB.Padding = New System.Windows.Forms.Padding(5)
        Me.NlTB.Size = New System.Drawing.Size(48, 29)
        Me.NlTB.TabIndex = 303
        Me.NlTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.NlTB.Watermark = ""
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(19, 124)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel2.TabIndex = 504
        Me.UiLabel2.Text = "肢体动作M"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel6
        '
        Me.UiLabel6.AutoSize = True
        Me.UiLabel6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel6.Location = New System.Drawing.Point(19, 44)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(83, 21)
        Me.UiLabel6.TabIndex = 510
        Me.UiLabel6.Text = "睁眼反应E"
        Me.UiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel10
        '
        Me.UiLabel10.AutoSize = True
        Me.UiLabel10.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel10.Location = New System.Drawing.Point(19, 84)
        Me.UiLabel10.Name = "UiLabel10"
        Me.UiLabel10.Size = New System.Drawing.Size(85, 21)
        Me.UiLabel10.TabIndex = 515
        Me.UiLabel10.Text = "语言反应V"
        Me.UiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.gcsTB)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel10)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel6)
        Me.UiGroupBox1.Controls.Add(Me.gcs2TB)
        Me.UiGroupBox1.Controls.Add(Me.gcs3CTV)
        Me.UiGroupBox1.Controls.Add(Me.gcs2CTV)
        Me.UiGroupBox1.Controls.Add(Me.gcs3TB)
        Me.UiGroupBox1.Controls.Add(Me.gcs1TB)
        Me.UiGroupBox1.Controls.Add(Me.gcs1CTV)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel2)
        Me.UiGroupBox1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox1.Location = New System.Drawing.Point(11, 142)
        Me.UiGroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox1.Size = New System.Drawing.Size(425, 164)
        Me.UiGroupBox1.TabIndex = 516
        Me.UiGroupBox1.Text = "格拉斯哥昏迷量表（GCS）"
        '
        'gcsTB
        '
        Me.gcsTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gcsTB.FillColor = System.Drawing.Color.White
        Me.gcsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.gcsTB.Location = New System.Drawing.Point(362, 1)
        Me.gcsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gcsTB.Maximum = 2.147483647E+09R
        Me.gcsTB.Minimum = -2.147483648E+09R
        Me.gcsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.gcsTB.Name = "gcsTB"
        Me.gcsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.gcsTB.ReadOnly = True
        Me.gcsTB.Size = New System.Drawing.Size(48, 29)
        Me.gcsTB.TabIndex = 513
        Me.gcsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.gcsTB.Watermark = ""
        '
        'gcs2TB
        '
        Me.gcs2TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gcs2TB.FillColor = System.Drawing.Color.White
        Me.gcs2TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.gcs2TB.Location = New System.Drawing.Point(362, 80)
        Me.gcs2TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gcs2TB.Maximum = 2.147483647E+09R
        Me.gcs2TB.Minimum = -2.147483648E+09R
        Me.gcs2TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.gcs2TB.Name = "gcs2TB"
        Me.gcs2TB.Padding = New System.Windows.Forms.Padding(5)
        Me.gcs2TB.ReadOnly = True
        Me.gcs2TB.Size = New System.Drawing.Size(48, 29)
        Me.gcs2TB.TabIndex = 514
        Me.gcs2TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.gcs2TB.Watermark = ""
        '
        'gcs3CTV
        '
        Me.gcs3CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.gcs3CTV.FillColor = System.Drawing.Color.White
        Me.gcs3CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.gcs3CTV.Location = New System.Drawing.Point(112, 120)
        Me.gcs3CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gcs3CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.gcs3CTV.Name = "gcs3CTV"
        TreeNode1.Name = ""
        TreeNode1.Text = ""
        TreeNode2.Name = "1"
        TreeNode2.Text = "1分-刺痛无反应"
        TreeNode3.Name = "2"
        TreeNode3.Text = "2分-刺痛过伸"
        TreeNode4.Name = "3"
        TreeNode4.Text = "3分-刺痛屈曲"
        TreeNode5.Name = "4"
        TreeNode5.Text = "4分-刺痛回缩"
        TreeNode6.Name = "5"
        TreeNode6.Text = "5分-定位准确"
        TreeNode7.Name = "6"
        TreeNode7.Text = "6分-遵令动作"
        Me.gcs3CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7})
        Me.gcs3CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.gcs3CTV.ShowLines = True
        Me.gcs3CTV.Size = New System.Drawing.Size(231, 29)
        Me.gcs3CTV.TabIndex = 513
        Me.gcs3CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.gcs3CTV.Watermark = ""
        '
        'gcs2CTV
        '
        Me.gcs2CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.gcs2CTV.FillColor = System.Drawing.Color.White
        Me.gcs2CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.gcs2CTV.Location = New System.Drawing.Point(112, 80)
        Me.gcs2CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gcs2CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.gcs2CTV.Name = "gcs2CTV"
        TreeNode8.Name = ""
        TreeNode8.Text = ""
        TreeNode9.Name = "1"
        TreeNode9.Text = "1分-不能发音"
        TreeNode10.Name = "2"
        TreeNode10.Text = "2分-有音无语"
        TreeNode11.Name = "3"
        TreeNode11.Text = "3分-答非所问"
        TreeNode12.Name = "4"
        TreeNode12.Text = "4分-回答不切题"
        TreeNode13.Name = "5"
        TreeNode13.Text = "5分-回答切题"
        Me.gcs2CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13})
        Me.gcs2CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.gcs2CTV.ShowLines = True
        Me.gcs2CTV.Size = New System.Drawing.Size(231, 29)
        Me.gcs2CTV.TabIndex = 487
        Me.gcs2CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.gcs2CTV.Watermark = ""
        '
        'gcs3TB
        '
        Me.gcs3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gcs3TB.FillColor = System.Drawing.Color.White
        Me.gcs3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.gcs3TB.Location = New System.Drawing.Point(362, 120)
        Me.gcs3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gcs3TB.Maximum = 2.147483647E+09R
        Me.gcs3TB.Minimum = -2.147483648E+09R
        Me.gcs3TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.gcs3TB.Name = "gcs3TB"
        Me.gcs3TB.Padding = New System.Windows.Forms.Padding(5)
        Me.gcs3TB.ReadOnly = True
        Me.gcs3TB.Size = New System.Drawing.Size(48, 29)
        Me.gcs3TB.TabIndex = 501
        Me.gcs3TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.gcs3TB.Watermark = ""
        '
        'gcs1TB
        '
        Me.gcs1TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.gcs1TB.FillColor = System.Drawing.Color.White
        Me.gcs1TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.gcs1TB.Location = New System.Drawing.Point(362, 40)
        Me.gcs1TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gcs1TB.Maximum = 2.147483647E+09R
        Me.gcs1TB.Minimum = -2.147483648E+09R
        Me.gcs1TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.gcs1TB.Name = "gcs1TB"
        Me.gcs1TB.Padding = New System.Windows.Forms.Padding(5)
        Me.gcs1TB.ReadOnly = True
        Me.gcs1TB.Size = New System.Drawing.Size(48, 29)
        Me.gcs1TB.TabIndex = 512
        Me.gcs1TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.gcs1TB.Watermark = ""
        '
        'gcs1CTV
        '
        Me.gcs1CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.gcs1CTV.FillColor = System.Drawing.Color.White
        Me.gcs1CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.gcs1CTV.Location = New System.Drawing.Point(112, 40)
        Me.gcs1CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.gcs1CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.gcs1CTV.Name = "gcs1CTV"
        TreeNode14.Name = ""
        TreeNode14.Text = ""
        TreeNode15.Name = "1"
        TreeNode15.Text = "1分-不能睁眼"
        TreeNode16.Name = "2"
        TreeNode16.Text = "2分-刺痛睁眼"
        TreeNode17.Name = "3"
        TreeNode17.Text = "3分-呼之睁眼"
        TreeNode18.Name = "4"
        TreeNode18.Text = "4分-自行睁眼"
        Me.gcs1CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18})
        Me.gcs1CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.gcs1CTV.ShowLines = True
        Me.gcs1CTV.Size = New System.Drawing.Size(231, 29)
        Me.gcs1CTV.TabIndex = 511
        Me.gcs1CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.gcs1CTV.Watermark = ""
        '
        'BcButton
        '
        Me.BcButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BcButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BcButton.Location = New System.Drawing.Point(317, 369)
        Me.BcButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.BcButton.Name = "BcButton"
        Me.BcButton.Size = New System.Drawing.Size(85, 37)
        Me.BcButton.TabIndex = 334
        Me.BcButton.Text = "保存"
        Me.BcButton.TipsFont = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        '
        'CxButton
        '
        Me.CxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CxButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CxButton.Location = New System.Drawing.Point(414, 369)
        Me.CxButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CxButton.Name = "CxButton"
        Me.CxButton.Size = New System.Drawing.Size(85, 37)
        Me.CxButton.TabIndex = 336
        Me.CxButton.Text = "查询"
        Me.CxButton.TipsFont = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        '
        'FhButton
        '
        Me.FhButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FhButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FhButton.Location = New System.Drawing.Point(511, 369)
        Me.FhButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FhButton.Name = "FhButton"
        Me.FhButton.Size = New System.Drawing.Size(85, 37)
        Me.FhButton.TabIndex = 337
        Me.FhButton.Text = "返回"
        Me.FhButton.TipsFont = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FhButton.Visible = False
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.Controls.Add(Me.UiLabel7)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel3)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel4)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel5)
        Me.UiGroupBox4.Controls.Add(Me.fourTB)
        Me.UiGroupBox4.Controls.Add(Me.four2TB)
        Me.UiGroupBox4.Controls.Add(Me.four3CTV)
        Me.UiGroupBox4.Controls.Add(Me.four2CTV)
        Me.UiGroupBox4.Controls.Add(Me.four1TB)
        Me.UiGroupBox4.Controls.Add(Me.four3TB)
        Me.UiGroupBox4.Controls.Add(Me.four1CTV)
        Me.UiGroupBox4.Controls.Add(Me.four4TB)
        Me.UiGroupBox4.Controls.Add(Me.four4CTV)
        Me.UiGroupBox4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox4.Location = New System.Drawing.Point(444, 142)
        Me.UiGroupBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox4.Size = New System.Drawing.Size(463, 205)
        Me.UiGroupBox4.TabIndex = 517
        Me.UiGroupBox4.Text = "全面无反应性量表（FOUR）"
        '
        'UiLabel7
        '
        Me.UiLabel7.AutoSize = True
        Me.UiLabel7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel7.Location = New System.Drawing.Point(19, 160)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(52, 21)
        Me.UiLabel7.TabIndex = 519
        Me.UiLabel7.Text = "呼吸R"
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel3.Location = New System.Drawing.Point(19, 84)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel3.TabIndex = 518
        Me.UiLabel3.Text = "运动反应M"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel4.Location = New System.Drawing.Point(19, 44)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(83, 21)
        Me.UiLabel4.TabIndex = 517
        Me.UiLabel4.Text = "眼球反应E"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel5
        '
        Me.UiLabel5.AutoSize = True
        Me.UiLabel5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel5.Location = New System.Drawing.Point(19, 124)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(84, 21)
        Me.UiLabel5.TabIndex = 516
        Me.UiLabel5.Text = "脑干反射B"
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fourTB
        '
        Me.fourTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.fourTB.FillColor = System.Drawing.Color.White
        Me.fourTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.fourTB.Location = New System.Drawing.Point(393, 1)
        Me.fourTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.fourTB.Maximum = 2.147483647E+09R
        Me.fourTB.Minimum = -2.147483648E+09R
        Me.fourTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.fourTB.Name = "fourTB"
        Me.fourTB.Padding = New System.Windows.Forms.Padding(5)
        Me.fourTB.ReadOnly = True
        Me.fourTB.Size = New System.Drawing.Size(48, 29)
        Me.fourTB.TabIndex = 513
        Me.fourTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.fourTB.Watermark = ""
        '
        'four2TB
        '
        Me.four2TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.four2TB.FillColor = System.Drawing.Color.White
        Me.four2TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.four2TB.Location = New System.Drawing.Point(393, 80)
        Me.four2TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.four2TB.Maximum = 2.147483647E+09R
        Me.four2TB.Minimum = -2.147483648E+09R
        Me.four2TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.four2TB.Name = "four2TB"
        Me.four2TB.Padding = New System.Windows.Forms.Padding(5)
        Me.four2TB.ReadOnly = True
        Me.four2TB.Size = New System.Drawing.Size(48, 29)
        Me.four2TB.TabIndex = 514
        Me.four2TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.four2TB.Watermark = ""
        '
        'four3CTV
        '
        Me.four3CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.four3CTV.FillColor = System.Drawing.Color.White
        Me.four3CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.four3CTV.Location = New System.Drawing.Point(113, 120)
        Me.four3CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.four3CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.four3CTV.Name = "four3CTV"
        TreeNode19.Name = ""
        TreeNode19.Text = ""
        TreeNode20.Name = "0"
        TreeNode20.Text = "0分-双侧瞳孔散大且角膜反射消失，咳嗽反射消失"
        TreeNode21.Name = "1"
        TreeNode21.Text = "1分-双侧瞳孔散大且角膜反射消失"
        TreeNode22.Name = "2"
        TreeNode22.Text = "2分-双侧瞳孔散大或角膜反射消失"
        TreeNode23.Name = "3"
        TreeNode23.Text = "3分-一侧瞳孔散大固定"
        TreeNode24.Name = "4"
        TreeNode24.Text = "4分-正常大小瞳孔，角膜反射存在"
        Me.four3CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode19, TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode24})
        Me.four3CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.four3CTV.ShowLines = True
        Me.four3CTV.Size = New System.Drawing.Size(256, 29)
        Me.four3CTV.TabIndex = 493
        Me.four3CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.four3CTV.Watermark = ""
        '
        'four2CTV
        '
        Me.four2CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.four2CTV.FillColor = System.Drawing.Color.White
        Me.four2CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.four2CTV.Location = New System.Drawing.Point(112, 80)
        Me.four2CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.four2CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.four2CTV.Name = "four2CTV"
        TreeNode25.Name = ""
        TreeNode25.Text = ""
        TreeNode26.Name = "0"
        TreeNode26.Text = "0分-疼痛无反应/肌阵挛性癫痫持续状态"
        TreeNode27.Name = "1"
        TreeNode27.Text = "1分-疼痛过伸反应"
        TreeNode28.Name = "2"
        TreeNode28.Text = "2分-疼痛屈曲反应"
        TreeNode29.Name = "3"
        TreeNode29.Text = "3分-疼痛定位"
        TreeNode30.Name = "4"
        TreeNode30.Text = "4分-可遵嘱做出竖大拇指、握拳或剪刀手势"
        Me.four2CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30})
        Me.four2CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.four2CTV.ShowLines = True
        Me.four2CTV.Size = New System.Drawing.Size(256, 29)
        Me.four2CTV.TabIndex = 487
        Me.four2CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.four2CTV.Watermark = ""
        '
        'four1TB
        '
        Me.four1TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.four1TB.FillColor = System.Drawing.Color.White
        Me.four1TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.four1TB.Location = New System.Drawing.Point(393, 40)
        Me.four1TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.four1TB.Maximum = 2.147483647E+09R
        Me.four1TB.Minimum = -2.147483648E+09R
        Me.four1TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.four1TB.Name = "four1TB"
        Me.four1TB.Padding = New System.Windows.Forms.Padding(5)
        Me.four1TB.ReadOnly = True
        Me.four1TB.Size = New System.Drawing.Size(48, 29)
        Me.four1TB.TabIndex = 512
        Me.four1TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.four1TB.Watermark = ""
        '
        'four3TB
        '
        Me.four3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.four3TB.FillColor = System.Drawing.Color.White
        Me.four3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.four3TB.Location = New System.Drawing.Point(394, 120)
        Me.four3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.four3TB.Maximum = 2.147483647E+09R
        Me.four3TB.Minimum = -2.147483648E+09R
        Me.four3TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.four3TB.Name = "four3TB"
        Me.four3TB.Padding = New System.Windows.Forms.Padding(5)
        Me.four3TB.ReadOnly = True
        Me.four3TB.Size = New System.Drawing.Size(48, 29)
        Me.four3TB.TabIndex = 502
        Me.four3TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.four3TB.Watermark = ""
        '
        'four1CTV
        '
        Me.four1CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.four1CTV.FillColor = System.Drawing.Color.White
        Me.four1CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.four1CTV.Location = New System.Drawing.Point(112, 40)
        Me.four1CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.four1CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.four1CTV.Name = "four1CTV"
        TreeNode31.Name = ""
        TreeNode31.Text = ""
        TreeNode32.Name = "0"
        TreeNode32.Text = "0分-疼痛刺激下也不睁眼"
        TreeNode33.Name = "1"
        TreeNode33.Text = "1分-疼痛刺激下睁眼"
        TreeNode34.Name = "2"
        TreeNode34.Text = "2分-响声下睁眼"
        TreeNode35.Name = "3"
        TreeNode35.Text = "3分-主动睁眼，但无视线追踪"
        TreeNode36.Name = "4"
        TreeNode36.Text = "4分-遵嘱进行视线追踪/眨眼"
        Me.four1CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode31, TreeNode32, TreeNode33, TreeNode34, TreeNode35, TreeNode36})
        Me.four1CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.four1CTV.ShowLines = True
        Me.four1CTV.Size = New System.Drawing.Size(256, 29)
        Me.four1CTV.TabIndex = 511
        Me.four1CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.four1CTV.Watermark = ""
        '
        'four4TB
        '
        Me.four4TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.four4TB.FillColor = System.Drawing.Color.White
        Me.four4TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.four4TB.Location = New System.Drawing.Point(394, 160)
        Me.four4TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.four4TB.Maximum = 2.147483647E+09R
        Me.four4TB.Minimum = -2.147483648E+09R
        Me.four4TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.four4TB.Name = "four4TB"
        Me.four4TB.Padding = New System.Windows.Forms.Padding(5)
        Me.four4TB.ReadOnly = True
        Me.four4TB.Size = New System.Drawing.Size(48, 29)
        Me.four4TB.TabIndex = 502
        Me.four4TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.four4TB.Watermark = ""
        '
        'four4CTV
        '
        Me.four4CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.four4CTV.FillColor = System.Drawing.Color.White
        Me.four4CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.four4CTV.Location = New System.Drawing.Point(113, 160)
        Me.four4CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.four4CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.four4CTV.Name = "four4CTV"
        TreeNode37.Name = ""
        TreeNode37.Text = ""
        TreeNode38.Name = "0"
        TreeNode38.Text = "0分-机械通气，无自主呼吸"
        TreeNode39.Name = "1"
        TreeNode39.Text = "1分-机械通气，有自主呼吸"
        TreeNode40.Name = "2"
        TreeNode40.Text = "2分-无人工气道，不规则呼吸"
        TreeNode41.Name = "3"
        TreeNode41.Text = "3分-无人工气道，潮式呼吸"
        TreeNode42.Name = "4"
        TreeNode42.Text = "4分-无人工气道，规律呼吸节律"
        Me.four4CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42})
        Me.four4CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.four4CTV.ShowLines = True
        Me.four4CTV.Size = New System.Drawing.Size(256, 29)
        Me.four4CTV.TabIndex = 508
        Me.four4CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.four4CTV.Watermark = ""
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeColumns = False
        Me.DGV1.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGV1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV1.BackgroundColor = System.Drawing.Color.White
        Me.DGV1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV1.DefaultCellStyle = DataGridViewCellStyle7
        Me.DGV1.EnableHeadersVisualStyles = False
        Me.DGV1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DGV1.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGV1.Location = New System.Drawing.Point(674, 12)
        Me.DGV1.Name = "DGV1"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.White
        Me.DGV1.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DGV1.RowTemplate.Height = 29
        Me.DGV1.SelectedIndex = -1
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV1.ShowGridLine = True
        Me.DGV1.Size = New System.Drawing.Size(149, 51)
        Me.DGV1.TabIndex = 530
        Me.DGV1.Visible = False
        '
        '意识评估
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1109, 615)
        Me.Controls.Add(Me.DGV1)
        Me.Controls.Add(Me.UiGroupBox4)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.BTLB)
        Me.Controls.Add(Me.FhButton)
        Me.Controls.Add(Me.CxButton)
        Me.Controls.Add(Me.BcButton)
        Me.Controls.Add(Me.YyTB)
        Me.Controls.Add(Me.HC3TB)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Name = "意识评估"
        Me.Text = "FPage1"
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BTLB As UILabel
    Friend WithEvents UiLabel1 As UILabel
    Friend WithEvents HC3TB As UITextBox
    Friend WithEvents YyTB As UITextBox
    Friend WithEvents PgrqDTP As UIDatetimePicker
    Friend WithEvents ChLabel As UILabel
    Friend WithEvents NlLabel As UILabel
    Friend WithEvents XbLabel As UILabel
    Friend WithEvents ZyhLabel As UILabel
    Friend WithEvents XMLabel As UILabel
    Friend WithEvents UiGroupBox3 As UIGroupBox
    Friend WithEvents XmTB As UITextBox
    Friend WithEvents ZyhTB As UITextBox
    Friend WithEvents XbCB As UIComboBox
    Friend WithEvents ChTB As UITextBox
    Friend WithEvents NlTB As UITextBox
    Friend WithEvents UiLabel2 As UILabel
    Friend WithEvents UiLabel6 As UILabel
    Friend WithEvents UiLabel10 As UILabel
    Friend WithEvents UiGroupBox1 As UIGroupBox
    Friend WithEvents gcs2TB As UITextBox
    Private WithEvents gcs3CTV As UIComboTreeView
    Private WithEvents gcs2CTV As UIComboTreeView
    Friend WithEvents gcs3TB As UITextBox
    Friend WithEvents gcs1TB As UITextBox
    Private WithEvents gcs1CTV As UIComboTreeView
    Friend WithEvents BcButton As UIButton
    Friend WithEvents CxButton As UIButton
    Friend WithEvents FhButton As UIButton
    Friend WithEvents UiGroupBox4 As UIGroupBox
    Friend WithEvents four2TB As UITextBox
    Private WithEvents four3CTV As UIComboTreeView
    Private WithEvents four2CTV As UIComboTreeView
    Friend WithEvents four1TB As UITextBox
    Friend WithEvents four3TB As UITextBox
    Private WithEvents four1CTV As UIComboTreeView
    Friend WithEvents four4TB As UITextBox
    Private WithEvents four4CTV As UIComboTreeView
    Friend WithEvents gcsTB As UITextBox
    Friend WithEvents fourTB As UITextBox
    Friend WithEvents DGV1 As UIDataGridView
    Friend WithEvents UiLabel7 As UILabel
    Friend WithEvents UiLabel3 As UILabel
    Friend WithEvents UiLabel4 As UILabel
    Friend WithEvents UiLabel5 As UILabel
End Class
End Namespace
