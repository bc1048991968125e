Namespace Sunny.UI.Demo
Partial Class 镇痛镇静
    Inherits UIPage

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer = Nothing

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub InitializeComponent()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("0分-通气顺畅，呼吸机无报警")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-呛咳，呼吸机报警触发，疼痛时自主呼吸暂停")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-人机不同步，呼吸机频繁报警")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("0分-对被动运动无抵抗")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-抵抗被动运动")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-对被动运动强烈抵抗，无法完成动作")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("0分-完全不动或正常体位")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-画满小心移动，轻抚痛处，通过移动身体引起别人的注意")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-拉扯导管，企图坐起，在床上翻来覆去，不配合指示，攻击人员，试图翻越床栏")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("0分-未见到面部肌肉紧张")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-存在皱眉耸鼻或任何面部变化")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-所有之前面部变化加上双目紧闭")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("0分-说话时语调平稳或不出声")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-叹气、呻吟")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-哭喊、抽泣")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("0，无痛")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1，轻微疼痛")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2，轻微疼痛")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3，轻微疼痛")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4，中度疼痛")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5，中度疼痛")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("6，中度疼痛")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("7，重度疼痛")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("8，重度疼痛")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("9，重度疼痛")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("10，重度疼痛")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-耐受良好")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-大多数时间耐受良好，偶有呛咳")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3分-人机对抗")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4分-无法继续使用呼吸机")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-无活动")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-部分弯动（移动身体或很小心的移动身体）")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3分-手指、上肢完全弯曲")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4分-肢体完全回缩")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-放松")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-面部部分绷紧（比如皱眉）")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3分-面部完全绷紧（比如眼睑紧闭）")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4分-扭曲，表情疼痛")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分-无疼痛相关发声")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分-呻吟≤3次/min且每次持续时间≤3s")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3分-呻吟>3次/min或每次持续时间>3s")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4分-持续抱怨或屏住呼吸")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4分，有攻击性，暴力行为")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3分，非常躁动，试图拔除导管")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分，躁动焦虑，身体激烈移动，无法配合呼吸机")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分，不安焦虑，焦虑紧张但身体只有轻微的移动")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("0分，清醒平静，自然状态")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("-1分，昏昏欲睡，声音刺激后有眼神接触，可保持清醒>10s")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("-2分，轻度镇静，声音刺激后能清醒，有眼神接触，<10s")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("-3分，中度镇静，声音刺激后能睁眼，但无眼神接触")
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("-4分，深度镇静，声音刺激后无反应，痛刺激后能睁眼或身体运动")
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("-5分，不可唤醒，对声音及痛刺激均无反应")
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("")
        Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("1分，不能唤醒，对恶性刺激无或仅有轻微反应，不能交流及服从指令")
        Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("2分，非常镇静，对躯体刺激有反应，不能交流及服从指令，有自主运动")
        Dim TreeNode67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("3分，镇静，嗜睡，语言刺激或轻轻摇动可唤醒并服从简单指令，有自主运动")
        Dim TreeNode68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("4分，安静，容易唤醒，服从指令")
        Dim TreeNode69 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("5分，躁动，焦虑或身体躁动，经语言提示劝阻可安静")
        Dim TreeNode70 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("6分，非常躁动，需要保护性束缚并反复语言提示劝阻，咬气管插管")
        Dim TreeNode71 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("7分，危险躁动，拉拽气管内插管，试图拔出各种导管；翻越床栏，攻击医护人员，在床上辗转挣扎")
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.UiLabel10 = New Sunny.UI.UILabel()
        Me.UiGroupBox1 = New Sunny.UI.UIGroupBox()
        Me.cpotTB = New Sunny.UI.UITextBox()
        Me.cpot2TB = New Sunny.UI.UITextBox()
        Me.cpot4CTV = New Sunny.UI.UIComboTreeView()
        Me.cpot3CTV = New Sunny.UI.UIComboTreeView()
        Me.cpot2CTV = New Sunny.UI.UIComboTreeView()
        Me.cpot3TB = New Sunny.UI.UITextBox()
        Me.cpot1TB = New Sunny.UI.UITextBox()
        Me.cpot4TB = New Sunny.UI.UITextBox()
        Me.cpot1CTV = New Sunny.UI.UIComboTreeView()
        Me.cpot5TB = New Sunny.UI.UITextBox()
        Me.cpot5CTV = New Sunny.UI.UIComboTreeView()
        Me.BcButton = New Sunny.UI.UIButton()
        Me.CxButton = New Sunny.UI.UIButton()
        Me.FhButton = New Sunny.UI.UIButton()
        Me.UiGroupBox2 = New Sunny.UI.UIGroupBox()
        Me.nrsTB = New Sunny.UI.UITextBox()
        Me.nrsCTV = New Sunny.UI.UIComboTreeView()
        Me.UiGroupBox4 = New Sunny.UI.UIGroupBox()
        Me.bpsTB = New Sunny.UI.UITextBox()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.bps2TB = New Sunny.UI.UITextBox()
        Me.bps3CTV = New Sunny.UI.UIComboTreeView()
        Me.bps2CTV = New Sunny.UI.UIComboTreeView()
        Me.bps1TB = New Sunny.UI.UITextBox()
        Me.bps3TB = New Sunny.UI.UITextBox()
        Me.bps1CTV = New Sunny.UI.UIComboTreeView()
        Me.UiLabel9 = New Sunny.UI.UILabel()
        Me.UiLabel12 = New Sunny.UI.UILabel()
        Me.bps4TB = New Sunny.UI.UITextBox()
        Me.bps4CTV = New Sunny.UI.UIComboTreeView()
        Me.UiGroupBox5 = New Sunny.UI.UIGroupBox()
        Me.rassTB = New Sunny.UI.UITextBox()
        Me.rassCTV = New Sunny.UI.UIComboTreeView()
        Me.UiGroupBox6 = New Sunny.UI.UIGroupBox()
        Me.sasTB = New Sunny.UI.UITextBox()
        Me.sasCTV = New Sunny.UI.UIComboTreeView()
        Me.DGV1 = New Sunny.UI.UIDataGridView()
        Me.UiGroupBox3.SuspendLayout()
        Me.UiGroupBox1.SuspendLayout()
        Me.UiGroupBox2.SuspendLayout()
        Me.UiGroupBox4.SuspendLayout()
        Me.UiGroupBox5.SuspendLayout()
        Me.UiGroupBox6.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BTLB
        '
        Me.BTLB.AutoSize = True
        Me.BTLB.Font = New System.Drawing.Font("微软雅黑", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BTLB.Location = New System.Drawing.Point(341, 12)
        Me.BTLB.Name = "BTLB"
        Me.BTLB.Size = New System.Drawing.Size(274, 41)
        Me.BTLB.TabIndex = 298
        Me.BTLB.Text = "镇痛镇静评分量表"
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
        Me.HC3TB.Maximum = 2147483647.0R
        Me.HC3TB.Minimum = -2147483648.0R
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
        Me.YyTB.Maximum = 2147483647.0R
        Me.YyTB.Minimum = -2147483648.0R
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
        Me.XmTB.Maximum = 2147483647.0R
        Me.XmTB.Minimum = -2147483648.0R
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
        Me.ZyhTB.Maximum = 2147483647.0R
        Me.ZyhTB.Minimum = -2147483648.0R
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
        Me.ChTB.Maximum = 2147483647.0R
        Me.ChTB.Minimum = -2147483648.0R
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
        Me.NlTB.Maximum = 2147483647.0R
        Me.NlTB.Minimum = -2147483648.0R
        Me.NlTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.NlTB.Name = "NlTB"
        Me.NlTB.Padding = New System.Windows.Forms.Padding(5)
        Me.NlTB.Size = New System.Drawing.Size(48, 29)
        Me.NlTB.TabIndex = 303
        Me.NlTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.NlTB.Watermark = ""
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel4.Location = New System.Drawing.Point(23, 204)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(155, 21)
        Me.UiLabel4.TabIndex = 506
        Me.UiLabel4.Text = "发声(无插管/气切者)"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel3.Location = New System.Drawing.Point(15, 164)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(171, 21)
        Me.UiLabel3.TabIndex = 337
        Me.UiLabel3.Text = "人机协调(插管/气切者)"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(71, 124)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(58, 21)
        Me.UiLabel2.TabIndex = 504
        Me.UiLabel2.Text = "肌张力"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel6
        '
        Me.UiLabel6.AutoSize = True
        Me.UiLabel6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel6.Location = New System.Drawing.Point(63, 44)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel6.TabIndex = 510
        Me.UiLabel6.Text = "面部表情"
        Me.UiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel10
        '
        Me.UiLabel10.AutoSize = True
        Me.UiLabel10.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel10.Location = New System.Drawing.Point(55, 84)
        Me.UiLabel10.Name = "UiLabel10"
        Me.UiLabel10.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel10.TabIndex = 515
        Me.UiLabel10.Text = "身体活动度"
        Me.UiLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.cpotTB)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel10)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel6)
        Me.UiGroupBox1.Controls.Add(Me.cpot2TB)
        Me.UiGroupBox1.Controls.Add(Me.cpot4CTV)
        Me.UiGroupBox1.Controls.Add(Me.cpot3CTV)
        Me.UiGroupBox1.Controls.Add(Me.cpot2CTV)
        Me.UiGroupBox1.Controls.Add(Me.cpot3TB)
        Me.UiGroupBox1.Controls.Add(Me.cpot1TB)
        Me.UiGroupBox1.Controls.Add(Me.cpot4TB)
        Me.UiGroupBox1.Controls.Add(Me.cpot1CTV)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel2)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel3)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel4)
        Me.UiGroupBox1.Controls.Add(Me.cpot5TB)
        Me.UiGroupBox1.Controls.Add(Me.cpot5CTV)
        Me.UiGroupBox1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox1.Location = New System.Drawing.Point(11, 142)
        Me.UiGroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox1.Size = New System.Drawing.Size(583, 242)
        Me.UiGroupBox1.TabIndex = 516
        Me.UiGroupBox1.Text = "重症监护疼痛观察量表（CPOT）"
        '
        'cpotTB
        '
        Me.cpotTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cpotTB.FillColor = System.Drawing.Color.White
        Me.cpotTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.cpotTB.Location = New System.Drawing.Point(522, 1)
        Me.cpotTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cpotTB.Maximum = 2147483647.0R
        Me.cpotTB.Minimum = -2147483648.0R
        Me.cpotTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.cpotTB.Name = "cpotTB"
        Me.cpotTB.Padding = New System.Windows.Forms.Padding(5)
        Me.cpotTB.ReadOnly = True
        Me.cpotTB.Size = New System.Drawing.Size(48, 29)
        Me.cpotTB.TabIndex = 513
        Me.cpotTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.cpotTB.Watermark = ""
        '
        'cpot2TB
        '
        Me.cpot2TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cpot2TB.FillColor = System.Drawing.Color.White
        Me.cpot2TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.cpot2TB.Location = New System.Drawing.Point(522, 80)
        Me.cpot2TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cpot2TB.Maximum = 2147483647.0R
        Me.cpot2TB.Minimum = -2147483648.0R
        Me.cpot2TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.cpot2TB.Name = "cpot2TB"
        Me.cpot2TB.Padding = New System.Windows.Forms.Padding(5)
        Me.cpot2TB.ReadOnly = True
        Me.cpot2TB.Size = New System.Drawing.Size(48, 29)
        Me.cpot2TB.TabIndex = 514
        Me.cpot2TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.cpot2TB.Watermark = ""
        '
        'cpot4CTV
        '
        Me.cpot4CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.cpot4CTV.FillColor = System.Drawing.Color.White
        Me.cpot4CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.cpot4CTV.Location = New System.Drawing.Point(198, 160)
        Me.cpot4CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cpot4CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.cpot4CTV.Name = "cpot4CTV"
        TreeNode1.Name = ""
        TreeNode1.Text = ""
        TreeNode2.Name = "0"
        TreeNode2.Text = "0分-通气顺畅，呼吸机无报警"
        TreeNode3.Name = "1"
        TreeNode3.Text = "1分-呛咳，呼吸机报警触发，疼痛时自主呼吸暂停"
        TreeNode4.Name = "2"
        TreeNode4.Text = "2分-人机不同步，呼吸机频繁报警"
        Me.cpot4CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4})
        Me.cpot4CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.cpot4CTV.ShowLines = True
        Me.cpot4CTV.Size = New System.Drawing.Size(309, 29)
        Me.cpot4CTV.TabIndex = 493
        Me.cpot4CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.cpot4CTV.Watermark = ""
        '
        'cpot3CTV
        '
        Me.cpot3CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.cpot3CTV.FillColor = System.Drawing.Color.White
        Me.cpot3CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.cpot3CTV.Location = New System.Drawing.Point(198, 120)
        Me.cpot3CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cpot3CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.cpot3CTV.Name = "cpot3CTV"
        TreeNode5.Name = ""
        TreeNode5.Text = ""
        TreeNode6.Name = "0"
        TreeNode6.Text = "0分-对被动运动无抵抗"
        TreeNode7.Name = "1"
        TreeNode7.Text = "1分-抵抗被动运动"
        TreeNode8.Name = "2"
        TreeNode8.Text = "2分-对被动运动强烈抵抗，无法完成动作"
        Me.cpot3CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode5, TreeNode6, TreeNode7, TreeNode8})
        Me.cpot3CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.cpot3CTV.ShowLines = True
        Me.cpot3CTV.Size = New System.Drawing.Size(309, 29)
        Me.cpot3CTV.TabIndex = 513
        Me.cpot3CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.cpot3CTV.Watermark = ""
        '
        'cpot2CTV
        '
        Me.cpot2CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.cpot2CTV.FillColor = System.Drawing.Color.White
        Me.cpot2CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.cpot2CTV.Location = New System.Drawing.Point(198, 80)
        Me.cpot2CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cpot2CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.cpot2CTV.Name = "cpot2CTV"
        TreeNode9.Name = ""
        TreeNode9.Text = ""
        TreeNode10.Name = "0"
        TreeNode10.Text = "0分-完全不动或正常体位"
        TreeNode10.ToolTipText = "不代表无疼痛"
        TreeNode11.Name = "1"
        TreeNode11.Text = "1分-画满小心移动，轻抚痛处，通过移动身体引起别人的注意"
        TreeNode12.Name = "2"
        TreeNode12.Text = "2分-拉扯导管，企图坐起，在床上翻来覆去，不配合指示，攻击人员，试图翻越床栏"
        Me.cpot2CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode9, TreeNode10, TreeNode11, TreeNode12})
        Me.cpot2CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.cpot2CTV.ShowLines = True
        Me.cpot2CTV.Size = New System.Drawing.Size(309, 29)
        Me.cpot2CTV.TabIndex = 487
        Me.cpot2CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.cpot2CTV.Watermark = ""
        '
        'cpot3TB
        '
        Me.cpot3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cpot3TB.FillColor = System.Drawing.Color.White
        Me.cpot3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.cpot3TB.Location = New System.Drawing.Point(522, 120)
        Me.cpot3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cpot3TB.Maximum = 2147483647.0R
        Me.cpot3TB.Minimum = -2147483648.0R
        Me.cpot3TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.cpot3TB.Name = "cpot3TB"
        Me.cpot3TB.Padding = New System.Windows.Forms.Padding(5)
        Me.cpot3TB.ReadOnly = True
        Me.cpot3TB.Size = New System.Drawing.Size(48, 29)
        Me.cpot3TB.TabIndex = 501
        Me.cpot3TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.cpot3TB.Watermark = ""
        '
        'cpot1TB
        '
        Me.cpot1TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cpot1TB.FillColor = System.Drawing.Color.White
        Me.cpot1TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.cpot1TB.Location = New System.Drawing.Point(522, 40)
        Me.cpot1TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cpot1TB.Maximum = 2147483647.0R
        Me.cpot1TB.Minimum = -2147483648.0R
        Me.cpot1TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.cpot1TB.Name = "cpot1TB"
        Me.cpot1TB.Padding = New System.Windows.Forms.Padding(5)
        Me.cpot1TB.ReadOnly = True
        Me.cpot1TB.Size = New System.Drawing.Size(48, 29)
        Me.cpot1TB.TabIndex = 512
        Me.cpot1TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.cpot1TB.Watermark = ""
        '
        'cpot4TB
        '
        Me.cpot4TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cpot4TB.FillColor = System.Drawing.Color.White
        Me.cpot4TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.cpot4TB.Location = New System.Drawing.Point(522, 160)
        Me.cpot4TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cpot4TB.Maximum = 2147483647.0R
        Me.cpot4TB.Minimum = -2147483648.0R
        Me.cpot4TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.cpot4TB.Name = "cpot4TB"
        Me.cpot4TB.Padding = New System.Windows.Forms.Padding(5)
        Me.cpot4TB.ReadOnly = True
        Me.cpot4TB.Size = New System.Drawing.Size(48, 29)
        Me.cpot4TB.TabIndex = 502
        Me.cpot4TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.cpot4TB.Watermark = ""
        '
        'cpot1CTV
        '
        Me.cpot1CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.cpot1CTV.FillColor = System.Drawing.Color.White
        Me.cpot1CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.cpot1CTV.Location = New System.Drawing.Point(198, 40)
        Me.cpot1CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cpot1CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.cpot1CTV.Name = "cpot1CTV"
        TreeNode13.Name = ""
        TreeNode13.Text = ""
        TreeNode14.Name = "0"
        TreeNode14.Text = "0分-未见到面部肌肉紧张"
        TreeNode15.Name = "1"
        TreeNode15.Text = "1分-存在皱眉耸鼻或任何面部变化"
        TreeNode16.Name = "2"
        TreeNode16.Text = "2分-所有之前面部变化加上双目紧闭"
        TreeNode16.ToolTipText = "患者可能口腔张开或紧咬气管插管"
        Me.cpot1CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode13, TreeNode14, TreeNode15, TreeNode16})
        Me.cpot1CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.cpot1CTV.ShowLines = True
        Me.cpot1CTV.Size = New System.Drawing.Size(309, 29)
        Me.cpot1CTV.TabIndex = 511
        Me.cpot1CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.cpot1CTV.Watermark = ""
        '
        'cpot5TB
        '
        Me.cpot5TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cpot5TB.FillColor = System.Drawing.Color.White
        Me.cpot5TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.cpot5TB.Location = New System.Drawing.Point(522, 200)
        Me.cpot5TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cpot5TB.Maximum = 2147483647.0R
        Me.cpot5TB.Minimum = -2147483648.0R
        Me.cpot5TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.cpot5TB.Name = "cpot5TB"
        Me.cpot5TB.Padding = New System.Windows.Forms.Padding(5)
        Me.cpot5TB.ReadOnly = True
        Me.cpot5TB.Size = New System.Drawing.Size(48, 29)
        Me.cpot5TB.TabIndex = 502
        Me.cpot5TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.cpot5TB.Watermark = ""
        '
        'cpot5CTV
        '
        Me.cpot5CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.cpot5CTV.FillColor = System.Drawing.Color.White
        Me.cpot5CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.cpot5CTV.Location = New System.Drawing.Point(198, 200)
        Me.cpot5CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.cpot5CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.cpot5CTV.Name = "cpot5CTV"
        TreeNode17.Name = ""
        TreeNode17.Text = ""
        TreeNode18.Name = "0"
        TreeNode18.Text = "0分-说话时语调平稳或不出声"
        TreeNode19.Name = "1"
        TreeNode19.Text = "1分-叹气、呻吟"
        TreeNode20.Name = "2"
        TreeNode20.Text = "2分-哭喊、抽泣"
        Me.cpot5CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode17, TreeNode18, TreeNode19, TreeNode20})
        Me.cpot5CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.cpot5CTV.ShowLines = True
        Me.cpot5CTV.Size = New System.Drawing.Size(309, 29)
        Me.cpot5CTV.TabIndex = 508
        Me.cpot5CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.cpot5CTV.Watermark = ""
        '
        'BcButton
        '
        Me.BcButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BcButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BcButton.Location = New System.Drawing.Point(616, 438)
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
        Me.CxButton.Location = New System.Drawing.Point(713, 438)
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
        Me.FhButton.Location = New System.Drawing.Point(810, 438)
        Me.FhButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FhButton.Name = "FhButton"
        Me.FhButton.Size = New System.Drawing.Size(85, 37)
        Me.FhButton.TabIndex = 337
        Me.FhButton.Text = "返回"
        Me.FhButton.TipsFont = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.FhButton.Visible = False
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Controls.Add(Me.nrsTB)
        Me.UiGroupBox2.Controls.Add(Me.nrsCTV)
        Me.UiGroupBox2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox2.Location = New System.Drawing.Point(602, 142)
        Me.UiGroupBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox2.Size = New System.Drawing.Size(306, 81)
        Me.UiGroupBox2.TabIndex = 527
        Me.UiGroupBox2.Text = "数字疼痛评分（NRS）"
        '
        'nrsTB
        '
        Me.nrsTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.nrsTB.FillColor = System.Drawing.Color.White
        Me.nrsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.nrsTB.Location = New System.Drawing.Point(237, 37)
        Me.nrsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.nrsTB.Maximum = 2147483647.0R
        Me.nrsTB.Minimum = -2147483648.0R
        Me.nrsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.nrsTB.Name = "nrsTB"
        Me.nrsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.nrsTB.ReadOnly = True
        Me.nrsTB.Size = New System.Drawing.Size(48, 29)
        Me.nrsTB.TabIndex = 512
        Me.nrsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.nrsTB.Watermark = ""
        '
        'nrsCTV
        '
        Me.nrsCTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.nrsCTV.FillColor = System.Drawing.Color.White
        Me.nrsCTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.nrsCTV.Location = New System.Drawing.Point(14, 37)
        Me.nrsCTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.nrsCTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.nrsCTV.Name = "nrsCTV"
        TreeNode21.Name = ""
        TreeNode21.Text = ""
        TreeNode22.Name = "0"
        TreeNode22.Text = "0，无痛"
        TreeNode23.Name = "1"
        TreeNode23.Text = "1，轻微疼痛"
        TreeNode24.Name = "2"
        TreeNode24.Text = "2，轻微疼痛"
        TreeNode25.Name = "3"
        TreeNode25.Text = "3，轻微疼痛"
        TreeNode26.Name = "4"
        TreeNode26.Text = "4，中度疼痛"
        TreeNode27.Name = "5"
        TreeNode27.Text = "5，中度疼痛"
        TreeNode28.Name = "6"
        TreeNode28.Text = "6，中度疼痛"
        TreeNode29.Name = "7"
        TreeNode29.Text = "7，重度疼痛"
        TreeNode30.Name = "8"
        TreeNode30.Text = "8，重度疼痛"
        TreeNode31.Name = "9"
        TreeNode31.Text = "9，重度疼痛"
        TreeNode32.Name = "10"
        TreeNode32.Text = "10，重度疼痛"
        Me.nrsCTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29, TreeNode30, TreeNode31, TreeNode32})
        Me.nrsCTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.nrsCTV.ShowLines = True
        Me.nrsCTV.Size = New System.Drawing.Size(212, 29)
        Me.nrsCTV.TabIndex = 511
        Me.nrsCTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.nrsCTV.Watermark = ""
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.Controls.Add(Me.bpsTB)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel5)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel7)
        Me.UiGroupBox4.Controls.Add(Me.bps2TB)
        Me.UiGroupBox4.Controls.Add(Me.bps3CTV)
        Me.UiGroupBox4.Controls.Add(Me.bps2CTV)
        Me.UiGroupBox4.Controls.Add(Me.bps1TB)
        Me.UiGroupBox4.Controls.Add(Me.bps3TB)
        Me.UiGroupBox4.Controls.Add(Me.bps1CTV)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel9)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel12)
        Me.UiGroupBox4.Controls.Add(Me.bps4TB)
        Me.UiGroupBox4.Controls.Add(Me.bps4CTV)
        Me.UiGroupBox4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox4.Location = New System.Drawing.Point(11, 394)
        Me.UiGroupBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox4.Size = New System.Drawing.Size(583, 205)
        Me.UiGroupBox4.TabIndex = 517
        Me.UiGroupBox4.Text = "行为疼痛量表（BPS）"
        '
        'bpsTB
        '
        Me.bpsTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bpsTB.FillColor = System.Drawing.Color.White
        Me.bpsTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bpsTB.Location = New System.Drawing.Point(522, 1)
        Me.bpsTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bpsTB.Maximum = 2147483647.0R
        Me.bpsTB.Minimum = -2147483648.0R
        Me.bpsTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.bpsTB.Name = "bpsTB"
        Me.bpsTB.Padding = New System.Windows.Forms.Padding(5)
        Me.bpsTB.ReadOnly = True
        Me.bpsTB.Size = New System.Drawing.Size(48, 29)
        Me.bpsTB.TabIndex = 513
        Me.bpsTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.bpsTB.Watermark = ""
        '
        'UiLabel5
        '
        Me.UiLabel5.AutoSize = True
        Me.UiLabel5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel5.Location = New System.Drawing.Point(63, 84)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel5.TabIndex = 515
        Me.UiLabel5.Text = "上肢运动"
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel7
        '
        Me.UiLabel7.AutoSize = True
        Me.UiLabel7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel7.Location = New System.Drawing.Point(63, 44)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(74, 21)
        Me.UiLabel7.TabIndex = 510
        Me.UiLabel7.Text = "面部表情"
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bps2TB
        '
        Me.bps2TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bps2TB.FillColor = System.Drawing.Color.White
        Me.bps2TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bps2TB.Location = New System.Drawing.Point(522, 80)
        Me.bps2TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bps2TB.Maximum = 2147483647.0R
        Me.bps2TB.Minimum = -2147483648.0R
        Me.bps2TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.bps2TB.Name = "bps2TB"
        Me.bps2TB.Padding = New System.Windows.Forms.Padding(5)
        Me.bps2TB.ReadOnly = True
        Me.bps2TB.Size = New System.Drawing.Size(48, 29)
        Me.bps2TB.TabIndex = 514
        Me.bps2TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.bps2TB.Watermark = ""
        '
        'bps3CTV
        '
        Me.bps3CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.bps3CTV.FillColor = System.Drawing.Color.White
        Me.bps3CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bps3CTV.Location = New System.Drawing.Point(199, 120)
        Me.bps3CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bps3CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.bps3CTV.Name = "bps3CTV"
        TreeNode33.Name = ""
        TreeNode33.Text = ""
        TreeNode34.Name = "1"
        TreeNode34.Text = "1分-耐受良好"
        TreeNode35.Name = "2"
        TreeNode35.Text = "2分-大多数时间耐受良好，偶有呛咳"
        TreeNode36.Name = "3"
        TreeNode36.Text = "3分-人机对抗"
        TreeNode37.Name = "4"
        TreeNode37.Text = "4分-无法继续使用呼吸机"
        Me.bps3CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode33, TreeNode34, TreeNode35, TreeNode36, TreeNode37})
        Me.bps3CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.bps3CTV.ShowLines = True
        Me.bps3CTV.Size = New System.Drawing.Size(309, 29)
        Me.bps3CTV.TabIndex = 493
        Me.bps3CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.bps3CTV.Watermark = ""
        '
        'bps2CTV
        '
        Me.bps2CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.bps2CTV.FillColor = System.Drawing.Color.White
        Me.bps2CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bps2CTV.Location = New System.Drawing.Point(198, 80)
        Me.bps2CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bps2CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.bps2CTV.Name = "bps2CTV"
        TreeNode38.Name = ""
        TreeNode38.Text = ""
        TreeNode39.Name = "1"
        TreeNode39.Text = "1分-无活动"
        TreeNode40.Name = "2"
        TreeNode40.Text = "2分-部分弯动（移动身体或很小心的移动身体）"
        TreeNode41.Name = "3"
        TreeNode41.Text = "3分-手指、上肢完全弯曲"
        TreeNode42.Name = "4"
        TreeNode42.Text = "4分-肢体完全回缩"
        Me.bps2CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42})
        Me.bps2CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.bps2CTV.ShowLines = True
        Me.bps2CTV.Size = New System.Drawing.Size(309, 29)
        Me.bps2CTV.TabIndex = 487
        Me.bps2CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.bps2CTV.Watermark = ""
        '
        'bps1TB
        '
        Me.bps1TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bps1TB.FillColor = System.Drawing.Color.White
        Me.bps1TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bps1TB.Location = New System.Drawing.Point(522, 40)
        Me.bps1TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bps1TB.Maximum = 2147483647.0R
        Me.bps1TB.Minimum = -2147483648.0R
        Me.bps1TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.bps1TB.Name = "bps1TB"
        Me.bps1TB.Padding = New System.Windows.Forms.Padding(5)
        Me.bps1TB.ReadOnly = True
        Me.bps1TB.Size = New System.Drawing.Size(48, 29)
        Me.bps1TB.TabIndex = 512
        Me.bps1TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.bps1TB.Watermark = ""
        '
        'bps3TB
        '
        Me.bps3TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bps3TB.FillColor = System.Drawing.Color.White
        Me.bps3TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bps3TB.Location = New System.Drawing.Point(523, 120)
        Me.bps3TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bps3TB.Maximum = 2147483647.0R
        Me.bps3TB.Minimum = -2147483648.0R
        Me.bps3TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.bps3TB.Name = "bps3TB"
        Me.bps3TB.Padding = New System.Windows.Forms.Padding(5)
        Me.bps3TB.ReadOnly = True
        Me.bps3TB.Size = New System.Drawing.Size(48, 29)
        Me.bps3TB.TabIndex = 502
        Me.bps3TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.bps3TB.Watermark = ""
        '
        'bps1CTV
        '
        Me.bps1CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.bps1CTV.FillColor = System.Drawing.Color.White
        Me.bps1CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bps1CTV.Location = New System.Drawing.Point(198, 40)
        Me.bps1CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bps1CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.bps1CTV.Name = "bps1CTV"
        TreeNode43.Name = ""
        TreeNode43.Text = ""
        TreeNode44.Name = "1"
        TreeNode44.Text = "1分-放松"
        TreeNode45.Name = "2"
        TreeNode45.Text = "2分-面部部分绷紧（比如皱眉）"
        TreeNode46.Name = "3"
        TreeNode46.Text = "3分-面部完全绷紧（比如眼睑紧闭）"
        TreeNode47.Name = "4"
        TreeNode47.Text = "4分-扭曲，表情疼痛"
        Me.bps1CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode43, TreeNode44, TreeNode45, TreeNode46, TreeNode47})
        Me.bps1CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.bps1CTV.ShowLines = True
        Me.bps1CTV.Size = New System.Drawing.Size(309, 29)
        Me.bps1CTV.TabIndex = 511
        Me.bps1CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.bps1CTV.Watermark = ""
        '
        'UiLabel9
        '
        Me.UiLabel9.AutoSize = True
        Me.UiLabel9.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel9.Location = New System.Drawing.Point(15, 124)
        Me.UiLabel9.Name = "UiLabel9"
        Me.UiLabel9.Size = New System.Drawing.Size(171, 21)
        Me.UiLabel9.TabIndex = 337
        Me.UiLabel9.Text = "人机协调(插管/气切者)"
        Me.UiLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel12
        '
        Me.UiLabel12.AutoSize = True
        Me.UiLabel12.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel12.Location = New System.Drawing.Point(23, 164)
        Me.UiLabel12.Name = "UiLabel12"
        Me.UiLabel12.Size = New System.Drawing.Size(155, 21)
        Me.UiLabel12.TabIndex = 506
        Me.UiLabel12.Text = "发声(无插管/气切者)"
        Me.UiLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bps4TB
        '
        Me.bps4TB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.bps4TB.FillColor = System.Drawing.Color.White
        Me.bps4TB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bps4TB.Location = New System.Drawing.Point(523, 160)
        Me.bps4TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bps4TB.Maximum = 2147483647.0R
        Me.bps4TB.Minimum = -2147483648.0R
        Me.bps4TB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.bps4TB.Name = "bps4TB"
        Me.bps4TB.Padding = New System.Windows.Forms.Padding(5)
        Me.bps4TB.ReadOnly = True
        Me.bps4TB.Size = New System.Drawing.Size(48, 29)
        Me.bps4TB.TabIndex = 502
        Me.bps4TB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.bps4TB.Watermark = ""
        '
        'bps4CTV
        '
        Me.bps4CTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.bps4CTV.FillColor = System.Drawing.Color.White
        Me.bps4CTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.bps4CTV.Location = New System.Drawing.Point(199, 160)
        Me.bps4CTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.bps4CTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.bps4CTV.Name = "bps4CTV"
        TreeNode48.Name = ""
        TreeNode48.Text = ""
        TreeNode49.Name = "1"
        TreeNode49.Text = "1分-无疼痛相关发声"
        TreeNode50.Name = "2"
        TreeNode50.Text = "2分-呻吟≤3次/min且每次持续时间≤3s"
        TreeNode51.Name = "3"
        TreeNode51.Text = "3分-呻吟>3次/min或每次持续时间>3s"
        TreeNode52.Name = "4"
        TreeNode52.Text = "4分-持续抱怨或屏住呼吸"
        Me.bps4CTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode48, TreeNode49, TreeNode50, TreeNode51, TreeNode52})
        Me.bps4CTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.bps4CTV.ShowLines = True
        Me.bps4CTV.Size = New System.Drawing.Size(309, 29)
        Me.bps4CTV.TabIndex = 508
        Me.bps4CTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.bps4CTV.Watermark = ""
        '
        'UiGroupBox5
        '
        Me.UiGroupBox5.Controls.Add(Me.rassTB)
        Me.UiGroupBox5.Controls.Add(Me.rassCTV)
        Me.UiGroupBox5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox5.Location = New System.Drawing.Point(600, 233)
        Me.UiGroupBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox5.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox5.Name = "UiGroupBox5"
        Me.UiGroupBox5.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox5.Size = New System.Drawing.Size(306, 81)
        Me.UiGroupBox5.TabIndex = 528
        Me.UiGroupBox5.Text = "躁动镇静评分（RASS）"
        '
        'rassTB
        '
        Me.rassTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rassTB.FillColor = System.Drawing.Color.White
        Me.rassTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.rassTB.Location = New System.Drawing.Point(237, 37)
        Me.rassTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rassTB.Maximum = 2147483647.0R
        Me.rassTB.Minimum = -2147483648.0R
        Me.rassTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.rassTB.Name = "rassTB"
        Me.rassTB.Padding = New System.Windows.Forms.Padding(5)
        Me.rassTB.ReadOnly = True
        Me.rassTB.Size = New System.Drawing.Size(48, 29)
        Me.rassTB.TabIndex = 512
        Me.rassTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.rassTB.Watermark = ""
        '
        'rassCTV
        '
        Me.rassCTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.rassCTV.FillColor = System.Drawing.Color.White
        Me.rassCTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.rassCTV.Location = New System.Drawing.Point(14, 37)
        Me.rassCTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.rassCTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.rassCTV.Name = "rassCTV"
        TreeNode53.Name = ""
        TreeNode53.Text = ""
        TreeNode54.Name = "4"
        TreeNode54.Text = "4分，有攻击性，暴力行为"
        TreeNode55.Name = "3"
        TreeNode55.Text = "3分，非常躁动，试图拔除导管"
        TreeNode56.Name = "2"
        TreeNode56.Text = "2分，躁动焦虑，身体激烈移动，无法配合呼吸机"
        TreeNode57.Name = "1"
        TreeNode57.Text = "1分，不安焦虑，焦虑紧张但身体只有轻微的移动"
        TreeNode58.Name = "0"
        TreeNode58.Text = "0分，清醒平静，自然状态"
        TreeNode59.Name = "-1"
        TreeNode59.Text = "-1分，昏昏欲睡，声音刺激后有眼神接触，可保持清醒>10s"
        TreeNode60.Name = "-2"
        TreeNode60.Text = "-2分，轻度镇静，声音刺激后能清醒，有眼神接触，<10s"
        TreeNode61.Name = "-3"
        TreeNode61.Text = "-3分，中度镇静，声音刺激后能睁眼，但无眼神接触"
        TreeNode62.Name = "-4"
        TreeNode62.Text = "-4分，深度镇静，声音刺激后无反应，痛刺激后能睁眼或身体运动"
        TreeNode63.Name = "-5"
        TreeNode63.Text = "-5分，不可唤醒，对声音及痛刺激均无反应"
        Me.rassCTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode53, TreeNode54, TreeNode55, TreeNode56, TreeNode57, TreeNode58, TreeNode59, TreeNode60, TreeNode61, TreeNode62, TreeNode63})
        Me.rassCTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.rassCTV.ShowLines = True
        Me.rassCTV.Size = New System.Drawing.Size(212, 29)
        Me.rassCTV.TabIndex = 511
        Me.rassCTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.rassCTV.Watermark = ""
        '
        'UiGroupBox6
        '
        Me.UiGroupBox6.Controls.Add(Me.sasTB)
        Me.UiGroupBox6.Controls.Add(Me.sasCTV)
        Me.UiGroupBox6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox6.Location = New System.Drawing.Point(600, 324)
        Me.UiGroupBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox6.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox6.Name = "UiGroupBox6"
        Me.UiGroupBox6.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox6.Size = New System.Drawing.Size(306, 81)
        Me.UiGroupBox6.TabIndex = 529
        Me.UiGroupBox6.Text = "镇静躁动评分（SAS）"
        '
        'sasTB
        '
        Me.sasTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.sasTB.FillColor = System.Drawing.Color.White
        Me.sasTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.sasTB.Location = New System.Drawing.Point(237, 37)
        Me.sasTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sasTB.Maximum = 2147483647.0R
        Me.sasTB.Minimum = -2147483648.0R
        Me.sasTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.sasTB.Name = "sasTB"
        Me.sasTB.Padding = New System.Windows.Forms.Padding(5)
        Me.sasTB.ReadOnly = True
        Me.sasTB.Size = New System.Drawing.Size(48, 29)
        Me.sasTB.TabIndex = 512
        Me.sasTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.sasTB.Watermark = ""
        '
        'sasCTV
        '
        Me.sasCTV.DropDownStyle = Sunny.UI.UIDropDownStyle.DropDownList
        Me.sasCTV.FillColor = System.Drawing.Color.White
        Me.sasCTV.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.sasCTV.Location = New System.Drawing.Point(14, 37)
        Me.sasCTV.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.sasCTV.MinimumSize = New System.Drawing.Size(63, 0)
        Me.sasCTV.Name = "sasCTV"
        TreeNode64.Name = ""
        TreeNode64.Text = ""
        TreeNode65.Name = "1"
        TreeNode65.Text = "1分，不能唤醒，对恶性刺激无或仅有轻微反应，不能交流及服从指令"
        TreeNode66.Name = "2"
        TreeNode66.Text = "2分，非常镇静，对躯体刺激有反应，不能交流及服从指令，有自主运动"
        TreeNode67.Name = "3"
        TreeNode67.Text = "3分，镇静，嗜睡，语言刺激或轻轻摇动可唤醒并服从简单指令，有自主运动"
        TreeNode68.Name = "4"
        TreeNode68.Text = "4分，安静，容易唤醒，服从指令"
        TreeNode69.Name = "5"
        TreeNode69.Text = "5分，躁动，焦虑或身体躁动，经语言提示劝阻可安静"
        TreeNode70.Name = "6"
        TreeNode70.Text = "6分，非常躁动，需要保护性束缚并反复语言提示劝阻，咬气管插管"
        TreeNode71.Name = "7"
        TreeNode71.Text = "7分，危险躁动，拉拽气管内插管，试图拔出各种导管；翻越床栏，攻击医护人员，在床上辗转挣扎"
        Me.sasCTV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode64, TreeNode65, TreeNode66, TreeNode67, TreeNode68, TreeNode69, TreeNode70, TreeNode71})
        Me.sasCTV.Padding = New System.Windows.Forms.Padding(0, 0, 30, 2)
        Me.sasCTV.ShowLines = True
        Me.sasCTV.Size = New System.Drawing.Size(212, 29)
        Me.sasCTV.TabIndex = 511
        Me.sasCTV.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.sasCTV.Watermark = ""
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
        Me.DGV1.Location = New System.Drawing.Point(616, 492)
        Me.DGV1.Name = "DGV1"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.DGV1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DGV1.RowTemplate.Height = 29
        Me.DGV1.SelectedIndex = -1
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV1.ShowGridLine = True
        Me.DGV1.Size = New System.Drawing.Size(149, 51)
        Me.DGV1.TabIndex = 530
        Me.DGV1.Visible = False
        '
        '镇痛镇静
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(919, 615)
        Me.Controls.Add(Me.DGV1)
        Me.Controls.Add(Me.UiGroupBox6)
        Me.Controls.Add(Me.UiGroupBox5)
        Me.Controls.Add(Me.UiGroupBox4)
        Me.Controls.Add(Me.UiGroupBox2)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.BTLB)
        Me.Controls.Add(Me.FhButton)
        Me.Controls.Add(Me.CxButton)
        Me.Controls.Add(Me.BcButton)
        Me.Controls.Add(Me.YyTB)
        Me.Controls.Add(Me.HC3TB)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Name = "镇痛镇静"
        Me.Text = "FPage1"
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        Me.UiGroupBox5.ResumeLayout(False)
        Me.UiGroupBox6.ResumeLayout(False)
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
    Friend WithEvents UiLabel4 As UILabel
    Friend WithEvents UiLabel3 As UILabel
    Friend WithEvents UiLabel2 As UILabel
    Friend WithEvents UiLabel6 As UILabel
    Friend WithEvents UiLabel10 As UILabel
    Friend WithEvents UiGroupBox1 As UIGroupBox
    Friend WithEvents cpot2TB As UITextBox
    Private WithEvents cpot4CTV As UIComboTreeView
    Private WithEvents cpot3CTV As UIComboTreeView
    Private WithEvents cpot2CTV As UIComboTreeView
    Friend WithEvents cpot3TB As UITextBox
    Friend WithEvents cpot1TB As UITextBox
    Friend WithEvents cpot4TB As UITextBox
    Private WithEvents cpot1CTV As UIComboTreeView
    Friend WithEvents cpot5TB As UITextBox
    Private WithEvents cpot5CTV As UIComboTreeView
    Friend WithEvents BcButton As UIButton
    Friend WithEvents CxButton As UIButton
    Friend WithEvents FhButton As UIButton
    Friend WithEvents UiGroupBox2 As UIGroupBox
    Friend WithEvents nrsTB As UITextBox
    Private WithEvents nrsCTV As UIComboTreeView
    Friend WithEvents UiGroupBox4 As UIGroupBox
    Friend WithEvents UiLabel5 As UILabel
    Friend WithEvents UiLabel7 As UILabel
    Friend WithEvents bps2TB As UITextBox
    Private WithEvents bps3CTV As UIComboTreeView
    Private WithEvents bps2CTV As UIComboTreeView
    Friend WithEvents bps1TB As UITextBox
    Friend WithEvents bps3TB As UITextBox
    Private WithEvents bps1CTV As UIComboTreeView
    Friend WithEvents UiLabel9 As UILabel
    Friend WithEvents UiLabel12 As UILabel
    Friend WithEvents bps4TB As UITextBox
    Private WithEvents bps4CTV As UIComboTreeView
    Friend WithEvents cpotTB As UITextBox
    Friend WithEvents bpsTB As UITextBox
    Friend WithEvents UiGroupBox5 As UIGroupBox
    Friend WithEvents rassTB As UITextBox
    Private WithEvents rassCTV As UIComboTreeView
    Friend WithEvents UiGroupBox6 As UIGroupBox
    Friend WithEvents sasTB As UITextBox
    Private WithEvents sasCTV As UIComboTreeView
    Friend WithEvents DGV1 As UIDataGridView
End Class
End Namespace
