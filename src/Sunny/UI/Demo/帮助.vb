Namespace Sunny.UI.Demo
''' <summary>
''' Page 1020: what each page of the program is for.
''' </summary>
Public Class 帮助

End Class
End Namespace
