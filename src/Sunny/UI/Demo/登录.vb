Namespace Sunny.UI.Demo
''' <summary>
''' Runs before FHeaderMain: checks the user name and password against 用户 and sets yhm and qx.
''' Program.Main opens FHeaderMain only when this closes with DialogResult OK.
''' </summary>
Public Class 登录

    Private Sub DlButton_Click(sender As Object, e As EventArgs) Handles DlButton.Click
        If YhmTB.Text = "" Or MmTB.Text = "" Then
            ShowWarningDialog("请输入用户名和密码")
            Return
        End If
        Dim dt = DBOperate(ICUmdb, "SELECT 权限 FROM 用户 WHERE 用户名 = ? AND 密码 = ?", YhmTB.Text, MmTB.Text)
        If dt.Rows.Count = 0 Then
            ShowWarningDialog("用户名或密码错误")
            Return
        End If
        yhm = YhmTB.Text
        qx = dt.Rows(0)(0).ToString()
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub QxButton_Click(sender As Object, e As EventArgs) Handles QxButton.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

End Class
End Namespace
