Imports System.Data.OleDb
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
        Dim strConn As String = "Provider = Microsoft.Jet.OLEDB.4.0;Persist Security Info=False;Data Source=" + Application.StartupPath + "\database\ICU.mdb"
        Dim dbConn As New OleDbConnection(strConn)
        Dim dbCommand As New OleDbCommand("SELECT 权限 FROM 用户 WHERE 用户名 = ? AND 密码 = ?", dbConn)
        dbCommand.Parameters.AddWithValue("?", YhmTB.Text)
        dbCommand.Parameters.AddWithValue("?", MmTB.Text)
        dbConn.Open()
        Dim 权限 = dbCommand.ExecuteScalar()
        dbConn.Close()
        If 权限 Is Nothing Then
            ShowWarningDialog("用户名或密码错误")
            Return
        End If
        yhm = YhmTB.Text
        qx = 权限.ToString()
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub QxButton_Click(sender As Object, e As EventArgs) Handles QxButton.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

End Class
End Namespace
