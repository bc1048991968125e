Namespace Sunny.UI.Demo
Partial Class 查询
    Inherits UIPage

    Public WithEvents UiTabControl3 As UITabControl
End Class
End Namespace
