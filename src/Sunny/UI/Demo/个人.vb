Namespace Sunny.UI.Demo
''' <summary>
''' The signed-in user's own account, opened again and again from FHeaderMain's user link: he
''' changes his password in 用户. Closing a dialog only hides it, so the one instance is reused.
''' </summary>
Public Class 个人
    ''' <summary>
    ''' Built by FHeaderMain (form) in a field, before its InitializeComponent.
    ''' </summary>
    Sub New(ByVal form As FHeaderMain)

        ' 此调用是设计器所必需的。
        InitializeComponent()

    End Sub

    ' Each showing starts with the current user and empty password boxes.
    Private Sub 个人_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Visible Then
            YhmLB.Text = yhm & "（" & qx & "）"
            YmmTB.Text = ""
            XmmTB.Text = ""
        End If
    End Sub

    Private Sub XgButton_Click(sender As Object, e As EventArgs) Handles XgButton.Click
        If XmmTB.Text = "" Then
            ShowWarningDialog("新密码不能为空")
            Return
        End If
        If DBOperate(ICUmdb, "SELECT 密码 FROM 用户 WHERE 用户名 = ? AND 密码 = ?", yhm, YmmTB.Text).Rows.Count = 0 Then
            ShowWarningDialog("原密码错误")
            Return
        End If
        DBOperate(ICUmdb, "UPDATE 用户 SET 密码 = ? WHERE 用户名 = ?", XmmTB.Text, yhm)
        ShowSuccessTip("密码修改成功")
        Close()
    End Sub

End Class
End Namespace
