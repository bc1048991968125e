Namespace Sunny.UI.Demo
''' <summary>
''' Caprini risk assessment (2005): the ticked items' points give the total, and the total gives
''' the level in the words that 查询's statistics count: 0-2 低危, 3-4 中危, 5 and up 高危.
''' </summary>
Public Class Caprini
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
        ' The age ticks its own item (those boxes are disabled): 41-60 → 1, 61-74 → 2, 75 and up → 3.
        Dim nl As Double = Val(NlTB.Text)
        Nl1CB.Checked = nl >= 41 And nl < 61
        Nl2CB.Checked = nl >= 61 And nl < 75
        Nl3CB.Checked = nl >= 75
    End Sub
    ''' <summary>
    ''' The total stays blank until an item changes, so FhButton_Click can tell a page nobody scored.
    ''' </summary>
    Private Sub Xj()
        Dim zf As Double = Points(UiGroupBox1)
        ZfTB.Text = zf
        JgTB.Text = If(zf >= 5, "高危", If(zf >= 3, "中危", "低危"))
    End Sub
    Private Sub FhButton_Click(sender As Object, e As EventArgs) Handles FhButton.Click
        '点击返回，未评分时询问，确认就关闭且不返回数据；已评分时将总分传到录入模块
        If ZfTB.Text = "" Then
            If ShowAskDialog("存在未评估的项目或评估不全，如确定此页关闭，不返回数据", True) Then
                Close()
            End If
        Else
            录入.CapriniTB1.Text = ZfTB.Text
            Close()
        End If
    End Sub
End Class
End Namespace
