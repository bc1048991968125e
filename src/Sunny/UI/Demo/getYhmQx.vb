Namespace Sunny.UI.Demo
''' <summary>
''' The signed-in user: 登录 sets the name (yhm) and the role (qx, 管理员 for the administrator).
''' </summary>
Public Module getYhmQx
    Public yhm As String
    Public qx As String
End Module
End Namespace
