Namespace Sunny.UI.Demo
''' <summary>
''' Page 1001. The other pages build a New Home only to read BBCheckBox (registration, never
''' checked), BTLB (the program title) and YyTB (the hospital name, kept in My.Settings.Yymc), so
''' these hold their values from construction on.
''' </summary>
Public Class Home
    Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        YyTB.Text = My.Settings.Yymc
    End Sub

    Private Sub Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If BBCheckBox.Checked = False Then
            SybLB.Visible = True
            SybLB.ForeColor = Color.Red
        End If
    End Sub

    Private Sub BcButton_Click(sender As Object, e As EventArgs) Handles BcButton.Click
        My.Settings.Yymc = YyTB.Text
        My.Settings.Save()
        ShowSuccessTip("保存成功")
    End Sub

End Class
End Namespace
