Imports Sunny.UI.Demo.Forms
Imports Sunny.UI.Demo.Forms.ICU

Namespace Sunny.UI.Demo
''' <summary>
''' 用于录入和修改病历记录
''' </summary>
''' <remarks></remarks>
Partial Public Class 录入
    Inherits Sunny.UI.UIPage

    'Windows 窗体设计器所必需的

    ''' <summary>
    ''' Every control is declared Friend WithEvents, so Handles clauses elsewhere in the class can
    ''' bind to it. Assigning a different instance to one of these fields moves those handlers off
    ''' the old control and onto the new one. Keep the names unchanged, because the Handles clauses
    ''' and the designer code refer to each control by name.
    ''' </summary>
    Friend WithEvents XbCB As UIComboBox
    Friend WithEvents NlTB As UITextBox
    Friend WithEvents ChTB As UITextBox
    Friend WithEvents ChLabel As UILabel
    Friend WithEvents NlLabel As UILabel
    Friend WithEvents XbLabel As UILabel
    Friend WithEvents ZyhTB As UITextBox
    Friend WithEvents ZyhLabel As UILabel
    Friend WithEvents XmTB As UITextBox
    Friend WithEvents XMLabel As UILabel
    Friend WithEvents Button1 As UIButton
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents ZdcxTB As UITextBox
    Friend WithEvents xsLabel As UILabel
    Friend WithEvents UiLabel25 As UILabel
    Friend WithEvents UiLabel29 As UILabel
    Friend WithEvents UiGroupBox12 As UIGroupBox
    Friend WithEvents ZdDGV1 As UIDataGridView
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents UiGroupBox11 As UIGroupBox
    Friend WithEvents CB63 As UICheckBox
    Friend WithEvents CB62 As UICheckBox
    Friend WithEvents CB61 As UICheckBox
    Friend WithEvents UiGroupBox10 As UIGroupBox
    Friend WithEvents CB31 As UICheckBox
    Friend WithEvents Bundle6CB As UICheckBox
    Friend WithEvents Bundle3CB As UICheckBox
    Friend WithEvents grxxkCB As UICheckBox
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TP3scButton As UIButton
    Friend WithEvents CAUTICB As UICheckBox
    Friend WithEvents CRBSICB As UICheckBox
    Friend WithEvents VAPCB As UICheckBox
    Friend WithEvents NyCB As UICheckBox
    Friend WithEvents YgCB As UICheckBox
    Friend WithEvents GrCB As UICheckBox
    ''' <summary>
    ''' ny, yg and Label9 are plain WinForms Labels, not SunnyUI UILabels, so page-wide styling
    ''' applied through UILabel properties will not reach them.
    ''' </summary>
    Friend WithEvents ny As Label
    Friend WithEvents yg As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents ny1 As UICheckBox
    Friend WithEvents yg1 As UICheckBox
    Friend WithEvents wsw1d As UITextBox
    Friend WithEvents wsw1c As UITextBox
    Friend WithEvents wsw1b As UITextBox
    Friend WithEvents wsw1a As UITextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents grzd1 As UITextBox
    Friend WithEvents UiGroupBox9 As UIGroupBox
    Friend WithEvents UiGroupBox8 As UIGroupBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents YwCXTB As UITextBox
    Friend WithEvents ywzdButton As UIButton
    Friend WithEvents TP2scButton As UIButton
    Friend WithEvents DDDsTB As UITextBox
    Friend WithEvents AUDTB As UITextBox
    Friend WithEvents YwsTB As UITextBox
    Friend WithEvents BysjCB As UICheckBox
    Friend WithEvents KjywCB As UICheckBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents UiLabel21 As UILabel
    Friend WithEvents yw1d As UITextBox
    Friend WithEvents yw1c As UITextBox
    Friend WithEvents yw1b As UITextBox
    Friend WithEvents yw1a As UITextBox
    Friend WithEvents Label21 As Label

    ''' <summary>
    ''' These class-level Dim fields are Private and start as Nothing. Any member access before
    ''' something is assigned throws a NullReferenceException, so code that reuses them must check
    ''' for Nothing first.
    ''' </summary>
    Dim 查询 As 查询
    ''' <summary>
    ''' RowIndex defaults to 0, which is also the index of the first grid row. Until it is set, it
    ''' cannot tell "no row chosen" apart from "first row chosen".
    ''' </summary>
    Private RowIndex As Integer

End Class
End Namespace
