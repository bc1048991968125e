Namespace Sunny.UI.Demo
Partial Class 查询
    Inherits UIPage

    Private WithEvents BfButton As UIButton
    Private WithEvents DytjbButton As UIButton
    Private WithEvents DrButton As UIButton
    Private WithEvents DcButton As UIButton
    Private WithEvents HfButton As UIButton
    Private WithEvents ScButton As UIButton
    Private WithEvents XgButton As UIButton
    Public WithEvents kjyCB As UITabControl
    Public WithEvents UiTabControl2 As UITabControl
End Class
End Namespace
