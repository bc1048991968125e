Namespace Sunny.UI.Demo
Partial Public Class 查询
    Inherits UIPage

End Class
End Namespace
