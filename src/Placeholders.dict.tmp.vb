' Temporary placeholder: the dictionary classes have landed; only P0, the shell that
' Placeholders.apache.tmp.vb inherits, stays. Delete this file with that one.
Namespace Sunny.UI.Demo.Forms
Public Class P0
Inherits UIForm
Sub New()
End Sub
Sub New(f As Object)
End Sub
End Class
End Namespace
