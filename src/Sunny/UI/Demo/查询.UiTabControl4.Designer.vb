Namespace Sunny.UI.Demo
Partial Class 查询
   Inherits Sunny.UI.UIPage

    Public WithEvents UiTabControl4 As Sunny.UI.UITabControl
End Class
End Namespace
