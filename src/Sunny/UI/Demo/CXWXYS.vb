Namespace Sunny.UI.Demo
''' <summary>
''' Bleeding-risk factors of a medical patient (出血危险因素): any one item of the first group, or
''' three or more of the second, is 高风险; otherwise 低风险. These are the words that 查询's
''' statistics count, and the result that goes back to 录入.
''' </summary>
Public Class CXWXYS
    Inherits UIPage
    ''' <summary>
    ''' This is set only by New(form); FhButton_Click writes the result back through it.
    ''' </summary>
    Private 录入 As 录入
    Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        OnTick(UiGroupBox1, AddressOf Xj)
        OnTick(UiGroupBox2, AddressOf Xj)
    End Sub
    Sub New(ByVal form As 录入)
        Me.New()
        录入 = form
    End Sub
    Private Sub NlTB_TextChanged(sender As Object, e As EventArgs) Handles NlTB.TextChanged
        ' The age ticks its own item (that box is disabled): 85 and up.
        NlCB.Checked = Val(NlTB.Text) >= 85
    End Sub
    ''' <summary>
    ''' The result stays blank until an item changes, so FhButton_Click can tell a page nobody scored.
    ''' </summary>
    Private Sub Xj()
        Dim n1 As Integer = UiGroupBox1.Controls.OfType(Of UICheckBox)().Count(Function(cb) cb.Checked)
        Dim n2 As Integer = UiGroupBox2.Controls.OfType(Of UICheckBox)().Count(Function(cb) cb.Checked)
        JgTB.Text = If(n1 >= 1 Or n2 >= 3, "高风险", "低风险")
    End Sub
    Private Sub FhButton_Click(sender As Object, e As EventArgs) Handles FhButton.Click
        '点击返回，未评估时询问，确认就关闭且不返回数据；已评估时将结果传到录入模块
        If JgTB.Text = "" Then
            If ShowAskDialog("存在未评估的项目或评估不全，如确定此页关闭，不返回数据", True) Then
                Close()
            End If
        Else
            录入.CxfxTB1.Text = JgTB.Text
            Close()
        End If
    End Sub
End Class
End Namespace
