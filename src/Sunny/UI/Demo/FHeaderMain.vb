' Builds the main window around a header menu. The constructor registers each page under a numeric
' index, binds header menu nodes (nested ones included) to those indices, and selects the first
' page. On load, the window title is taken from a separate Home instance.
Namespace Sunny.UI.Demo
Public Class FHeaderMain
    Inherits UIHeaderMainFrame
    ''' <summary>
    ''' Built once with this form as its argument and reused for every click on the user label.
    ''' </summary>
    Dim 个人 As New 个人(Me)
    Sub New()
        InitializeComponent()
        Header.TabControl = MainTabControl
        AddPage(New Home, 1001)
        AddPage(New 录入, 1002)
        AddPage(New 查询, 1003)
        AddPage(New 字典, 1004)
        AddPage(New APACHE(), 1005)
        AddPage(New SOFA(), 1006)
        AddPage(New NUTRIC(), 1007)
        AddPage(New Caprini(), 1008)
        AddPage(New Padua(), 1009)
        AddPage(New CXWXYS(), 1010)
        AddPage(New Wells(), 1011)
        AddPage(New 镇痛镇静(), 1012)
        AddPage(New 意识评估(), 1013)
        AddPage(New 帮助, 1020)
        ' Node paths follow the header tree's layout. Nodes(4).Nodes(2).Nodes(0) is the first
        ' child of the third child of the fifth top-level node.
        Header.SetNodePageIndex(Header.Nodes(0), 1001)
        Header.SetNodePageIndex(Header.Nodes(1), 1002)
        Header.SetNodePageIndex(Header.Nodes(2), 1003)
        Header.SetNodePageIndex(Header.Nodes(3), 1004)
        Header.SetNodePageIndex(Header.Nodes(4).Nodes(0), 1005)
        Header.SetNodePageIndex(Header.Nodes(4).Nodes(1), 1006)
        Header.SetNodePageIndex(Header.Nodes(4).Nodes(2).Nodes(0), 1008)
        Header.SetNodePageIndex(Header.Nodes(4).Nodes(2).Nodes(1), 1009)
        Header.SetNodePageIndex(Header.Nodes(4).Nodes(2).Nodes(2), 1010)
        Header.SetNodePageIndex(Header.Nodes(4).Nodes(2).Nodes(3), 1011)
        Header.SetNodePageIndex(Header.Nodes(4).Nodes(3), 1012)
        Header.SetNodePageIndex(Header.Nodes(4).Nodes(4), 1013)
        Header.SetNodePageIndex(Header.Nodes(4).Nodes(5), 1007)
        Header.SetNodePageIndex(Header.Nodes(5), 1020)
        Header.SelectedIndex = 0
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        YhmLL.Text = yhm & "（" & qx & "）"
        ' This is a new Home, not the instance added as a page, so the title reflects this
        ' instance's control values.
        Dim A As New Home
        ' Unchecked gives BTLB's text alone, while checked appends "  —  " and YyTB's text.
        If Not A.BBCheckBox.Checked Then
            Me.Text = A.BTLB.Text
        Else
            Me.Text = A.BTLB.Text & "  —  " & A.YyTB.Text
        End If

    End Sub

    Private Sub UiLinkLabel1_Click(sender As Object, e As EventArgs) Handles YhmLL.Click
        个人.ShowDialog()
    End Sub

End Class
End Namespace
