Namespace Sunny.UI.Demo
''' <summary>
''' Wells scores on one page: DVT (2003; likely from 2) and PE (likely above 4). The levels say
''' likely as 高危 and unlikely as 低危, the words 录入 derives for WellsTB2/WellsTB4. Each total
''' stays blank until an item of its own group changes.
''' </summary>
Public Class Wells
    Inherits UIPage
    ''' <summary>
    ''' This is set only by New(form); FhButton_Click writes the totals back through it.
    ''' </summary>
    Private 录入 As 录入
    Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        OnTick(UiGroupBox1, AddressOf XjDVT)
        OnTick(UiGroupBox2, AddressOf XjPE)
    End Sub
    Sub New(ByVal form As 录入)
        Me.New()
        录入 = form
    End Sub
    Private Sub XjDVT()
        Dim zf As Double = Points(UiGroupBox1)
        DvtTB.Text = zf
        DvtJgTB.Text = If(zf >= 2, "高危", "低危")
    End Sub
    Private Sub XjPE()
        Dim zf As Double = Points(UiGroupBox2)
        PeTB.Text = zf
        PeJgTB.Text = If(zf > 4, "高危", "低危")
    End Sub
    Private Sub FhButton_Click(sender As Object, e As EventArgs) Handles FhButton.Click
        '点击返回，两项均未评分时询问，确认就关闭且不返回数据；否则将已评的DVT、PE总分传到录入模块
        If DvtTB.Text = "" And PeTB.Text = "" Then
            If ShowAskDialog("存在未评估的项目或评估不全，如确定此页关闭，不返回数据", True) Then
                Close()
            End If
        Else
            If DvtTB.Text <> "" Then 录入.WellsTB1.Text = DvtTB.Text
            If PeTB.Text <> "" Then 录入.WellsTB3.Text = PeTB.Text
            Close()
        End If
    End Sub
End Class
End Namespace
