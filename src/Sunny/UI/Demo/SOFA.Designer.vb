Namespace Sunny.UI.Demo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SOFA
    Inherits UIPage

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DGV1 = New Sunny.UI.UIDataGridView()
        Me.ZfTB = New Sunny.UI.UITextBox()
        Me.FhButton = New Sunny.UI.UIButton()
        Me.CxButton = New Sunny.UI.UIButton()
        Me.DyButton = New Sunny.UI.UIButton()
        Me.BcButton = New Sunny.UI.UIButton()
        Me.YyTB = New Sunny.UI.UITextBox()
        Me.UiGroupBox3 = New Sunny.UI.UIGroupBox()
        Me.XmTB = New Sunny.UI.UITextBox()
        Me.ZyhTB = New Sunny.UI.UITextBox()
        Me.ChTB = New Sunny.UI.UITextBox()
        Me.NlTB = New Sunny.UI.UITextBox()
        Me.PgrqDTP = New Sunny.UI.UIDatePicker()
        Me.XMLabel = New Sunny.UI.UILabel()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.ZyhLabel = New Sunny.UI.UILabel()
        Me.NlLabel = New Sunny.UI.UILabel()
        Me.ChLabel = New Sunny.UI.UILabel()
        Me.UiGroupBox4 = New Sunny.UI.UIGroupBox()
        Me.TB1 = New Sunny.UI.UITextBox()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.RB1e = New Sunny.UI.UIRadioButton()
        Me.RB1a = New Sunny.UI.UIRadioButton()
        Me.RB1d = New Sunny.UI.UIRadioButton()
        Me.RB1c = New Sunny.UI.UIRadioButton()
        Me.RB1b = New Sunny.UI.UIRadioButton()
        Me.Grid = New unvell.ReoGrid.ReoGridControl()
        Me.BTLB = New Sunny.UI.UILabel()
        Me.UiGroupBox2 = New Sunny.UI.UIGroupBox()
        Me.TB2 = New Sunny.UI.UITextBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.RB2e = New Sunny.UI.UIRadioButton()
        Me.RB2a = New Sunny.UI.UIRadioButton()
        Me.RB2d = New Sunny.UI.UIRadioButton()
        Me.RB2c = New Sunny.UI.UIRadioButton()
        Me.RB2b = New Sunny.UI.UIRadioButton()
        Me.UiGroupBox5 = New Sunny.UI.UIGroupBox()
        Me.TB3 = New Sunny.UI.UITextBox()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.RB3e = New Sunny.UI.UIRadioButton()
        Me.RB3a = New Sunny.UI.UIRadioButton()
        Me.RB3d = New Sunny.UI.UIRadioButton()
        Me.RB3c = New Sunny.UI.UIRadioButton()
        Me.RB3b = New Sunny.UI.UIRadioButton()
        Me.UiGroupBox1 = New Sunny.UI.UIGroupBox()
        Me.TB6 = New Sunny.UI.UITextBox()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.RB6e = New Sunny.UI.UIRadioButton()
        Me.RB6a = New Sunny.UI.UIRadioButton()
        Me.RB6d = New Sunny.UI.UIRadioButton()
        Me.RB6c = New Sunny.UI.UIRadioButton()
        Me.RB6b = New Sunny.UI.UIRadioButton()
        Me.UiGroupBox6 = New Sunny.UI.UIGroupBox()
        Me.TB5 = New Sunny.UI.UITextBox()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.RB5e = New Sunny.UI.UIRadioButton()
        Me.RB5a = New Sunny.UI.UIRadioButton()
        Me.RB5d = New Sunny.UI.UIRadioButton()
        Me.RB5c = New Sunny.UI.UIRadioButton()
        Me.RB5b = New Sunny.UI.UIRadioButton()
        Me.UiGroupBox7 = New Sunny.UI.UIGroupBox()
        Me.TB4 = New Sunny.UI.UITextBox()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.RB4e = New Sunny.UI.UIRadioButton()
        Me.RB4a = New Sunny.UI.UIRadioButton()
        Me.RB4d = New Sunny.UI.UIRadioButton()
        Me.RB4c = New Sunny.UI.UIRadioButton()
        Me.RB4b = New Sunny.UI.UIRadioButton()
        Me.UiGroupBox8 = New Sunny.UI.UIGroupBox()
        Me.UiLabel8 = New Sunny.UI.UILabel()
        Me.HC3TB = New Sunny.UI.UITextBox()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        Me.UiGroupBox4.SuspendLayout()
        Me.UiGroupBox2.SuspendLayout()
        Me.UiGroupBox5.SuspendLayout()
        Me.UiGroupBox1.SuspendLayout()
        Me.UiGroupBox6.SuspendLayout()
        Me.UiGroupBox7.SuspendLayout()
        Me.UiGroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeColumns = False
        Me.DGV1.AllowUserToResizeRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGV1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DGV1.BackgroundColor = System.Drawing.Color.White
        Me.DGV1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV1.DefaultCellStyle = DataGridViewCellStyle19
        Me.DGV1.EnableHeadersVisualStyles = False
        Me.DGV1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DGV1.GridColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DGV1.Location = New System.Drawing.Point(576, 6)
        Me.DGV1.Name = "DGV1"
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        Me.DGV1.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DGV1.RowTemplate.Height = 29
        Me.DGV1.SelectedIndex = -1
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV1.ShowGridLine = True
        Me.DGV1.Size = New System.Drawing.Size(149, 51)
        Me.DGV1.TabIndex = 361
        Me.DGV1.Visible = False
        '
        'ZfTB
        '
        Me.ZfTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ZfTB.FillColor = System.Drawing.Color.White
        Me.ZfTB.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ZfTB.Location = New System.Drawing.Point(69, 78)
        Me.ZfTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZfTB.Maximum = 2147483647.0R
        Me.ZfTB.Minimum = -2147483648.0R
        Me.ZfTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ZfTB.Name = "ZfTB"
        Me.ZfTB.Padding = New System.Windows.Forms.Padding(5)
        Me.ZfTB.Size = New System.Drawing.Size(62, 29)
        Me.ZfTB.TabIndex = 354
        Me.ZfTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'FhButton
        '
        Me.FhButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FhButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.FhButton.Location = New System.Drawing.Point(58, 274)
        Me.FhButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.FhButton.Name = "FhButton"
        Me.FhButton.Size = New System.Drawing.Size(85, 37)
        Me.FhButton.TabIndex = 358
        Me.FhButton.Text = "返回"
        Me.FhButton.Visible = False
        '
        'CxButton
        '
        Me.CxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CxButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.CxButton.Location = New System.Drawing.Point(58, 223)
        Me.CxButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CxButton.Name = "CxButton"
        Me.CxButton.Size = New System.Drawing.Size(85, 37)
        Me.CxButton.TabIndex = 357
        Me.CxButton.Text = "查询"
        '
        'DyButton
        '
        Me.DyButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DyButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.DyButton.Location = New System.Drawing.Point(58, 172)
        Me.DyButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DyButton.Name = "DyButton"
        Me.DyButton.Size = New System.Drawing.Size(85, 37)
        Me.DyButton.TabIndex = 356
        Me.DyButton.Text = "打印"
        '
        'BcButton
        '
        Me.BcButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BcButton.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BcButton.Location = New System.Drawing.Point(58, 121)
        Me.BcButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.BcButton.Name = "BcButton"
        Me.BcButton.Size = New System.Drawing.Size(85, 37)
        Me.BcButton.TabIndex = 351
        Me.BcButton.Text = "保存"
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
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.Controls.Add(Me.XmTB)
        Me.UiGroupBox3.Controls.Add(Me.ZyhTB)
        Me.UiGroupBox3.Controls.Add(Me.ChTB)
        Me.UiGroupBox3.Controls.Add(Me.NlTB)
        Me.UiGroupBox3.Controls.Add(Me.PgrqDTP)
        Me.UiGroupBox3.Controls.Add(Me.XMLabel)
        Me.UiGroupBox3.Controls.Add(Me.UiLabel1)
        Me.UiGroupBox3.Controls.Add(Me.ZyhLabel)
        Me.UiGroupBox3.Controls.Add(Me.NlLabel)
        Me.UiGroupBox3.Controls.Add(Me.ChLabel)
        Me.UiGroupBox3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox3.Location = New System.Drawing.Point(15, 55)
        Me.UiGroupBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox3.Size = New System.Drawing.Size(728, 77)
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
        Me.XmTB.TabIndex = 300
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
        Me.ZyhTB.TabIndex = 302
        Me.ZyhTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'ChTB
        '
        Me.ChTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ChTB.FillColor = System.Drawing.Color.White
        Me.ChTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ChTB.Location = New System.Drawing.Point(476, 36)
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
        'NlTB
        '
        Me.NlTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NlTB.FillColor = System.Drawing.Color.White
        Me.NlTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NlTB.Location = New System.Drawing.Point(380, 36)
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
        'PgrqDTP
        '
        Me.PgrqDTP.FillColor = System.Drawing.Color.White
        Me.PgrqDTP.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.PgrqDTP.Location = New System.Drawing.Point(605, 36)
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
        'UiLabel1
        '
        Me.UiLabel1.AutoSize = True
        Me.UiLabel1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel1.Location = New System.Drawing.Point(528, 40)
        Me.UiLabel1.Name = "UiLabel1"
        Me.UiLabel1.Size = New System.Drawing.Size(90, 21)
        Me.UiLabel1.TabIndex = 325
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
        Me.ZyhLabel.TabIndex = 301
        Me.ZyhLabel.Text = "住院号："
        Me.ZyhLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NlLabel
        '
        Me.NlLabel.AutoSize = True
        Me.NlLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.NlLabel.Location = New System.Drawing.Point(333, 40)
        Me.NlLabel.Name = "NlLabel"
        Me.NlLabel.Size = New System.Drawing.Size(58, 21)
        Me.NlLabel.TabIndex = 306
        Me.NlLabel.Text = "年龄："
        Me.NlLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ChLabel
        '
        Me.ChLabel.AutoSize = True
        Me.ChLabel.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.ChLabel.Location = New System.Drawing.Point(430, 40)
        Me.ChLabel.Name = "ChLabel"
        Me.ChLabel.Size = New System.Drawing.Size(58, 21)
        Me.ChLabel.TabIndex = 307
        Me.ChLabel.Text = "床号："
        Me.ChLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox4
        '
        Me.UiGroupBox4.Controls.Add(Me.TB1)
        Me.UiGroupBox4.Controls.Add(Me.UiLabel2)
        Me.UiGroupBox4.Controls.Add(Me.RB1e)
        Me.UiGroupBox4.Controls.Add(Me.RB1a)
        Me.UiGroupBox4.Controls.Add(Me.RB1d)
        Me.UiGroupBox4.Controls.Add(Me.RB1c)
        Me.UiGroupBox4.Controls.Add(Me.RB1b)
        Me.UiGroupBox4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox4.Location = New System.Drawing.Point(13, 138)
        Me.UiGroupBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox4.Name = "UiGroupBox4"
        Me.UiGroupBox4.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox4.Size = New System.Drawing.Size(236, 237)
        Me.UiGroupBox4.TabIndex = 347
        Me.UiGroupBox4.Text = "呼吸系统"
        '
        'TB1
        '
        Me.TB1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TB1.FillColor = System.Drawing.Color.White
        Me.TB1.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TB1.Location = New System.Drawing.Point(180, 38)
        Me.TB1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TB1.Maximum = 2147483647.0R
        Me.TB1.Minimum = -2147483648.0R
        Me.TB1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TB1.Name = "TB1"
        Me.TB1.Padding = New System.Windows.Forms.Padding(5)
        Me.TB1.ReadOnly = True
        Me.TB1.Size = New System.Drawing.Size(48, 29)
        Me.TB1.TabIndex = 380
        Me.TB1.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel2
        '
        Me.UiLabel2.AutoSize = True
        Me.UiLabel2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel2.Location = New System.Drawing.Point(14, 42)
        Me.UiLabel2.Name = "UiLabel2"
        Me.UiLabel2.Size = New System.Drawing.Size(155, 21)
        Me.UiLabel2.TabIndex = 362
        Me.UiLabel2.Text = "PaO2/FiO2(mmHg)"
        Me.UiLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RB1e
        '
        Me.RB1e.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB1e.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB1e.Location = New System.Drawing.Point(18, 200)
        Me.RB1e.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB1e.Name = "RB1e"
        Me.RB1e.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB1e.Size = New System.Drawing.Size(132, 25)
        Me.RB1e.TabIndex = 449
        Me.RB1e.Text = "<100 and MV"
        '
        'RB1a
        '
        Me.RB1a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB1a.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB1a.Location = New System.Drawing.Point(18, 76)
        Me.RB1a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB1a.Name = "RB1a"
        Me.RB1a.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB1a.Size = New System.Drawing.Size(65, 25)
        Me.RB1a.TabIndex = 445
        Me.RB1a.Text = "≥400"
        '
        'RB1d
        '
        Me.RB1d.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB1d.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB1d.Location = New System.Drawing.Point(18, 169)
        Me.RB1d.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB1d.Name = "RB1d"
        Me.RB1d.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB1d.Size = New System.Drawing.Size(132, 25)
        Me.RB1d.TabIndex = 448
        Me.RB1d.Text = "<200 and MV"
        '
        'RB1c
        '
        Me.RB1c.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB1c.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB1c.Location = New System.Drawing.Point(18, 138)
        Me.RB1c.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB1c.Name = "RB1c"
        Me.RB1c.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB1c.Size = New System.Drawing.Size(65, 25)
        Me.RB1c.TabIndex = 447
        Me.RB1c.Text = "<300"
        '
        'RB1b
        '
        Me.RB1b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB1b.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB1b.Location = New System.Drawing.Point(18, 107)
        Me.RB1b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB1b.Name = "RB1b"
        Me.RB1b.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB1b.Size = New System.Drawing.Size(65, 25)
        Me.RB1b.TabIndex = 446
        Me.RB1b.Text = "<400"
        '
        'Grid
        '
        Me.Grid.BackColor = System.Drawing.Color.White
        Me.Grid.ColumnHeaderContextMenuStrip = Nothing
        Me.Grid.LeadHeaderContextMenuStrip = Nothing
        Me.Grid.Location = New System.Drawing.Point(184, 12)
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
        'BTLB
        '
        Me.BTLB.AutoSize = True
        Me.BTLB.Font = New System.Drawing.Font("微软雅黑", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BTLB.Location = New System.Drawing.Point(388, 12)
        Me.BTLB.Name = "BTLB"
        Me.BTLB.Size = New System.Drawing.Size(166, 41)
        Me.BTLB.TabIndex = 344
        Me.BTLB.Text = "SOFA评分"
        Me.BTLB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Controls.Add(Me.TB2)
        Me.UiGroupBox2.Controls.Add(Me.UiLabel3)
        Me.UiGroupBox2.Controls.Add(Me.RB2e)
        Me.UiGroupBox2.Controls.Add(Me.RB2a)
        Me.UiGroupBox2.Controls.Add(Me.RB2d)
        Me.UiGroupBox2.Controls.Add(Me.RB2c)
        Me.UiGroupBox2.Controls.Add(Me.RB2b)
        Me.UiGroupBox2.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox2.Location = New System.Drawing.Point(260, 138)
        Me.UiGroupBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox2.Size = New System.Drawing.Size(236, 237)
        Me.UiGroupBox2.TabIndex = 362
        Me.UiGroupBox2.Text = "肝脏"
        '
        'TB2
        '
        Me.TB2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TB2.FillColor = System.Drawing.Color.White
        Me.TB2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TB2.Location = New System.Drawing.Point(180, 38)
        Me.TB2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TB2.Maximum = 2147483647.0R
        Me.TB2.Minimum = -2147483648.0R
        Me.TB2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TB2.Name = "TB2"
        Me.TB2.Padding = New System.Windows.Forms.Padding(5)
        Me.TB2.ReadOnly = True
        Me.TB2.Size = New System.Drawing.Size(48, 29)
        Me.TB2.TabIndex = 380
        Me.TB2.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel3
        '
        Me.UiLabel3.AutoSize = True
        Me.UiLabel3.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel3.Location = New System.Drawing.Point(14, 42)
        Me.UiLabel3.Name = "UiLabel3"
        Me.UiLabel3.Size = New System.Drawing.Size(122, 21)
        Me.UiLabel3.TabIndex = 362
        Me.UiLabel3.Text = "胆红素(umol/L)"
        Me.UiLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RB2e
        '
        Me.RB2e.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB2e.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB2e.Location = New System.Drawing.Point(18, 200)
        Me.RB2e.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB2e.Name = "RB2e"
        Me.RB2e.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB2e.Size = New System.Drawing.Size(65, 25)
        Me.RB2e.TabIndex = 449
        Me.RB2e.Text = ">204"
        '
        'RB2a
        '
        Me.RB2a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB2a.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB2a.Location = New System.Drawing.Point(18, 76)
        Me.RB2a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB2a.Name = "RB2a"
        Me.RB2a.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB2a.Size = New System.Drawing.Size(55, 25)
        Me.RB2a.TabIndex = 445
        Me.RB2a.Text = "<20"
        '
        'RB2d
        '
        Me.RB2d.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB2d.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB2d.Location = New System.Drawing.Point(18, 169)
        Me.RB2d.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB2d.Name = "RB2d"
        Me.RB2d.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB2d.Size = New System.Drawing.Size(117, 25)
        Me.RB2d.TabIndex = 448
        Me.RB2d.Text = "102≤X≤204"
        '
        'RB2c
        '
        Me.RB2c.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB2c.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB2c.Location = New System.Drawing.Point(18, 138)
        Me.RB2c.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB2c.Name = "RB2c"
        Me.RB2c.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB2c.Size = New System.Drawing.Size(111, 25)
        Me.RB2c.TabIndex = 447
        Me.RB2c.Text = "33≤X＜102"
        '
        'RB2b
        '
        Me.RB2b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB2b.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB2b.Location = New System.Drawing.Point(18, 107)
        Me.RB2b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB2b.Name = "RB2b"
        Me.RB2b.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB2b.Size = New System.Drawing.Size(102, 25)
        Me.RB2b.TabIndex = 446
        Me.RB2b.Text = "20≤X＜33"
        '
        'UiGroupBox5
        '
        Me.UiGroupBox5.Controls.Add(Me.TB3)
        Me.UiGroupBox5.Controls.Add(Me.UiLabel5)
        Me.UiGroupBox5.Controls.Add(Me.RB3e)
        Me.UiGroupBox5.Controls.Add(Me.RB3a)
        Me.UiGroupBox5.Controls.Add(Me.RB3d)
        Me.UiGroupBox5.Controls.Add(Me.RB3c)
        Me.UiGroupBox5.Controls.Add(Me.RB3b)
        Me.UiGroupBox5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox5.Location = New System.Drawing.Point(507, 138)
        Me.UiGroupBox5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox5.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox5.Name = "UiGroupBox5"
        Me.UiGroupBox5.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox5.Size = New System.Drawing.Size(236, 237)
        Me.UiGroupBox5.TabIndex = 363
        Me.UiGroupBox5.Text = "中枢神经系统"
        '
        'TB3
        '
        Me.TB3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TB3.FillColor = System.Drawing.Color.White
        Me.TB3.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TB3.Location = New System.Drawing.Point(180, 38)
        Me.TB3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TB3.Maximum = 2147483647.0R
        Me.TB3.Minimum = -2147483648.0R
        Me.TB3.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TB3.Name = "TB3"
        Me.TB3.Padding = New System.Windows.Forms.Padding(5)
        Me.TB3.ReadOnly = True
        Me.TB3.Size = New System.Drawing.Size(48, 29)
        Me.TB3.TabIndex = 380
        Me.TB3.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel5
        '
        Me.UiLabel5.AutoSize = True
        Me.UiLabel5.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel5.Location = New System.Drawing.Point(14, 42)
        Me.UiLabel5.Name = "UiLabel5"
        Me.UiLabel5.Size = New System.Drawing.Size(138, 21)
        Me.UiLabel5.TabIndex = 362
        Me.UiLabel5.Text = "格拉斯哥昏迷评分"
        Me.UiLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RB3e
        '
        Me.RB3e.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB3e.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB3e.Location = New System.Drawing.Point(18, 200)
        Me.RB3e.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB3e.Name = "RB3e"
        Me.RB3e.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB3e.Size = New System.Drawing.Size(65, 25)
        Me.RB3e.TabIndex = 449
        Me.RB3e.Text = "<6"
        '
        'RB3a
        '
        Me.RB3a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB3a.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB3a.Location = New System.Drawing.Point(18, 76)
        Me.RB3a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB3a.Name = "RB3a"
        Me.RB3a.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB3a.Size = New System.Drawing.Size(55, 25)
        Me.RB3a.TabIndex = 445
        Me.RB3a.Text = "15"
        '
        'RB3d
        '
        Me.RB3d.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB3d.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB3d.Location = New System.Drawing.Point(18, 169)
        Me.RB3d.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB3d.Name = "RB3d"
        Me.RB3d.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB3d.Size = New System.Drawing.Size(117, 25)
        Me.RB3d.TabIndex = 448
        Me.RB3d.Text = "6-9"
        '
        'RB3c
        '
        Me.RB3c.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB3c.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB3c.Location = New System.Drawing.Point(18, 138)
        Me.RB3c.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB3c.Name = "RB3c"
        Me.RB3c.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB3c.Size = New System.Drawing.Size(111, 25)
        Me.RB3c.TabIndex = 447
        Me.RB3c.Text = "10-12"
        '
        'RB3b
        '
        Me.RB3b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB3b.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB3b.Location = New System.Drawing.Point(18, 107)
        Me.RB3b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB3b.Name = "RB3b"
        Me.RB3b.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB3b.Size = New System.Drawing.Size(102, 25)
        Me.RB3b.TabIndex = 446
        Me.RB3b.Text = "13-14"
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.TB6)
        Me.UiGroupBox1.Controls.Add(Me.UiLabel4)
        Me.UiGroupBox1.Controls.Add(Me.RB6e)
        Me.UiGroupBox1.Controls.Add(Me.RB6a)
        Me.UiGroupBox1.Controls.Add(Me.RB6d)
        Me.UiGroupBox1.Controls.Add(Me.RB6c)
        Me.UiGroupBox1.Controls.Add(Me.RB6b)
        Me.UiGroupBox1.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox1.Location = New System.Drawing.Point(656, 381)
        Me.UiGroupBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox1.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox1.Size = New System.Drawing.Size(298, 237)
        Me.UiGroupBox1.TabIndex = 366
        Me.UiGroupBox1.Text = "肾脏"
        '
        'TB6
        '
        Me.TB6.Cursor = System.Windows.Forms.Cursors.Default
        Me.TB6.FillColor = System.Drawing.Color.White
        Me.TB6.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TB6.Location = New System.Drawing.Point(236, 38)
        Me.TB6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TB6.Maximum = 2147483647.0R
        Me.TB6.Minimum = -2147483648.0R
        Me.TB6.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TB6.Name = "TB6"
        Me.TB6.Padding = New System.Windows.Forms.Padding(5)
        Me.TB6.ReadOnly = True
        Me.TB6.Size = New System.Drawing.Size(48, 29)
        Me.TB6.TabIndex = 380
        Me.TB6.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel4
        '
        Me.UiLabel4.AutoSize = True
        Me.UiLabel4.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel4.Location = New System.Drawing.Point(14, 42)
        Me.UiLabel4.Name = "UiLabel4"
        Me.UiLabel4.Size = New System.Drawing.Size(200, 21)
        Me.UiLabel4.TabIndex = 362
        Me.UiLabel4.Text = "肌酐(umol/L)或尿量(ml/d)"
        Me.UiLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RB6e
        '
        Me.RB6e.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB6e.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB6e.Location = New System.Drawing.Point(18, 200)
        Me.RB6e.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB6e.Name = "RB6e"
        Me.RB6e.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB6e.Size = New System.Drawing.Size(183, 25)
        Me.RB6e.TabIndex = 449
        Me.RB6e.Text = "Cr>440 or 尿量<200"
        '
        'RB6a
        '
        Me.RB6a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB6a.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB6a.Location = New System.Drawing.Point(18, 76)
        Me.RB6a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB6a.Name = "RB6a"
        Me.RB6a.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB6a.Size = New System.Drawing.Size(82, 25)
        Me.RB6a.TabIndex = 445
        Me.RB6a.Text = "Cr<110"
        '
        'RB6d
        '
        Me.RB6d.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB6d.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB6d.Location = New System.Drawing.Point(18, 169)
        Me.RB6d.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB6d.Name = "RB6d"
        Me.RB6d.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB6d.Size = New System.Drawing.Size(224, 25)
        Me.RB6d.TabIndex = 448
        Me.RB6d.Text = "300≤Cr≤440 or 尿量<500"
        '
        'RB6c
        '
        Me.RB6c.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB6c.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB6c.Location = New System.Drawing.Point(18, 138)
        Me.RB6c.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB6c.Name = "RB6c"
        Me.RB6c.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB6c.Size = New System.Drawing.Size(128, 25)
        Me.RB6c.TabIndex = 447
        Me.RB6c.Text = "171≤Cr＜300"
        '
        'RB6b
        '
        Me.RB6b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB6b.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB6b.Location = New System.Drawing.Point(18, 107)
        Me.RB6b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB6b.Name = "RB6b"
        Me.RB6b.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB6b.Size = New System.Drawing.Size(128, 25)
        Me.RB6b.TabIndex = 446
        Me.RB6b.Text = "110≤Cr＜171"
        '
        'UiGroupBox6
        '
        Me.UiGroupBox6.Controls.Add(Me.TB5)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel6)
        Me.UiGroupBox6.Controls.Add(Me.RB5e)
        Me.UiGroupBox6.Controls.Add(Me.RB5a)
        Me.UiGroupBox6.Controls.Add(Me.RB5d)
        Me.UiGroupBox6.Controls.Add(Me.RB5c)
        Me.UiGroupBox6.Controls.Add(Me.RB5b)
        Me.UiGroupBox6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox6.Location = New System.Drawing.Point(260, 381)
        Me.UiGroupBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox6.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox6.Name = "UiGroupBox6"
        Me.UiGroupBox6.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox6.Size = New System.Drawing.Size(385, 237)
        Me.UiGroupBox6.TabIndex = 365
        Me.UiGroupBox6.Text = "循环系统"
        '
        'TB5
        '
        Me.TB5.Cursor = System.Windows.Forms.Cursors.Default
        Me.TB5.FillColor = System.Drawing.Color.White
        Me.TB5.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TB5.Location = New System.Drawing.Point(325, 38)
        Me.TB5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TB5.Maximum = 2147483647.0R
        Me.TB5.Minimum = -2147483648.0R
        Me.TB5.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TB5.Name = "TB5"
        Me.TB5.Padding = New System.Windows.Forms.Padding(5)
        Me.TB5.ReadOnly = True
        Me.TB5.Size = New System.Drawing.Size(48, 29)
        Me.TB5.TabIndex = 380
        Me.TB5.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel6
        '
        Me.UiLabel6.AutoSize = True
        Me.UiLabel6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel6.Location = New System.Drawing.Point(14, 42)
        Me.UiLabel6.Name = "UiLabel6"
        Me.UiLabel6.Size = New System.Drawing.Size(212, 21)
        Me.UiLabel6.TabIndex = 362
        Me.UiLabel6.Text = "低血压(mmHg)(ug/kg/min)"
        Me.UiLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RB5e
        '
        Me.RB5e.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB5e.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB5e.Location = New System.Drawing.Point(18, 200)
        Me.RB5e.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB5e.Name = "RB5e"
        Me.RB5e.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB5e.Size = New System.Drawing.Size(344, 25)
        Me.RB5e.TabIndex = 449
        Me.RB5e.Text = "多巴胺>15 or 肾上腺素>0.1 or 去甲肾>0.1"
        '
        'RB5a
        '
        Me.RB5a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB5a.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB5a.Location = New System.Drawing.Point(18, 76)
        Me.RB5a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB5a.Name = "RB5a"
        Me.RB5a.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB5a.Size = New System.Drawing.Size(93, 25)
        Me.RB5a.TabIndex = 445
        Me.RB5a.Text = "MAP≥70"
        '
        'RB5d
        '
        Me.RB5d.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB5d.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB5d.Location = New System.Drawing.Point(18, 169)
        Me.RB5d.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB5d.Name = "RB5d"
        Me.RB5d.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB5d.Size = New System.Drawing.Size(335, 25)
        Me.RB5d.TabIndex = 448
        Me.RB5d.Text = "多巴胺>5 or 肾上腺素≤0.1 or 去甲肾≤0.1"
        '
        'RB5c
        '
        Me.RB5c.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB5c.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB5c.Location = New System.Drawing.Point(18, 138)
        Me.RB5c.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB5c.Name = "RB5c"
        Me.RB5c.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB5c.Size = New System.Drawing.Size(204, 25)
        Me.RB5c.TabIndex = 447
        Me.RB5c.Text = "多巴胺<5 or 多巴酚丁胺"
        '
        'RB5b
        '
        Me.RB5b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB5b.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB5b.Location = New System.Drawing.Point(18, 107)
        Me.RB5b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB5b.Name = "RB5b"
        Me.RB5b.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB5b.Size = New System.Drawing.Size(93, 25)
        Me.RB5b.TabIndex = 446
        Me.RB5b.Text = "MAP<70"
        '
        'UiGroupBox7
        '
        Me.UiGroupBox7.Controls.Add(Me.TB4)
        Me.UiGroupBox7.Controls.Add(Me.UiLabel7)
        Me.UiGroupBox7.Controls.Add(Me.RB4e)
        Me.UiGroupBox7.Controls.Add(Me.RB4a)
        Me.UiGroupBox7.Controls.Add(Me.RB4d)
        Me.UiGroupBox7.Controls.Add(Me.RB4c)
        Me.UiGroupBox7.Controls.Add(Me.RB4b)
        Me.UiGroupBox7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox7.Location = New System.Drawing.Point(13, 381)
        Me.UiGroupBox7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox7.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox7.Name = "UiGroupBox7"
        Me.UiGroupBox7.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox7.Size = New System.Drawing.Size(236, 237)
        Me.UiGroupBox7.TabIndex = 364
        Me.UiGroupBox7.Text = "凝血系统"
        '
        'TB4
        '
        Me.TB4.Cursor = System.Windows.Forms.Cursors.Default
        Me.TB4.FillColor = System.Drawing.Color.White
        Me.TB4.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TB4.Location = New System.Drawing.Point(180, 38)
        Me.TB4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TB4.Maximum = 2147483647.0R
        Me.TB4.Minimum = -2147483648.0R
        Me.TB4.MinimumSize = New System.Drawing.Size(1, 1)
        Me.TB4.Name = "TB4"
        Me.TB4.Padding = New System.Windows.Forms.Padding(5)
        Me.TB4.ReadOnly = True
        Me.TB4.Size = New System.Drawing.Size(48, 29)
        Me.TB4.TabIndex = 380
        Me.TB4.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel7
        '
        Me.UiLabel7.AutoSize = True
        Me.UiLabel7.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel7.Location = New System.Drawing.Point(14, 42)
        Me.UiLabel7.Name = "UiLabel7"
        Me.UiLabel7.Size = New System.Drawing.Size(134, 21)
        Me.UiLabel7.TabIndex = 362
        Me.UiLabel7.Text = "血小板(×10^9/L)"
        Me.UiLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RB4e
        '
        Me.RB4e.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB4e.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB4e.Location = New System.Drawing.Point(18, 200)
        Me.RB4e.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB4e.Name = "RB4e"
        Me.RB4e.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB4e.Size = New System.Drawing.Size(132, 25)
        Me.RB4e.TabIndex = 449
        Me.RB4e.Text = "<20"
        '
        'RB4a
        '
        Me.RB4a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB4a.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB4a.Location = New System.Drawing.Point(18, 76)
        Me.RB4a.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB4a.Name = "RB4a"
        Me.RB4a.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB4a.Size = New System.Drawing.Size(65, 25)
        Me.RB4a.TabIndex = 445
        Me.RB4a.Text = "≥150"
        '
        'RB4d
        '
        Me.RB4d.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB4d.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB4d.Location = New System.Drawing.Point(18, 169)
        Me.RB4d.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB4d.Name = "RB4d"
        Me.RB4d.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB4d.Size = New System.Drawing.Size(132, 25)
        Me.RB4d.TabIndex = 448
        Me.RB4d.Text = "<50"
        '
        'RB4c
        '
        Me.RB4c.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB4c.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB4c.Location = New System.Drawing.Point(18, 138)
        Me.RB4c.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB4c.Name = "RB4c"
        Me.RB4c.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB4c.Size = New System.Drawing.Size(65, 25)
        Me.RB4c.TabIndex = 447
        Me.RB4c.Text = "<100"
        '
        'RB4b
        '
        Me.RB4b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RB4b.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.RB4b.Location = New System.Drawing.Point(18, 107)
        Me.RB4b.MinimumSize = New System.Drawing.Size(1, 1)
        Me.RB4b.Name = "RB4b"
        Me.RB4b.Padding = New System.Windows.Forms.Padding(22, 0, 0, 0)
        Me.RB4b.Size = New System.Drawing.Size(65, 25)
        Me.RB4b.TabIndex = 446
        Me.RB4b.Text = "<150"
        '
        'UiGroupBox8
        '
        Me.UiGroupBox8.Controls.Add(Me.UiLabel8)
        Me.UiGroupBox8.Controls.Add(Me.ZfTB)
        Me.UiGroupBox8.Controls.Add(Me.BcButton)
        Me.UiGroupBox8.Controls.Add(Me.DyButton)
        Me.UiGroupBox8.Controls.Add(Me.CxButton)
        Me.UiGroupBox8.Controls.Add(Me.FhButton)
        Me.UiGroupBox8.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox8.Location = New System.Drawing.Point(755, 55)
        Me.UiGroupBox8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox8.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox8.Name = "UiGroupBox8"
        Me.UiGroupBox8.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox8.Size = New System.Drawing.Size(199, 320)
        Me.UiGroupBox8.TabIndex = 367
        Me.UiGroupBox8.Text = Nothing
        '
        'UiLabel8
        '
        Me.UiLabel8.AutoSize = True
        Me.UiLabel8.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiLabel8.Location = New System.Drawing.Point(58, 43)
        Me.UiLabel8.Name = "UiLabel8"
        Me.UiLabel8.Size = New System.Drawing.Size(84, 21)
        Me.UiLabel8.TabIndex = 363
        Me.UiLabel8.Text = "SOFA评分"
        Me.UiLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.HC3TB.Size = New System.Drawing.Size(164, 29)
        Me.HC3TB.TabIndex = 351
        Me.HC3TB.Visible = False
        Me.HC3TB.Watermark = "abc"
        '
        'SOFA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 633)
        Me.Controls.Add(Me.HC3TB)
        Me.Controls.Add(Me.UiGroupBox8)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.UiGroupBox6)
        Me.Controls.Add(Me.UiGroupBox7)
        Me.Controls.Add(Me.UiGroupBox5)
        Me.Controls.Add(Me.UiGroupBox2)
        Me.Controls.Add(Me.DGV1)
        Me.Controls.Add(Me.Grid)
        Me.Controls.Add(Me.YyTB)
        Me.Controls.Add(Me.UiGroupBox3)
        Me.Controls.Add(Me.UiGroupBox4)
        Me.Controls.Add(Me.BTLB)
        Me.Name = "SOFA"
        Me.Text = "FPage1"
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        Me.UiGroupBox5.ResumeLayout(False)
        Me.UiGroupBox5.PerformLayout()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.UiGroupBox6.ResumeLayout(False)
        Me.UiGroupBox6.PerformLayout()
        Me.UiGroupBox7.ResumeLayout(False)
        Me.UiGroupBox7.PerformLayout()
        Me.UiGroupBox8.ResumeLayout(False)
        Me.UiGroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DGV1 As Sunny.UI.UIDataGridView
    Friend WithEvents ZfTB As Sunny.UI.UITextBox
    Friend WithEvents FhButton As Sunny.UI.UIButton
    Friend WithEvents CxButton As Sunny.UI.UIButton
    Friend WithEvents DyButton As Sunny.UI.UIButton
    Friend WithEvents BcButton As Sunny.UI.UIButton
    Friend WithEvents YyTB As Sunny.UI.UITextBox
    Friend WithEvents UiGroupBox3 As Sunny.UI.UIGroupBox
    Friend WithEvents XmTB As Sunny.UI.UITextBox
    Friend WithEvents ZyhTB As Sunny.UI.UITextBox
    Friend WithEvents ChTB As Sunny.UI.UITextBox
    Friend WithEvents NlTB As Sunny.UI.UITextBox
    Friend WithEvents PgrqDTP As Sunny.UI.UIDatePicker
    Friend WithEvents XMLabel As Sunny.UI.UILabel
    Friend WithEvents UiLabel1 As Sunny.UI.UILabel
    Friend WithEvents ZyhLabel As Sunny.UI.UILabel
    Friend WithEvents NlLabel As Sunny.UI.UILabel
    Friend WithEvents ChLabel As Sunny.UI.UILabel
    Friend WithEvents UiGroupBox4 As Sunny.UI.UIGroupBox
    Friend WithEvents Grid As unvell.ReoGrid.ReoGridControl
    Friend WithEvents BTLB As Sunny.UI.UILabel
    Friend WithEvents TB1 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel2 As Sunny.UI.UILabel
    Friend WithEvents RB1e As Sunny.UI.UIRadioButton
    Friend WithEvents RB1a As Sunny.UI.UIRadioButton
    Friend WithEvents RB1d As Sunny.UI.UIRadioButton
    Friend WithEvents RB1c As Sunny.UI.UIRadioButton
    Friend WithEvents RB1b As Sunny.UI.UIRadioButton
    Friend WithEvents UiGroupBox2 As Sunny.UI.UIGroupBox
    Friend WithEvents TB2 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel3 As Sunny.UI.UILabel
    Friend WithEvents RB2e As Sunny.UI.UIRadioButton
    Friend WithEvents RB2a As Sunny.UI.UIRadioButton
    Friend WithEvents RB2d As Sunny.UI.UIRadioButton
    Friend WithEvents RB2c As Sunny.UI.UIRadioButton
    Friend WithEvents RB2b As Sunny.UI.UIRadioButton
    Friend WithEvents UiGroupBox5 As Sunny.UI.UIGroupBox
    Friend WithEvents TB3 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel5 As Sunny.UI.UILabel
    Friend WithEvents RB3e As Sunny.UI.UIRadioButton
    Friend WithEvents RB3a As Sunny.UI.UIRadioButton
    Friend WithEvents RB3d As Sunny.UI.UIRadioButton
    Friend WithEvents RB3c As Sunny.UI.UIRadioButton
    Friend WithEvents RB3b As Sunny.UI.UIRadioButton
    Friend WithEvents UiGroupBox1 As Sunny.UI.UIGroupBox
    Friend WithEvents TB6 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel4 As Sunny.UI.UILabel
    Friend WithEvents RB6e As Sunny.UI.UIRadioButton
    Friend WithEvents RB6a As Sunny.UI.UIRadioButton
    Friend WithEvents RB6d As Sunny.UI.UIRadioButton
    Friend WithEvents RB6c As Sunny.UI.UIRadioButton
    Friend WithEvents RB6b As Sunny.UI.UIRadioButton
    Friend WithEvents UiGroupBox6 As Sunny.UI.UIGroupBox
    Friend WithEvents TB5 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel6 As Sunny.UI.UILabel
    Friend WithEvents RB5e As Sunny.UI.UIRadioButton
    Friend WithEvents RB5a As Sunny.UI.UIRadioButton
    Friend WithEvents RB5d As Sunny.UI.UIRadioButton
    Friend WithEvents RB5c As Sunny.UI.UIRadioButton
    Friend WithEvents RB5b As Sunny.UI.UIRadioButton
    Friend WithEvents UiGroupBox7 As Sunny.UI.UIGroupBox
    Friend WithEvents TB4 As Sunny.UI.UITextBox
    Friend WithEvents UiLabel7 As Sunny.UI.UILabel
    Friend WithEvents RB4e As Sunny.UI.UIRadioButton
    Friend WithEvents RB4a As Sunny.UI.UIRadioButton
    Friend WithEvents RB4d As Sunny.UI.UIRadioButton
    Friend WithEvents RB4c As Sunny.UI.UIRadioButton
    Friend WithEvents RB4b As Sunny.UI.UIRadioButton
    Friend WithEvents UiGroupBox8 As Sunny.UI.UIGroupBox
    Friend WithEvents UiLabel8 As Sunny.UI.UILabel
    Friend WithEvents HC3TB As Sunny.UI.UITextBox
End Class
End Namespace
