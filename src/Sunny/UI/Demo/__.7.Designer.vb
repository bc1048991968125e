Imports unvell.ReoGrid
Namespace Sunny.UI.Demo
Partial Class 录入
    Inherits UIPage

    Friend WithEvents Button2 As UIButton
    Friend WithEvents HC1TB As UITextBox
    Friend WithEvents CkzdRB As UIRadioButton
    Friend WithEvents RkzdRB As UIRadioButton
    Friend WithEvents CkzdTB As UIRichTextBox
    Friend WithEvents RkzdTB As UIRichTextBox
    Friend WithEvents ZdzdButton As UIButton
    Friend WithEvents TP5sxButton As UIButton
    Private WithEvents TP5tjButton As UIButton
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Private WithEvents tp2tjButton As UIButton
    Friend WithEvents GrwswDGV As UIDataGridView
    Friend WithEvents YwDGV2 As UIDataGridView
    Private WithEvents TP3tjButton As UIButton
    Friend WithEvents GrsTB As UITextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents bysj1CB As UICheckBox
    Friend WithEvents bysj6TB As UITextBox
    Friend WithEvents bysj5CB As UICheckBox
    Friend WithEvents bysj4CB As UICheckBox
    Friend WithEvents bysj3CB As UICheckBox
    Friend WithEvents bysj2CB As UICheckBox
    Friend WithEvents L99 As UILabel
    Friend WithEvents L98 As UILabel
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents UiLabel22 As UILabel
    Friend WithEvents TsjlRTB As UIRichTextBox
    Friend WithEvents UiGroupBox13 As UIGroupBox
    Friend WithEvents CB15 As UICheckBox
    Friend WithEvents CB14 As UICheckBox
    Friend WithEvents CB13 As UICheckBox
    Friend WithEvents CB12 As UICheckBox
    Friend WithEvents CB11 As UICheckBox
    Friend WithEvents CB32 As UICheckBox
    Friend WithEvents Bundle1CB As UICheckBox
    Friend WithEvents BundleDGV As UIDataGridView
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents UiGroupBox14 As UIGroupBox
    Friend WithEvents qtCTV As UIComboTreeView
    Friend WithEvents UiLabel23 As UILabel
    Friend WithEvents UiGroupBox15 As UIGroupBox
    Friend WithEvents ARDScb0 As UICheckBox
    Friend WithEvents ARDScb2 As UICheckBox
    Friend WithEvents ARDScb1 As UICheckBox
    Friend WithEvents UiGroupBox17 As UIGroupBox
    Friend WithEvents VTExgsjCTV As UIComboTreeView
    Friend WithEvents UiLabel27 As UILabel
    Friend WithEvents UiGroupBox18 As UIGroupBox
    Friend WithEvents VTEzlcsCTV As UIComboTreeView
    Friend WithEvents UiLabel28 As UILabel
    Friend WithEvents VTEywyfCTV As UIComboTreeView
    Friend WithEvents UiLabel30 As UILabel
    Friend WithEvents VTEwlyfCTV As UIComboTreeView
    Friend WithEvents VTEjcyfCTV As UIComboTreeView
    Friend WithEvents UiLabel31 As UILabel
    Friend WithEvents UiLabel32 As UILabel
    Friend WithEvents UiGroupBox20 As UIGroupBox
    Friend WithEvents WellsTB4 As UITextBox
End Class
End Namespace
