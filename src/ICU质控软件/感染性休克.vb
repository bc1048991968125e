Namespace ICU质控软件
''' <summary>
''' The septic-shock bundle, opened by 数据录入 when 感染性休克 is checked. 确定 hands the seven
''' items to 数据录入's bundle1 to bundle7 and sets 3hBundle (CheckBox11) when the four 3-hour items
''' are done, and 6hBundle (CheckBox12) when all seven are.
''' </summary>
Public Class 感染性休克
    Inherits System.Windows.Forms.Form
    Dim Items() As CheckBox

    Public Sub New()
        Text = "感染性休克集束化治疗"
        ClientSize = New Size(360, 290)
        Items = {New CheckBox With {.Text = "3-1 测定乳酸"},
                 New CheckBox With {.Text = "3-2 应用抗菌药物前留取血培养"},
                 New CheckBox With {.Text = "3-3 广谱抗菌药物"},
                 New CheckBox With {.Text = "3-4 低血压或乳酸≥4mmol/L时晶体液30ml/kg"},
                 New CheckBox With {.Text = "6-1 血管活性药物（MAP<65mmHg）"},
                 New CheckBox With {.Text = "6-2 CVP监测"},
                 New CheckBox With {.Text = "6-3 ScVO2或SVO2监测"}}
        For i As Integer = 0 To 6
            Items(i).Location = New Point(20, 15 + i * 30)
            Items(i).AutoSize = True
            Controls.Add(Items(i))
        Next
        Dim QdButton As New Button With {.Text = "确定", .Location = New Point(140, 240)}
        AddHandler QdButton.Click, AddressOf QdButton_Click
        Controls.Add(QdButton)
    End Sub

    Private Sub QdButton_Click(sender As Object, e As EventArgs)
        Dim bundles = {数据录入.bundle1, 数据录入.bundle2, 数据录入.bundle3, 数据录入.bundle4, 数据录入.bundle5, 数据录入.bundle6, 数据录入.bundle7}
        For i As Integer = 0 To 6
            bundles(i).Checked = Items(i).Checked
        Next
        数据录入.CheckBox11.Checked = Items.Take(4).All(Function(c) c.Checked)
        数据录入.CheckBox12.Checked = Items.All(Function(c) c.Checked)
        Me.Close()
    End Sub
End Class
End Namespace
