Namespace Sunny.UI.Demo
''' <summary>
''' Padua prediction score: the ticked items' points give the total; 4 and up is 高危, below 低危,
''' the words that 查询's statistics count.
''' </summary>
Public Class Padua
    Inherits UIPage
    ''' <summary>
    ''' This is set only by New(form); FhButton_Click writes the total back through it.
    ''' </summary>
    Private 录入 As 录入
    Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        OnTick(UiGroupBox1, AddressOf Xj)
    End Sub
    Sub New(ByVal form As 录入)
        Me.New()
        录入 = form
    End Sub
    Private Sub NlTB_TextChanged(sender As Object, e As EventArgs) Handles NlTB.TextChanged
        ' The age ticks its own item (that box is disabled): 70 and up → 1.
        NlCB.Checked = Val(NlTB.Text) >= 70
    End Sub
    ''' <summary>
    ''' The total stays blank until an item changes, so FhButton_Click can tell a page nobody scored.
    ''' </summary>
    Private Sub Xj()
        Dim zf As Double = Points(UiGroupBox1)
        ZfTB.Text = zf
        JgTB.Text = If(zf >= 4, "高危", "低危")
    End Sub
    Private Sub FhButton_Click(sender As Object, e As EventArgs) Handles FhButton.Click
        '点击返回，未评分时询问，确认就关闭且不返回数据；已评分时将总分传到录入模块
        If ZfTB.Text = "" Then
            If ShowAskDialog("存在未评估的项目或评估不全，如确定此页关闭，不返回数据", True) Then
                Close()
            End If
        Else
            录入.PaduaTB1.Text = ZfTB.Text
            Close()
        End If
    End Sub
End Class
End Namespace
