' Stand-in for the SunnyUI control library (namespace Sunny.UI): its pages, forms, main frame and dialogs,
' built on Windows Forms. A dialog is a modal form that returns the user's answer; a tip is a small
' window that closes itself after its delay.
Namespace Global.Sunny.UI

    Public Class UILocalize
        Public Shared InfoTitle As String = "提示"
        Public Shared SystemProcessing As String = "系统正在处理中，请稍候..."
    End Class

    Public Class UIMessageDialog
        ''' <summary>Shows the message modally; True when the user answers OK.</summary>
        Public Shared Function ShowMessageDialog(message As String, title As String, showCancelButton As Boolean, style As UIStyle, Optional showMask As Boolean = False) As Boolean
            ' The style and showMask arguments are not used here. The dialog is a plain Windows
            ' Forms form. SunnyUI colours its dialog by style and, with showMask, covers the form
            ' behind it with a mask.
            Using f As New Form With {.Text = title, .Name = "UIMessageForm", .StartPosition = FormStartPosition.CenterScreen,
                                      .FormBorderStyle = FormBorderStyle.FixedDialog, .MinimizeBox = False, .MaximizeBox = False,
                                      .ShowInTaskbar = False, .ClientSize = New Size(380, 160)}
                f.Controls.Add(New Label With {.Name = "Message", .Text = message, .Location = New Point(12, 12), .Size = New Size(356, 100)})
                Dim ok As New UIButton With {.Name = "OK", .Text = "确定", .DialogResult = DialogResult.OK, .Location = New Point(200, 122)}
                f.Controls.Add(ok)
                f.AcceptButton = ok
                If showCancelButton Then
                    Dim cancel As New UIButton With {.Name = "Cancel", .Text = "取消", .DialogResult = DialogResult.Cancel, .Location = New Point(290, 122)}
                    f.Controls.Add(cancel)
                    f.CancelButton = cancel
                End If
                Return f.ShowDialog() = DialogResult.OK
            End Using
        End Function

        Friend Shared Sub ShowTip(message As String, delay As Integer)
            Dim f As New Form With {.Name = "UITip", .Text = message, .FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False,
                                    .StartPosition = FormStartPosition.CenterScreen, .ClientSize = New Size(300, 40), .TopMost = True}
            f.Controls.Add(New Label With {.Text = message, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
            Dim t As New Timer With {.Interval = Math.Max(delay, 1)}
            AddHandler t.Tick, Sub()
                                   t.Dispose()
                                   f.Close()
                               End Sub
            f.Show()
            t.Start()
        End Sub
    End Class

    ''' <summary>The dialogs that pages and forms share.</summary>
    Public Module UIDialogs
        Private waitForm As Form

        Friend Sub ShowWaitForm(desc As String)
            HideWaitForm()
            waitForm = New Form With {.Name = "UIWaitForm", .Text = desc, .FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False,
                                      .StartPosition = FormStartPosition.CenterScreen, .ClientSize = New Size(300, 60)}
            waitForm.Controls.Add(New Label With {.Text = desc, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
            waitForm.Show()
            waitForm.Refresh()
        End Sub

        Friend Sub SetWaitFormDescription(desc As String)
            If waitForm IsNot Nothing Then waitForm.Controls(0).Text = desc : waitForm.Refresh()
        End Sub

        Friend Sub HideWaitForm()
            If waitForm IsNot Nothing Then waitForm.Close() : waitForm = Nothing
        End Sub
    End Module

    Public Class UIForm
        Inherits Form
        Public Property Style As UIStyle

        ''' <summary>Kept, not applied: the designers' sizes stay as drawn whatever font stands in for theirs.</summary>
        Public Shadows Property AutoScaleMode As AutoScaleMode

        Public Sub ShowWarningDialog(msg As String, Optional showMask As Boolean = False)
            UIMessageDialog.ShowMessageDialog(msg, "警告", False, Style, showMask)
        End Sub

        Public Sub ShowErrorDialog(msg As String, Optional showMask As Boolean = False)
            UIMessageDialog.ShowMessageDialog(msg, "错误", False, Style, showMask)
        End Sub

        Public Function ShowAskDialog(msg As String, Optional showMask As Boolean = False) As Boolean
            Return UIMessageDialog.ShowMessageDialog(msg, "询问", True, Style, showMask)
        End Function

        ''' <summary>
        ''' The floating argument is not used, and a success tip looks the same as a warning tip.
        ''' Both go through ShowTip. In SunnyUI each kind of tip has its own colour.
        ''' </summary>
        Public Sub ShowSuccessTip(msg As String, Optional delay As Integer = 1000, Optional floating As Boolean = True)
            UIMessageDialog.ShowTip(msg, delay)
        End Sub

        Public Sub ShowWarningTip(msg As String, Optional delay As Integer = 1000, Optional floating As Boolean = True)
            UIMessageDialog.ShowTip(msg, delay)
        End Sub

        Public Sub ShowWaitForm(Optional desc As String = "")
            UIDialogs.ShowWaitForm(desc)
        End Sub

        Public Sub SetWaitFormDescription(desc As String)
            UIDialogs.SetWaitFormDescription(desc)
        End Sub

        Public Sub HideWaitForm()
            UIDialogs.HideWaitForm()
        End Sub
    End Class

    ''' <summary>A page that the main frame hosts in its tab control; it raises Initialize each time it is shown there.</summary>
    Public Class UIPage
        Inherits UIForm
        Public Event Initialize(sender As Object, e As EventArgs)

        Friend Sub RaiseInitialize()
            RaiseEvent Initialize(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The navigation bar of the main frame: clicking a node shows the page set for it; a node with children opens their menu.</summary>
    Public Class UINavBar
        Inherits Panel
        Private ReadOnly tree As New TreeView
        Private ReadOnly pageIndex As New Dictionary(Of TreeNode, Integer)
        Private ReadOnly bar As New FlowLayoutPanel With {.Dock = DockStyle.Right, .AutoSize = True, .WrapContents = False}
        Public Property TabControl As TabControl
        Public Property NodeInterval As Integer
        Public Property NodeSize As Size = New Size(100, 45)
        Friend Frame As UIHeaderMainFrame

        Public Sub New()
            Dock = DockStyle.Top
            Controls.Add(bar)
        End Sub

        Public ReadOnly Property Nodes As TreeNodeCollection
            Get
                Return tree.Nodes
            End Get
        End Property

        Public Sub SetNodePageIndex(node As TreeNode, index As Integer)
            pageIndex(node) = index
        End Sub

        ''' <summary>Shows the page of the node, as a click on it does.</summary>
        Public Sub ClickNode(node As TreeNode)
            If pageIndex.ContainsKey(node) Then Frame.SelectPage(pageIndex(node))
        End Sub

        Private selected As Integer

        Public Property SelectedIndex As Integer
            Get
                Return selected
            End Get
            Set(value As Integer)
                selected = value
                ClickNode(Nodes(value))
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            bar.Controls.Clear()
            For Each node As TreeNode In Nodes
                Dim n = node
                Dim b As New Button With {.Text = n.Text, .Size = NodeSize, .FlatStyle = FlatStyle.Flat, .Tag = n}
                If n.Nodes.Count = 0 Then
                    AddHandler b.Click, Sub() ClickNode(n)
                Else
                    Dim menu As New ContextMenuStrip
                    AddItems(menu.Items, n.Nodes)
                    AddHandler b.Click, Sub() menu.Show(b, 0, b.Height)
                End If
                bar.Controls.Add(b)
            Next
        End Sub

        Private Sub AddItems(items As ToolStripItemCollection, nodes As TreeNodeCollection)
            For Each node As TreeNode In nodes
                Dim n = node
                Dim item As New ToolStripMenuItem(n.Text)
                If n.Nodes.Count = 0 Then AddHandler item.Click, Sub() ClickNode(n) Else AddItems(item.DropDownItems, n.Nodes)
                items.Add(item)
            Next
        End Sub
    End Class

    ''' <summary>A main window with a navigation bar on top and its pages in a tab control below.</summary>
    Public Class UIHeaderMainFrame
        Inherits UIForm
        Public ReadOnly Header As New UINavBar
        Public ReadOnly MainTabControl As New UITabControl With {.Dock = DockStyle.Fill, .Appearance = TabAppearance.FlatButtons, .ItemSize = New Size(0, 1), .SizeMode = TabSizeMode.Fixed}
        Private ReadOnly pages As New Dictionary(Of Integer, TabPage)

        Public Sub New()
            Header.Frame = Me
            Controls.Add(MainTabControl)
            Controls.Add(Header)
        End Sub

        Public Sub AddPage(page As UIPage, index As Integer)
            page.TopLevel = False
            page.FormBorderStyle = FormBorderStyle.None
            page.Dock = DockStyle.Fill
            Dim tab As New TabPage(page.Text)
            tab.Controls.Add(page)
            MainTabControl.TabPages.Add(tab)
            pages(index) = tab
        End Sub

        ''' <summary>Shows the page of the index; a page loads when it is first shown.</summary>
        Friend Sub SelectPage(index As Integer)
            Dim tab = pages(index)
            MainTabControl.SelectedTab = tab
            Dim page = DirectCast(tab.Controls(0), UIPage)
            page.Show()
            page.RaiseInitialize()
        End Sub
    End Class

End Namespace
