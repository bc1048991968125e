Namespace Sunny.UI.Demo
Partial Class 查询
    Inherits UIPage

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.UiGroupBox2 = New Sunny.UI.UIGroupBox()
        Me.QstjbButton = New Sunny.UI.UIButton()
        Me.BfButton = New Sunny.UI.UIButton()
        Me.DytjbButton = New Sunny.UI.UIButton()
        Me.DrButton = New Sunny.UI.UIButton()
        Me.DcButton = New Sunny.UI.UIButton()
        Me.HfButton = New Sunny.UI.UIButton()
        Me.ScButton = New Sunny.UI.UIButton()
        Me.XgButton = New Sunny.UI.UIButton()
        Me.CxButton = New Sunny.UI.UIButton()
        Me.kjyCB = New Sunny.UI.UITabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.UiGroupBox6 = New Sunny.UI.UIGroupBox()
        Me.pfzjbTB = New Sunny.UI.UITextBox()
        Me.pfzjaTB = New Sunny.UI.UITextBox()
        Me.UiLabel92 = New Sunny.UI.UILabel()
        Me.pfztbTB = New Sunny.UI.UITextBox()
        Me.pfztaTB = New Sunny.UI.UITextBox()
        Me.UiLabel89 = New Sunny.UI.UILabel()
        Me.UiLabel96 = New Sunny.UI.UILabel()
        Me.pfNUTRICbTB = New Sunny.UI.UITextBox()
        Me.pfSOFAbTB = New Sunny.UI.UITextBox()
        Me.pfNUTRICaTB = New Sunny.UI.UITextBox()
        Me.UiLabel79 = New Sunny.UI.UILabel()
        Me.UiLabel72 = New Sunny.UI.UILabel()
        Me.UiLabel73 = New Sunny.UI.UILabel()
        Me.pfSOFAaTB = New Sunny.UI.UITextBox()
        Me.UiLabel77 = New Sunny.UI.UILabel()
        Me.pf2025cTB = New Sunny.UI.UITextBox()
        Me.pf2025bTB = New Sunny.UI.UITextBox()
        Me.pf25cTB = New Sunny.UI.UITextBox()
        Me.pf25bTB = New Sunny.UI.UITextBox()
        Me.pf010cTB = New Sunny.UI.UITextBox()
        Me.pf010bTB = New Sunny.UI.UITextBox()
        Me.pf1015cTB = New Sunny.UI.UITextBox()
        Me.pf1015bTB = New Sunny.UI.UITextBox()
        Me.pf1520cTB = New Sunny.UI.UITextBox()
        Me.pf1520bTB = New Sunny.UI.UITextBox()
        Me.pf15cTB = New Sunny.UI.UITextBox()
        Me.pf15bTB = New Sunny.UI.UITextBox()
        Me.UiLabel25 = New Sunny.UI.UILabel()
        Me.UiLabel24 = New Sunny.UI.UILabel()
        Me.UiLabel12 = New Sunny.UI.UILabel()
        Me.pf2025aTB = New Sunny.UI.UITextBox()
        Me.pf25aTB = New Sunny.UI.UITextBox()
        Me.pf010aTB = New Sunny.UI.UITextBox()
        Me.UiLabel13 = New Sunny.UI.UILabel()
        Me.pf1015aTB = New Sunny.UI.UITextBox()
        Me.UiLabel19 = New Sunny.UI.UILabel()
        Me.UiLabel20 = New Sunny.UI.UILabel()
        Me.pf1520aTB = New Sunny.UI.UITextBox()
        Me.UiLabel21 = New Sunny.UI.UILabel()
        Me.UiLabel22 = New Sunny.UI.UILabel()
        Me.pf15aTB = New Sunny.UI.UITextBox()
        Me.UiLabel23 = New Sunny.UI.UILabel()
        Me.UiGroupBox4 = New Sunny.UI.UIGroupBox()
        Me.cwcrsTB = New Sunny.UI.UITextBox()
        Me.UiLabel136 = New Sunny.UI.UILabel()
        Me.cwsTB = New Sunny.UI.UITextBox()
        Me.cwsylTB = New Sunny.UI.UITextBox()
        Me.UiLabel135 = New Sunny.UI.UILabel()
        Me.WckTB = New Sunny.UI.UITextBox()
        Me.UiLabel95 = New Sunny.UI.UILabel()
        Me.UiLabel11 = New Sunny.UI.UILabel()
        Me.zcrsTB = New Sunny.UI.UITextBox()
        Me.PjzyrTB = New Sunny.UI.UITextBox()
        Me.UiLabel94 = New Sunny.UI.UILabel()
        Me.Zy30TB = New Sunny.UI.UITextBox()
        Me.BhbszsTB = New Sunny.UI.UITextBox()
        Me.ManTB = New Sunny.UI.UITextBox()
        Me.YjswlTB = New Sunny.UI.UITextBox()
        Me.UiLabel8 = New Sunny.UI.UILabel()
        Me.SjswlTB = New Sunny.UI.UITextBox()
        Me.WomenTB = New Sunny.UI.UITextBox()
        Me.UiLabel14 = New Sunny.UI.UILabel()
        Me.UiLabel9 = New Sunny.UI.UILabel()
        Me.UiLabel15 = New Sunny.UI.UILabel()
        Me.UiLabel5 = New Sunny.UI.UILabel()
        Me.SwfqTB = New Sunny.UI.UITextBox()
        Me.PjnlTB = New Sunny.UI.UITextBox()
        Me.UiLabel16 = New Sunny.UI.UILabel()
        Me.UiLabel6 = New Sunny.UI.UILabel()
        Me.UiLabel17 = New Sunny.UI.UILabel()
        Me.UiLabel10 = New Sunny.UI.UILabel()
        Me.PjfTB = New Sunny.UI.UITextBox()
        Me.RsTB = New Sunny.UI.UITextBox()
        Me.UiLabel18 = New Sunny.UI.UILabel()
        Me.UiLabel7 = New Sunny.UI.UILabel()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.gr1b = New Sunny.UI.UITextBox()
        Me.gr1a = New Sunny.UI.UITextBox()
        Me.GrxxkCB = New Sunny.UI.UICheckBox()
        Me.gr3b = New Sunny.UI.UITextBox()
        Me.gr2b = New Sunny.UI.UITextBox()
        Me.UiLabel105 = New Sunny.UI.UILabel()
        Me.UiTabControl3 = New Sunny.UI.UITabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.UiGroupBox18 = New Sunny.UI.UIGroupBox()
        Me.CRBSIc = New Sunny.UI.UITextBox()
        Me.CAUTIc = New Sunny.UI.UITextBox()
        Me.CRBSIb = New Sunny.UI.UITextBox()
        Me.VAPc = New Sunny.UI.UITextBox()
        Me.CAUTIb = New Sunny.UI.UITextBox()
        Me.UiLabel78 = New Sunny.UI.UILabel()
        Me.VAPb = New Sunny.UI.UITextBox()
        Me.UiLabel107 = New Sunny.UI.UILabel()
        Me.UiLabel108 = New Sunny.UI.UILabel()
        Me.CRBSIa = New Sunny.UI.UITextBox()
        Me.CAUTIa = New Sunny.UI.UITextBox()
        Me.CAUTIL = New Sunny.UI.UILabel()
        Me.CRBSIL = New Sunny.UI.UILabel()
        Me.VAPa = New Sunny.UI.UITextBox()
        Me.VAPL = New Sunny.UI.UILabel()
        Me.UiGroupBox15 = New Sunny.UI.UIGroupBox()
        Me.grbw5b = New Sunny.UI.UITextBox()
        Me.grbw2b = New Sunny.UI.UITextBox()
        Me.grbw3b = New Sunny.UI.UITextBox()
        Me.grbw4b = New Sunny.UI.UITextBox()
        Me.grbw1b = New Sunny.UI.UITextBox()
        Me.UiLabel83 = New Sunny.UI.UILabel()
        Me.UiLabel84 = New Sunny.UI.UILabel()
        Me.grbw5a = New Sunny.UI.UITextBox()
        Me.grbw2a = New Sunny.UI.UITextBox()
        Me.grbw3a = New Sunny.UI.UITextBox()
        Me.grbw5L = New Sunny.UI.UILabel()
        Me.grbw3L = New Sunny.UI.UILabel()
        Me.grbw4a = New Sunny.UI.UITextBox()
        Me.grbw2L = New Sunny.UI.UILabel()
        Me.grbw4L = New Sunny.UI.UILabel()
        Me.grbw1a = New Sunny.UI.UITextBox()
        Me.grbw1L = New Sunny.UI.UILabel()
        Me.UiGroupBox14 = New Sunny.UI.UIGroupBox()
        Me.grbw7b = New Sunny.UI.UITextBox()
        Me.grbw8b = New Sunny.UI.UITextBox()
        Me.grbw9b = New Sunny.UI.UITextBox()
        Me.grbw6b = New Sunny.UI.UITextBox()
        Me.UiLabel75 = New Sunny.UI.UILabel()
        Me.UiLabel76 = New Sunny.UI.UILabel()
        Me.grbw7a = New Sunny.UI.UITextBox()
        Me.grbw8a = New Sunny.UI.UITextBox()
        Me.grbw8L = New Sunny.UI.UILabel()
        Me.grbw9a = New Sunny.UI.UITextBox()
        Me.grbw7L = New Sunny.UI.UILabel()
        Me.grbw9L = New Sunny.UI.UILabel()
        Me.grbw6a = New Sunny.UI.UITextBox()
        Me.grbw6L = New Sunny.UI.UILabel()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.UiGroupBox16 = New Sunny.UI.UIGroupBox()
        Me.zbj10b = New Sunny.UI.UITextBox()
        Me.zbj7b = New Sunny.UI.UITextBox()
        Me.zbj8b = New Sunny.UI.UITextBox()
        Me.zbj9b = New Sunny.UI.UITextBox()
        Me.zbj6b = New Sunny.UI.UITextBox()
        Me.UiLabel90 = New Sunny.UI.UILabel()
        Me.UiLabel91 = New Sunny.UI.UILabel()
        Me.zbj10a = New Sunny.UI.UITextBox()
        Me.zbj7a = New Sunny.UI.UITextBox()
        Me.zbj8a = New Sunny.UI.UITextBox()
        Me.zbj10L = New Sunny.UI.UILabel()
        Me.zbj8L = New Sunny.UI.UILabel()
        Me.zbj9a = New Sunny.UI.UITextBox()
        Me.zbj7L = New Sunny.UI.UILabel()
        Me.zbj9L = New Sunny.UI.UILabel()
        Me.zbj6a = New Sunny.UI.UITextBox()
        Me.zbj6L = New Sunny.UI.UILabel()
        Me.UiGroupBox17 = New Sunny.UI.UIGroupBox()
        Me.zbj5b = New Sunny.UI.UITextBox()
        Me.zbj2b = New Sunny.UI.UITextBox()
        Me.zbj3b = New Sunny.UI.UITextBox()
        Me.zbj4b = New Sunny.UI.UITextBox()
        Me.zbj1b = New Sunny.UI.UITextBox()
        Me.UiLabel97 = New Sunny.UI.UILabel()
        Me.UiLabel98 = New Sunny.UI.UILabel()
        Me.zbj5a = New Sunny.UI.UITextBox()
        Me.zbj2a = New Sunny.UI.UITextBox()
        Me.zbj3a = New Sunny.UI.UITextBox()
        Me.zbj5L = New Sunny.UI.UILabel()
        Me.zbj3L = New Sunny.UI.UILabel()
        Me.zbj4a = New Sunny.UI.UITextBox()
        Me.zbj2L = New Sunny.UI.UILabel()
        Me.zbj4L = New Sunny.UI.UILabel()
        Me.zbj1a = New Sunny.UI.UITextBox()
        Me.zbj1L = New Sunny.UI.UILabel()
        Me.gr3a = New Sunny.UI.UITextBox()
        Me.UiLabel74 = New Sunny.UI.UILabel()
        Me.gr2a = New Sunny.UI.UITextBox()
        Me.gr1L = New Sunny.UI.UILabel()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.UiGroupBox12 = New Sunny.UI.UIGroupBox()
        Me.FjhzrrsTBb = New Sunny.UI.UITextBox()
        Me.Cf48rsTBb = New Sunny.UI.UITextBox()
        Me.QgcgbgrsTBb = New Sunny.UI.UITextBox()
        Me.FjhbgrsTBb = New Sunny.UI.UITextBox()
        Me.Zbg48rsTBb = New Sunny.UI.UITextBox()
        Me.RgqdrsTBb = New Sunny.UI.UITextBox()
        Me.UiLabel56 = New Sunny.UI.UILabel()
        Me.UiLabel65 = New Sunny.UI.UILabel()
        Me.FjhzrrsTBa = New Sunny.UI.UITextBox()
        Me.Cf48rsTBa = New Sunny.UI.UITextBox()
        Me.QgcgbgrsTBa = New Sunny.UI.UITextBox()
        Me.UiLabel66 = New Sunny.UI.UILabel()
        Me.FjhbgrsTBa = New Sunny.UI.UITextBox()
        Me.UiLabel67 = New Sunny.UI.UILabel()
        Me.UiLabel68 = New Sunny.UI.UILabel()
        Me.Zbg48rsTBa = New Sunny.UI.UITextBox()
        Me.UiLabel69 = New Sunny.UI.UILabel()
        Me.UiLabel70 = New Sunny.UI.UILabel()
        Me.RgqdrsTBa = New Sunny.UI.UITextBox()
        Me.UiLabel71 = New Sunny.UI.UILabel()
        Me.UiGroupBox11 = New Sunny.UI.UIGroupBox()
        Me.KjymdCB = New Sunny.UI.UICheckBox()
        Me.Bysj6TBb = New Sunny.UI.UITextBox()
        Me.kjywTB2b = New Sunny.UI.UITextBox()
        Me.UiLabel86 = New Sunny.UI.UILabel()
        Me.kjywTB3b = New Sunny.UI.UITextBox()
        Me.Bysj5TBb = New Sunny.UI.UITextBox()
        Me.BysjrsTBb = New Sunny.UI.UITextBox()
        Me.UiLabel87 = New Sunny.UI.UILabel()
        Me.kjywTB1b = New Sunny.UI.UITextBox()
        Me.Bysj6TBa = New Sunny.UI.UITextBox()
        Me.KjywsyrsTBb = New Sunny.UI.UITextBox()
        Me.UiLabel88 = New Sunny.UI.UILabel()
        Me.UiLabel57 = New Sunny.UI.UILabel()
        Me.Bysj5TBa = New Sunny.UI.UITextBox()
        Me.UiLabel58 = New Sunny.UI.UILabel()
        Me.Bysj3TBb = New Sunny.UI.UITextBox()
        Me.kjywTB2a = New Sunny.UI.UITextBox()
        Me.Bysj4TBb = New Sunny.UI.UITextBox()
        Me.kjywTB3a = New Sunny.UI.UITextBox()
        Me.KjywsyqdTB = New Sunny.UI.UITextBox()
        Me.Bysj2TBb = New Sunny.UI.UITextBox()
        Me.UiLabel59 = New Sunny.UI.UILabel()
        Me.BysjrsTBa = New Sunny.UI.UITextBox()
        Me.Bysj3TBa = New Sunny.UI.UITextBox()
        Me.UiLabel60 = New Sunny.UI.UILabel()
        Me.Bysj4TBa = New Sunny.UI.UITextBox()
        Me.UiLabel61 = New Sunny.UI.UILabel()
        Me.UiLabel85 = New Sunny.UI.UILabel()
        Me.kjywTB1a = New Sunny.UI.UITextBox()
        Me.Bysj2TBa = New Sunny.UI.UITextBox()
        Me.UiLabel62 = New Sunny.UI.UILabel()
        Me.UiLabel81 = New Sunny.UI.UILabel()
        Me.UiLabel63 = New Sunny.UI.UILabel()
        Me.Bysj1TBb = New Sunny.UI.UITextBox()
        Me.KjywsyrsTBa = New Sunny.UI.UITextBox()
        Me.UiLabel1 = New Sunny.UI.UILabel()
        Me.UiLabel64 = New Sunny.UI.UILabel()
        Me.UiLabel80 = New Sunny.UI.UILabel()
        Me.UiLabel82 = New Sunny.UI.UILabel()
        Me.Bysj1TBa = New Sunny.UI.UITextBox()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.UiLabel28 = New Sunny.UI.UILabel()
        Me.UiTabControl2 = New Sunny.UI.UITabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.UiGroupBox8 = New Sunny.UI.UIGroupBox()
        Me.B31b = New Sunny.UI.UITextBox()
        Me.B32b = New Sunny.UI.UITextBox()
        Me.UiLabel29 = New Sunny.UI.UILabel()
        Me.UiLabel32 = New Sunny.UI.UILabel()
        Me.B31a = New Sunny.UI.UITextBox()
        Me.B32a = New Sunny.UI.UITextBox()
        Me.UiLabel102 = New Sunny.UI.UILabel()
        Me.UiLabel103 = New Sunny.UI.UILabel()
        Me.UiGroupBox22 = New Sunny.UI.UIGroupBox()
        Me.B61b = New Sunny.UI.UITextBox()
        Me.B62b = New Sunny.UI.UITextBox()
        Me.B63b = New Sunny.UI.UITextBox()
        Me.B61a = New Sunny.UI.UITextBox()
        Me.B62a = New Sunny.UI.UITextBox()
        Me.UiLabel113 = New Sunny.UI.UILabel()
        Me.B63a = New Sunny.UI.UITextBox()
        Me.UiLabel116 = New Sunny.UI.UILabel()
        Me.UiLabel117 = New Sunny.UI.UILabel()
        Me.UiGroupBox21 = New Sunny.UI.UIGroupBox()
        Me.UiLabel93 = New Sunny.UI.UILabel()
        Me.UiLabel100 = New Sunny.UI.UILabel()
        Me.B136b = New Sunny.UI.UITextBox()
        Me.UiLabel42 = New Sunny.UI.UILabel()
        Me.B136a = New Sunny.UI.UITextBox()
        Me.UiLabel101 = New Sunny.UI.UILabel()
        Me.UiLabel37 = New Sunny.UI.UILabel()
        Me.B1a = New Sunny.UI.UITextBox()
        Me.B3b = New Sunny.UI.UITextBox()
        Me.UiLabel106 = New Sunny.UI.UILabel()
        Me.B6a = New Sunny.UI.UITextBox()
        Me.B1b = New Sunny.UI.UITextBox()
        Me.B6b = New Sunny.UI.UITextBox()
        Me.B3a = New Sunny.UI.UITextBox()
        Me.UiGroupBox7 = New Sunny.UI.UIGroupBox()
        Me.B15b = New Sunny.UI.UITextBox()
        Me.B15a = New Sunny.UI.UITextBox()
        Me.UiLabel99 = New Sunny.UI.UILabel()
        Me.B14b = New Sunny.UI.UITextBox()
        Me.B11b = New Sunny.UI.UITextBox()
        Me.B12b = New Sunny.UI.UITextBox()
        Me.B13b = New Sunny.UI.UITextBox()
        Me.UiLabel30 = New Sunny.UI.UILabel()
        Me.UiLabel31 = New Sunny.UI.UILabel()
        Me.B14a = New Sunny.UI.UITextBox()
        Me.B11a = New Sunny.UI.UITextBox()
        Me.B12a = New Sunny.UI.UITextBox()
        Me.UiLabel33 = New Sunny.UI.UILabel()
        Me.UiLabel34 = New Sunny.UI.UILabel()
        Me.B13a = New Sunny.UI.UITextBox()
        Me.UiLabel35 = New Sunny.UI.UILabel()
        Me.UiLabel36 = New Sunny.UI.UILabel()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.UiGroupBox10 = New Sunny.UI.UIGroupBox()
        Me.rqfb10b = New Sunny.UI.UITextBox()
        Me.rqfb7b = New Sunny.UI.UITextBox()
        Me.rqfb8b = New Sunny.UI.UITextBox()
        Me.rqfb9b = New Sunny.UI.UITextBox()
        Me.rqfb6b = New Sunny.UI.UITextBox()
        Me.UiLabel49 = New Sunny.UI.UILabel()
        Me.UiLabel50 = New Sunny.UI.UILabel()
        Me.rqfb10a = New Sunny.UI.UITextBox()
        Me.rqfb7a = New Sunny.UI.UITextBox()
        Me.rqfb8a = New Sunny.UI.UITextBox()
        Me.UiLabel51 = New Sunny.UI.UILabel()
        Me.UiLabel52 = New Sunny.UI.UILabel()
        Me.rqfb9a = New Sunny.UI.UITextBox()
        Me.UiLabel53 = New Sunny.UI.UILabel()
        Me.UiLabel54 = New Sunny.UI.UILabel()
        Me.rqfb6a = New Sunny.UI.UITextBox()
        Me.UiLabel55 = New Sunny.UI.UILabel()
        Me.UiGroupBox9 = New Sunny.UI.UIGroupBox()
        Me.rqfb5b = New Sunny.UI.UITextBox()
        Me.rqfb2b = New Sunny.UI.UITextBox()
        Me.rqfb3b = New Sunny.UI.UITextBox()
        Me.rqfb4b = New Sunny.UI.UITextBox()
        Me.rqfb1b = New Sunny.UI.UITextBox()
        Me.UiLabel38 = New Sunny.UI.UILabel()
        Me.UiLabel43 = New Sunny.UI.UILabel()
        Me.rqfb5a = New Sunny.UI.UITextBox()
        Me.rqfb2a = New Sunny.UI.UITextBox()
        Me.rqfb3a = New Sunny.UI.UITextBox()
        Me.UiLabel44 = New Sunny.UI.UILabel()
        Me.UiLabel45 = New Sunny.UI.UILabel()
        Me.rqfb4a = New Sunny.UI.UITextBox()
        Me.UiLabel46 = New Sunny.UI.UILabel()
        Me.UiLabel47 = New Sunny.UI.UILabel()
        Me.rqfb1a = New Sunny.UI.UITextBox()
        Me.UiLabel48 = New Sunny.UI.UILabel()
        Me.grxxkb = New Sunny.UI.UITextBox()
        Me.UiLabel27 = New Sunny.UI.UILabel()
        Me.grxxka = New Sunny.UI.UITextBox()
        Me.UiLabel26 = New Sunny.UI.UILabel()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.UiLabel132 = New Sunny.UI.UILabel()
        Me.UiLabel133 = New Sunny.UI.UILabel()
        Me.UiLabel134 = New Sunny.UI.UILabel()
        Me.UiTabControl4 = New Sunny.UI.UITabControl()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.UiGroupBox25 = New Sunny.UI.UIGroupBox()
        Me.UiLabel111 = New Sunny.UI.UILabel()
        Me.yf7TBa = New Sunny.UI.UITextBox()
        Me.yf7TBb = New Sunny.UI.UITextBox()
        Me.UiLabel118 = New Sunny.UI.UILabel()
        Me.yf4TBa = New Sunny.UI.UITextBox()
        Me.UiLabel119 = New Sunny.UI.UILabel()
        Me.yf5TBa = New Sunny.UI.UITextBox()
        Me.yf4TBb = New Sunny.UI.UITextBox()
        Me.UiLabel120 = New Sunny.UI.UILabel()
        Me.yf6TBa = New Sunny.UI.UITextBox()
        Me.yf5TBb = New Sunny.UI.UITextBox()
        Me.yf6TBb = New Sunny.UI.UITextBox()
        Me.UiLabel121 = New Sunny.UI.UILabel()
        Me.yf0TBa = New Sunny.UI.UITextBox()
        Me.yf0TBb = New Sunny.UI.UITextBox()
        Me.UiLabel122 = New Sunny.UI.UILabel()
        Me.yf1TBa = New Sunny.UI.UITextBox()
        Me.UiLabel123 = New Sunny.UI.UILabel()
        Me.yf2TBa = New Sunny.UI.UITextBox()
        Me.yf1TBb = New Sunny.UI.UITextBox()
        Me.UiLabel124 = New Sunny.UI.UILabel()
        Me.yf3TBa = New Sunny.UI.UITextBox()
        Me.yf2TBb = New Sunny.UI.UITextBox()
        Me.yf3TBb = New Sunny.UI.UITextBox()
        Me.UiGroupBox26 = New Sunny.UI.UIGroupBox()
        Me.UiLabel125 = New Sunny.UI.UILabel()
        Me.pgsjCBB = New Sunny.UI.UIComboBox()
        Me.pg0TBb = New Sunny.UI.UITextBox()
        Me.PgsjCB = New Sunny.UI.UICheckBox()
        Me.UiLabel126 = New Sunny.UI.UILabel()
        Me.pg1TBa = New Sunny.UI.UITextBox()
        Me.pg0TBa = New Sunny.UI.UITextBox()
        Me.UiLabel127 = New Sunny.UI.UILabel()
        Me.pg4TBa = New Sunny.UI.UITextBox()
        Me.pg6TBb = New Sunny.UI.UITextBox()
        Me.pg1TBb = New Sunny.UI.UITextBox()
        Me.pg5TBb = New Sunny.UI.UITextBox()
        Me.pg4TBb = New Sunny.UI.UITextBox()
        Me.pg6TBa = New Sunny.UI.UITextBox()
        Me.UiLabel128 = New Sunny.UI.UILabel()
        Me.UiLabel129 = New Sunny.UI.UILabel()
        Me.pg2TBa = New Sunny.UI.UITextBox()
        Me.pg5TBa = New Sunny.UI.UITextBox()
        Me.UiLabel130 = New Sunny.UI.UILabel()
        Me.pg3TBb = New Sunny.UI.UITextBox()
        Me.pg3TBa = New Sunny.UI.UITextBox()
        Me.UiLabel131 = New Sunny.UI.UILabel()
        Me.pg2TBb = New Sunny.UI.UITextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.UiGroupBox28 = New Sunny.UI.UIGroupBox()
        Me.UiLabel139 = New Sunny.UI.UILabel()
        Me.xgsjTBb = New Sunny.UI.UITextBox()
        Me.xgsjTBa = New Sunny.UI.UITextBox()
        Me.xgsjCBB = New Sunny.UI.UIComboBox()
        Me.UiLabel140 = New Sunny.UI.UILabel()
        Me.zlcsTBb = New Sunny.UI.UITextBox()
        Me.zlcsTBa = New Sunny.UI.UITextBox()
        Me.zlcsCBB = New Sunny.UI.UIComboBox()
        Me.UiLabel141 = New Sunny.UI.UILabel()
        Me.fzjcTBb = New Sunny.UI.UITextBox()
        Me.fzjcTBa = New Sunny.UI.UITextBox()
        Me.fzjcCBB = New Sunny.UI.UIComboBox()
        Me.UiGroupBox29 = New Sunny.UI.UIGroupBox()
        Me.vte3TBb = New Sunny.UI.UITextBox()
        Me.UiLabel144 = New Sunny.UI.UILabel()
        Me.vte4TBa = New Sunny.UI.UITextBox()
        Me.vte4TBb = New Sunny.UI.UITextBox()
        Me.vte3TBa = New Sunny.UI.UITextBox()
        Me.UiLabel145 = New Sunny.UI.UILabel()
        Me.vte5TBb = New Sunny.UI.UITextBox()
        Me.UiLabel146 = New Sunny.UI.UILabel()
        Me.UiLabel147 = New Sunny.UI.UILabel()
        Me.vte5TBa = New Sunny.UI.UITextBox()
        Me.vte6TBa = New Sunny.UI.UITextBox()
        Me.vte6TBb = New Sunny.UI.UITextBox()
        Me.VTErsTBb = New Sunny.UI.UITextBox()
        Me.VTErsTBa = New Sunny.UI.UITextBox()
        Me.PErsTBb = New Sunny.UI.UITextBox()
        Me.DVTrsTBb = New Sunny.UI.UITextBox()
        Me.PErsTBa = New Sunny.UI.UITextBox()
        Me.DVTrsTBa = New Sunny.UI.UITextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.UiGroupBox24 = New Sunny.UI.UIGroupBox()
        Me.UiLabel115 = New Sunny.UI.UILabel()
        Me.qtTBb = New Sunny.UI.UITextBox()
        Me.qtCBB = New Sunny.UI.UIComboBox()
        Me.qtTBa = New Sunny.UI.UITextBox()
        Me.UiGroupBox23 = New Sunny.UI.UIGroupBox()
        Me.enTB2b = New Sunny.UI.UITextBox()
        Me.enTB1b = New Sunny.UI.UITextBox()
        Me.enTB2a = New Sunny.UI.UITextBox()
        Me.UiLabel143 = New Sunny.UI.UILabel()
        Me.enTB1a = New Sunny.UI.UITextBox()
        Me.UiLabel142 = New Sunny.UI.UILabel()
        Me.jxnssTB1b = New Sunny.UI.UITextBox()
        Me.jxnssTB1a = New Sunny.UI.UITextBox()
        Me.UiLabel138 = New Sunny.UI.UILabel()
        Me.jxnssTB2b = New Sunny.UI.UITextBox()
        Me.ARDSTB0b = New Sunny.UI.UITextBox()
        Me.jxnssTB2a = New Sunny.UI.UITextBox()
        Me.ARDSTB0a = New Sunny.UI.UITextBox()
        Me.UiLabel137 = New Sunny.UI.UILabel()
        Me.UiLabel110 = New Sunny.UI.UILabel()
        Me.ARDSTB1b = New Sunny.UI.UITextBox()
        Me.ARDSTB2b = New Sunny.UI.UITextBox()
        Me.UiLabel39 = New Sunny.UI.UILabel()
        Me.UiLabel40 = New Sunny.UI.UILabel()
        Me.ARDSTB1a = New Sunny.UI.UITextBox()
        Me.ARDSTB2a = New Sunny.UI.UITextBox()
        Me.UiLabel41 = New Sunny.UI.UILabel()
        Me.UiLabel104 = New Sunny.UI.UILabel()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.UiLabel109 = New Sunny.UI.UILabel()
        Me.YwyljgDGV = New Sunny.UI.UIDataGridView()
        Me.UiLabel112 = New Sunny.UI.UILabel()
        Me.cyksDGV = New Sunny.UI.UIDataGridView()
        Me.RcyYwTB = New Sunny.UI.UITextBox()
        Me.ryksDGV = New Sunny.UI.UIDataGridView()
        Me.RcyPtTB = New Sunny.UI.UITextBox()
        Me.UiLabel114 = New Sunny.UI.UILabel()
        Me.RcyJzTB = New Sunny.UI.UITextBox()
        Me.GrwswDGV = New Sunny.UI.UIDataGridView()
        Me.jbxxDGV = New Sunny.UI.UIDataGridView()
        Me.UiGroupBox19 = New Sunny.UI.UIGroupBox()
        Me.VTEDGV = New Sunny.UI.UIDataGridView()
        Me.Grid = New unvell.ReoGrid.ReoGridControl()
        Me.BundleDGV = New Sunny.UI.UIDataGridView()
        Me.UiGroupBox1 = New Sunny.UI.UIGroupBox()
        Me.RadioB2 = New Sunny.UI.UIRadioButton()
        Me.RadioB1 = New Sunny.UI.UIRadioButton()
        Me.Month = New Sunny.UI.UITextBox()
        Me.Year = New Sunny.UI.UITextBox()
        Me.UiLabel3 = New Sunny.UI.UILabel()
        Me.UiLabel4 = New Sunny.UI.UILabel()
        Me.KjcxCB = New Sunny.UI.UICheckBox()
        Me.UiGroupBox3 = New Sunny.UI.UIGroupBox()
        Me.RB2 = New Sunny.UI.UIRadioButton()
        Me.RB1 = New Sunny.UI.UIRadioButton()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.JsrqDTP = New Sunny.UI.UIDatePicker()
        Me.YlzCBB = New Sunny.UI.UIComboBox()
        Me.UiLabel2 = New Sunny.UI.UILabel()
        Me.KsrqDTP = New Sunny.UI.UIDatePicker()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.YlzCB = New Sunny.UI.UICheckBox()
        Me.XmTB = New Sunny.UI.UITextBox()
        Me.XMLabel = New Sunny.UI.UILabel()
        Me.RkrqCB = New Sunny.UI.UICheckBox()
        Me.UiToolTip1 = New Sunny.UI.UIToolTip(Me.components)
        Me.UiGroupBox2.SuspendLayout()
        Me.kjyCB.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.UiGroupBox6.SuspendLayout()
        Me.UiGroupBox4.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.UiTabControl3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.UiGroupBox18.SuspendLayout()
        Me.UiGroupBox15.SuspendLayout()
        Me.UiGroupBox14.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.UiGroupBox16.SuspendLayout()
        Me.UiGroupBox17.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.UiGroupBox12.SuspendLayout()
        Me.UiGroupBox11.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.UiTabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.UiGroupBox8.SuspendLayout()
        Me.UiGroupBox22.SuspendLayout()
        Me.UiGroupBox21.SuspendLayout()
        Me.UiGroupBox7.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.UiGroupBox10.SuspendLayout()
        Me.UiGroupBox9.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.UiTabControl4.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.UiGroupBox25.SuspendLayout()
        Me.UiGroupBox26.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.UiGroupBox28.SuspendLayout()
        Me.UiGroupBox29.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.UiGroupBox24.SuspendLayout()
        Me.UiGroupBox23.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        CType(Me.YwyljgDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cyksDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ryksDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrwswDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jbxxDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox19.SuspendLayout()
        CType(Me.VTEDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BundleDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Controls.Add(Me.QstjbButton)
        Me.UiGroupBox2.Controls.Add(Me.BfButton)
        Me.UiGroupBox2.Controls.Add(Me.DytjbButton)
        Me.UiGroupBox2.Controls.Add(Me.DrButton)
        Me.UiGroupBox2.Controls.Add(Me.DcButton)
        Me.UiGroupBox2.Controls.Add(Me.HfButton)
        Me.UiGroupBox2.Controls.Add(Me.ScButton)
        Me.UiGroupBox2.Controls.Add(Me.XgButton)
        Me.UiGroupBox2.Controls.Add(Me.CxButton)
        Me.UiGroupBox2.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiGroupBox2.Location = New System.Drawing.Point(909, 4)
        Me.UiGroupBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox2.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox2.Size = New System.Drawing.Size(106, 443)
        Me.UiGroupBox2.TabIndex = 340
        Me.UiGroupBox2.Text = Nothing
        '
        'QstjbButton
        '
        Me.QstjbButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.QstjbButton.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.QstjbButton.Location = New System.Drawing.Point(9, 399)
        Me.QstjbButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.QstjbButton.Name = "QstjbButton"
        Me.QstjbButton.Size = New System.Drawing.Size(90, 35)
        Me.QstjbButton.TabIndex = 540
        Me.QstjbButton.Text = "趋势图"
        '
        'BfButton
        '
        Me.BfButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BfButton.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.BfButton.Location = New System.Drawing.Point(9, 164)
        Me.BfButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.BfButton.Name = "BfButton"
        Me.BfButton.Size = New System.Drawing.Size(90, 35)
        Me.BfButton.TabIndex = 539
        Me.BfButton.Text = "备份"
        '
        'DytjbButton
        '
        Me.DytjbButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DytjbButton.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.DytjbButton.Location = New System.Drawing.Point(9, 352)
        Me.DytjbButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DytjbButton.Name = "DytjbButton"
        Me.DytjbButton.Size = New System.Drawing.Size(90, 35)
        Me.DytjbButton.TabIndex = 538
        Me.DytjbButton.Text = "导出统计表"
        '
        'DrButton
        '
        Me.DrButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DrButton.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.DrButton.Location = New System.Drawing.Point(9, 258)
        Me.DrButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DrButton.Name = "DrButton"
        Me.DrButton.Size = New System.Drawing.Size(90, 35)
        Me.DrButton.TabIndex = 537
        Me.DrButton.Text = "导入"
        '
        'DcButton
        '
        Me.DcButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DcButton.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.DcButton.Location = New System.Drawing.Point(9, 305)
        Me.DcButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.DcButton.Name = "DcButton"
        Me.DcButton.Size = New System.Drawing.Size(90, 35)
        Me.DcButton.TabIndex = 534
        Me.DcButton.Text = "导至EXCEL"
        '
        'HfButton
        '
        Me.HfButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HfButton.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.HfButton.Location = New System.Drawing.Point(9, 211)
        Me.HfButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.HfButton.Name = "HfButton"
        Me.HfButton.Size = New System.Drawing.Size(90, 35)
        Me.HfButton.TabIndex = 533
        Me.HfButton.Text = "恢复"
        '
        'ScButton
        '
        Me.ScButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScButton.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.ScButton.Location = New System.Drawing.Point(9, 117)
        Me.ScButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.ScButton.Name = "ScButton"
        Me.ScButton.Size = New System.Drawing.Size(90, 35)
        Me.ScButton.TabIndex = 532
        Me.ScButton.Text = "删除"
        '
        'XgButton
        '
        Me.XgButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.XgButton.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.XgButton.Location = New System.Drawing.Point(9, 70)
        Me.XgButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.XgButton.Name = "XgButton"
        Me.XgButton.Size = New System.Drawing.Size(90, 35)
        Me.XgButton.TabIndex = 531
        Me.XgButton.Text = "修改"
        '
        'CxButton
        '
        Me.CxButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CxButton.Font = New System.Drawing.Font("微软雅黑", 11.0!)
        Me.CxButton.Location = New System.Drawing.Point(9, 23)
        Me.CxButton.MinimumSize = New System.Drawing.Size(1, 1)
        Me.CxButton.Name = "CxButton"
        Me.CxButton.Size = New System.Drawing.Size(90, 35)
        Me.CxButton.TabIndex = 530
        Me.CxButton.Text = "查询"
        '
        'kjyCB
        '
        Me.kjyCB.Controls.Add(Me.TabPage5)
        Me.kjyCB.Controls.Add(Me.TabPage13)
        Me.kjyCB.Controls.Add(Me.TabPage12)
        Me.kjyCB.Controls.Add(Me.TabPage11)
        Me.kjyCB.Controls.Add(Me.TabPage7)
        Me.kjyCB.Controls.Add(Me.TabPage6)
        Me.kjyCB.Controls.Add(Me.TabPage14)
        Me.kjyCB.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.kjyCB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.kjyCB.ItemSize = New System.Drawing.Size(125, 40)
        Me.kjyCB.Location = New System.Drawing.Point(13, 83)
        Me.kjyCB.MenuStyle = Sunny.UI.UIMenuStyle.Custom
        Me.kjyCB.Name = "kjyCB"
        Me.kjyCB.SelectedIndex = 0
        Me.kjyCB.Size = New System.Drawing.Size(889, 364)
        Me.kjyCB.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.kjyCB.TabBackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.kjyCB.TabIndex = 339
        Me.kjyCB.TabSelectedColor = System.Drawing.SystemColors.ButtonHighlight
        Me.kjyCB.TabUnSelectedForeColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(48, Byte), Integer))
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.UiGroupBox6)
        Me.TabPage5.Controls.Add(Me.UiGroupBox4)
        Me.TabPage5.Location = New System.Drawing.Point(0, 40)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(889, 324)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "一般数据/评分"
        '
        'UiGroupBox6
        '
        Me.UiGroupBox6.Controls.Add(Me.pfzjbTB)
        Me.UiGroupBox6.Controls.Add(Me.pfzjaTB)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel92)
        Me.UiGroupBox6.Controls.Add(Me.pfztbTB)
        Me.UiGroupBox6.Controls.Add(Me.pfztaTB)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel89)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel96)
        Me.UiGroupBox6.Controls.Add(Me.pfNUTRICbTB)
        Me.UiGroupBox6.Controls.Add(Me.pfSOFAbTB)
        Me.UiGroupBox6.Controls.Add(Me.pfNUTRICaTB)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel79)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel72)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel73)
        Me.UiGroupBox6.Controls.Add(Me.pfSOFAaTB)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel77)
        Me.UiGroupBox6.Controls.Add(Me.pf2025cTB)
        Me.UiGroupBox6.Controls.Add(Me.pf2025bTB)
        Me.UiGroupBox6.Controls.Add(Me.pf25cTB)
        Me.UiGroupBox6.Controls.Add(Me.pf25bTB)
        Me.UiGroupBox6.Controls.Add(Me.pf010cTB)
        Me.UiGroupBox6.Controls.Add(Me.pf010bTB)
        Me.UiGroupBox6.Controls.Add(Me.pf1015cTB)
        Me.UiGroupBox6.Controls.Add(Me.pf1015bTB)
        Me.UiGroupBox6.Controls.Add(Me.pf1520cTB)
        Me.UiGroupBox6.Controls.Add(Me.pf1520bTB)
        Me.UiGroupBox6.Controls.Add(Me.pf15cTB)
        Me.UiGroupBox6.Controls.Add(Me.pf15bTB)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel25)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel24)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel12)
        Me.UiGroupBox6.Controls.Add(Me.pf2025aTB)
        Me.UiGroupBox6.Controls.Add(Me.pf25aTB)
        Me.UiGroupBox6.Controls.Add(Me.pf010aTB)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel13)
        Me.UiGroupBox6.Controls.Add(Me.pf1015aTB)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel19)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel20)
        Me.UiGroupBox6.Controls.Add(Me.pf1520aTB)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel21)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel22)
        Me.UiGroupBox6.Controls.Add(Me.pf15aTB)
        Me.UiGroupBox6.Controls.Add(Me.UiLabel23)
        Me.UiGroupBox6.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.UiGroupBox6.Location = New System.Drawing.Point(387, 1)
        Me.UiGroupBox6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.UiGroupBox6.MinimumSize = New System.Drawing.Size(1, 1)
        Me.UiGroupBox6.Name = "UiGroupBox6"
        Me.UiGroupBox6.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.UiGroupBox6.Size = New System.Drawing.Size(492, 304)
        Me.UiGroupBox6.TabIndex = 336
        Me.UiGroupBox6.Text = "评分"
        '
        'pfzjbTB
        '
        Me.pfzjbTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pfzjbTB.FillColor = System.Drawing.Color.White
        Me.pfzjbTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.pfzjbTB.Location = New System.Drawing.Point(429, 181)
        Me.pfzjbTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pfzjbTB.Maximum = 2147483647.0R
        Me.pfzjbTB.Minimum = -2147483648.0R
        Me.pfzjbTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.pfzjbTB.Name = "pfzjbTB"
        Me.pfzjbTB.Padding = New System.Windows.Forms.Padding(5)
        Me.pfzjbTB.ReadOnly = True
        Me.pfzjbTB.Size = New System.Drawing.Size(50, 25)
        Me.pfzjbTB.TabIndex = 380
        Me.pfzjbTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'pfzjaTB
        '
        Me.pfzjaTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pfzjaTB.FillColor = System.Drawing.Color.White
        Me.pfzjaTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.pfzjaTB.Location = New System.Drawing.Point(366, 181)
        Me.pfzjaTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pfzjaTB.Maximum = 2147483647.0R
        Me.pfzjaTB.Minimum = -2147483648.0R
        Me.pfzjaTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.pfzjaTB.Name = "pfzjaTB"
        Me.pfzjaTB.Padding = New System.Windows.Forms.Padding(5)
        Me.pfzjaTB.ReadOnly = True
        Me.pfzjaTB.Size = New System.Drawing.Size(50, 25)
        Me.pfzjaTB.TabIndex = 379
        Me.pfzjaTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel92
        '
        Me.UiLabel92.AutoSize = True
        Me.UiLabel92.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel92.Location = New System.Drawing.Point(294, 184)
        Me.UiLabel92.Name = "UiLabel92"
        Me.UiLabel92.Size = New System.Drawing.Size(65, 20)
        Me.UiLabel92.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel92.TabIndex = 378
        Me.UiLabel92.Text = "镇静评估"
        Me.UiLabel92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pfztbTB
        '
        Me.pfztbTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pfztbTB.FillColor = System.Drawing.Color.White
        Me.pfztbTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.pfztbTB.Location = New System.Drawing.Point(429, 145)
        Me.pfztbTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pfztbTB.Maximum = 2147483647.0R
        Me.pfztbTB.Minimum = -2147483648.0R
        Me.pfztbTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.pfztbTB.Name = "pfztbTB"
        Me.pfztbTB.Padding = New System.Windows.Forms.Padding(5)
        Me.pfztbTB.ReadOnly = True
        Me.pfztbTB.Size = New System.Drawing.Size(50, 25)
        Me.pfztbTB.TabIndex = 377
        Me.pfztbTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'pfztaTB
        '
        Me.pfztaTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pfztaTB.FillColor = System.Drawing.Color.White
        Me.pfztaTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.pfztaTB.Location = New System.Drawing.Point(366, 145)
        Me.pfztaTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pfztaTB.Maximum = 2147483647.0R
        Me.pfztaTB.Minimum = -2147483648.0R
        Me.pfztaTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.pfztaTB.Name = "pfztaTB"
        Me.pfztaTB.Padding = New System.Windows.Forms.Padding(5)
        Me.pfztaTB.ReadOnly = True
        Me.pfztaTB.Size = New System.Drawing.Size(50, 25)
        Me.pfztaTB.TabIndex = 376
        Me.pfztaTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel89
        '
        Me.UiLabel89.AutoSize = True
        Me.UiLabel89.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel89.Location = New System.Drawing.Point(294, 148)
        Me.UiLabel89.Name = "UiLabel89"
        Me.UiLabel89.Size = New System.Drawing.Size(65, 20)
        Me.UiLabel89.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel89.TabIndex = 375
        Me.UiLabel89.Text = "镇痛评估"
        Me.UiLabel89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel96
        '
        Me.UiLabel96.AutoSize = True
        Me.UiLabel96.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel96.Location = New System.Drawing.Point(14, 34)
        Me.UiLabel96.Name = "UiLabel96"
        Me.UiLabel96.Size = New System.Drawing.Size(78, 20)
        Me.UiLabel96.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel96.TabIndex = 374
        Me.UiLabel96.Text = "APACHE II"
        Me.UiLabel96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pfNUTRICbTB
        '
        Me.pfNUTRICbTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pfNUTRICbTB.FillColor = System.Drawing.Color.White
        Me.pfNUTRICbTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.pfNUTRICbTB.Location = New System.Drawing.Point(429, 107)
        Me.pfNUTRICbTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pfNUTRICbTB.Maximum = 2147483647.0R
        Me.pfNUTRICbTB.Minimum = -2147483648.0R
        Me.pfNUTRICbTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.pfNUTRICbTB.Name = "pfNUTRICbTB"
        Me.pfNUTRICbTB.Padding = New System.Windows.Forms.Padding(5)
        Me.pfNUTRICbTB.ReadOnly = True
        Me.pfNUTRICbTB.Size = New System.Drawing.Size(50, 25)
        Me.pfNUTRICbTB.TabIndex = 373
        Me.pfNUTRICbTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'pfSOFAbTB
        '
        Me.pfSOFAbTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pfSOFAbTB.FillColor = System.Drawing.Color.White
        Me.pfSOFAbTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.pfSOFAbTB.Location = New System.Drawing.Point(429, 69)
        Me.pfSOFAbTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pfSOFAbTB.Maximum = 2147483647.0R
        Me.pfSOFAbTB.Minimum = -2147483648.0R
        Me.pfSOFAbTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.pfSOFAbTB.Name = "pfSOFAbTB"
        Me.pfSOFAbTB.Padding = New System.Windows.Forms.Padding(5)
        Me.pfSOFAbTB.ReadOnly = True
        Me.pfSOFAbTB.Size = New System.Drawing.Size(50, 25)
        Me.pfSOFAbTB.TabIndex = 370
        Me.pfSOFAbTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'pfNUTRICaTB
        '
        Me.pfNUTRICaTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pfNUTRICaTB.FillColor = System.Drawing.Color.White
        Me.pfNUTRICaTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.pfNUTRICaTB.Location = New System.Drawing.Point(366, 107)
        Me.pfNUTRICaTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pfNUTRICaTB.Maximum = 2147483647.0R
        Me.pfNUTRICaTB.Minimum = -2147483648.0R
        Me.pfNUTRICaTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.pfNUTRICaTB.Name = "pfNUTRICaTB"
        Me.pfNUTRICaTB.Padding = New System.Windows.Forms.Padding(5)
        Me.pfNUTRICaTB.ReadOnly = True
        Me.pfNUTRICaTB.Size = New System.Drawing.Size(50, 25)
        Me.pfNUTRICaTB.TabIndex = 372
        Me.pfNUTRICaTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel79
        '
        Me.UiLabel79.AutoSize = True
        Me.UiLabel79.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel79.Location = New System.Drawing.Point(294, 110)
        Me.UiLabel79.Name = "UiLabel79"
        Me.UiLabel79.Size = New System.Drawing.Size(60, 20)
        Me.UiLabel79.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel79.TabIndex = 371
        Me.UiLabel79.Text = "NUTRIC"
        Me.UiLabel79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel72
        '
        Me.UiLabel72.AutoSize = True
        Me.UiLabel72.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel72.Location = New System.Drawing.Point(436, 34)
        Me.UiLabel72.Name = "UiLabel72"
        Me.UiLabel72.Size = New System.Drawing.Size(35, 20)
        Me.UiLabel72.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel72.TabIndex = 369
        Me.UiLabel72.Text = "率%"
        Me.UiLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UiLabel73
        '
        Me.UiLabel73.AutoSize = True
        Me.UiLabel73.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel73.Location = New System.Drawing.Point(372, 34)
        Me.UiLabel73.Name = "UiLabel73"
        Me.UiLabel73.Size = New System.Drawing.Size(37, 20)
        Me.UiLabel73.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel73.TabIndex = 368
        Me.UiLabel73.Text = "人数"
        Me.UiLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pfSOFAaTB
        '
        Me.pfSOFAaTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pfSOFAaTB.FillColor = System.Drawing.Color.White
        Me.pfSOFAaTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.pfSOFAaTB.Location = New System.Drawing.Point(366, 69)
        Me.pfSOFAaTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pfSOFAaTB.Maximum = 2147483647.0R
        Me.pfSOFAaTB.Minimum = -2147483648.0R
        Me.pfSOFAaTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.pfSOFAaTB.Name = "pfSOFAaTB"
        Me.pfSOFAaTB.Padding = New System.Windows.Forms.Padding(5)
        Me.pfSOFAaTB.ReadOnly = True
        Me.pfSOFAaTB.Size = New System.Drawing.Size(50, 25)
        Me.pfSOFAaTB.TabIndex = 367
        Me.pfSOFAaTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'UiLabel77
        '
        Me.UiLabel77.AutoSize = True
        Me.UiLabel77.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.UiLabel77.Location = New System.Drawing.Point(302, 72)
        Me.UiLabel77.Name = "UiLabel77"
        Me.UiLabel77.Size = New System.Drawing.Size(45, 20)
        Me.UiLabel77.Style = Sunny.UI.UIStyle.Custom
        Me.UiLabel77.TabIndex = 366
        Me.UiLabel77.Text = "SOFA"
        Me.UiLabel77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pf2025cTB
        '
        Me.pf2025cTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pf2025cTB.FillColor = System.Drawing.Color.White
        Me.pf2025cTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.pf2025cTB.Location = New System.Drawing.Point(224, 221)
        Me.pf2025cTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pf2025cTB.Maximum = 2147483647.0R
        Me.pf2025cTB.Minimum = -2147483648.0R
        Me.pf2025cTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.pf2025cTB.Name = "pf2025cTB"
        Me.pf2025cTB.Padding = New System.Windows.Forms.Padding(5)
        Me.pf2025cTB.ReadOnly = True
        Me.pf2025cTB.Size = New System.Drawing.Size(50, 25)
        Me.pf2025cTB.TabIndex = 364
        Me.pf2025cTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'pf2025bTB
        '
        Me.pf2025bTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pf2025bTB.FillColor = System.Drawing.Color.White
        Me.pf2025bTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.pf2025bTB.Location = New System.Drawing.Point(161, 221)
        Me.pf2025bTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pf2025bTB.Maximum = 2147483647.0R
        Me.pf2025bTB.Minimum = -2147483648.0R
        Me.pf2025bTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.pf2025bTB.Name = "pf2025bTB"
        Me.pf2025bTB.Padding = New System.Windows.Forms.Padding(5)
        Me.pf2025bTB.ReadOnly = True
        Me.pf2025bTB.Size = New System.Drawing.Size(50, 25)
        Me.pf2025bTB.TabIndex = 358
        Me.pf2025bTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'pf25cTB
        '
        Me.pf25cTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pf25cTB.FillColor = System.Drawing.Color.White
        Me.pf25cTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.pf25cTB.Location = New System.Drawing.Point(224, 259)
        Me.pf25cTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pf25cTB.Maximum = 2147483647.0R
        Me.pf25cTB.Minimum = -2147483648.0R
        Me.pf25cTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.pf25cTB.Name = "pf25cTB"
        Me.pf25cTB.Padding = New System.Windows.Forms.Padding(5)
        Me.pf25cTB.ReadOnly = True
        Me.pf25cTB.Size = New System.Drawing.Size(50, 25)
        Me.pf25cTB.TabIndex = 365
        Me.pf25cTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'pf25bTB
        '
        Me.pf25bTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pf25bTB.FillColor = System.Drawing.Color.White
        Me.pf25bTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.pf25bTB.Location = New System.Drawing.Point(161, 259)
        Me.pf25bTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.pf25bTB.Maximum = 2147483647.0R
        Me.pf25bTB.Minimum = -2147483648.0R
        Me.pf25bTB.MinimumSize = New System.Drawing.Size(1, 1)
        Me.pf25bTB.Name = "pf25bTB"
        Me.pf25bTB.Padding = New System.Windows.Forms.Padding(5)
        Me.pf25bTB.ReadOnly = True
        Me.pf25bTB.Size = New System.Drawing.Size(50, 25)
        Me.pf25bTB.TabIndex = 359
        Me.pf25bTB.TextAlignment = System.Drawing.ContentAlignment.BottomCenter
        '
        'pf010cTB
        '
        Me.pf010cTB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.pf010cTB.FillColor = System.Drawing.Color.White
        Me.pf010cTB.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
    End Sub

End Class
End Namespace
