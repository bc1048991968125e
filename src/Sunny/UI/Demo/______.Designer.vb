Namespace Sunny.UI.Demo
Partial Class 查询
    Inherits UIPage

End Class
End Namespace
