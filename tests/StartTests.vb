Imports System.Reflection

''' <summary>
''' The start: Program.Main runs 登录, then FHeaderMain with its pages; 个人 changes the password;
''' the hospital name set on 主页 reaches the score pages.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Every test starts from a copy of the pristine database, signed in as admin with role 管理员.
    ''' xUnit builds a new instance for each test, so this reset runs before every Fact.
    ''' </summary>
    Public Sub New()
        Ui.FreshDb()
    End Sub

    ''' <summary>
    ''' Searches all depths by name and takes the first match. It throws when no control has that
    ''' name, or when the match is not a T.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Function Open(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
    End Function

    ''' <summary>Runs act while a timer calls look every 50 ms (never inside itself).</summary>
    Private Shared Sub Meanwhile(look As Action, act As Action)
        ' look can open modal dialogs whose message loops keep raising Tick. busy makes those
        ' nested ticks return at once instead of starting look again inside itself.
        Dim busy = False
        ' A Forms timer ticks on the UI thread only while a message loop runs, and the windows
        ' that act shows supply that loop.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If busy Then Return
                               busy = True
                               look()
                               busy = False
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
        End Try
    End Sub

    ''' <summary>Program.Main, as the program starts; look drives its windows meanwhile.</summary>
    Private Shared Sub RunMain(look As Action)
        ' Main runs on this thread while look ticks. look has to close the frame or cancel the
        ' login so that Main can return and the test can end.
        Meanwhile(look, Sub() GetType(FHeaderMain).Assembly.EntryPoint.Invoke(Nothing, Nothing))
    End Sub

    Private Shared Sub SignIn(login As 登录, user As String, password As String)
        Find(Of TextBox)(login, "YhmTB").Text = user
        Find(Of TextBox)(login, "MmTB").Text = password
        Find(Of Button)(login, "DlButton").PerformClick()
    End Sub

    <Fact>
    Public Sub TheFirstAccountSignsInAndOpensTheFrame()
        ' The constructor signed in as admin. Clearing both fields means the last two assertions
        ' pass only if signing in sets them again.
        getYhmQx.yhm = Nothing
        getYhmQx.qx = Nothing
        Dim caption As String = Nothing, user As String = Nothing
        ' Each tick signs in if the login window is visible. Once the frame shows, it records the
        ' caption and the user link's text, then closes the frame so Main can return.
        RunMain(Sub()
                    Dim login = Open(Of 登录)()
                    If login IsNot Nothing Then SignIn(login, "admin", "admin")
                    Dim frame = Open(Of FHeaderMain)()
                    If frame IsNot Nothing Then
                        caption = frame.Text
                        user = Find(Of LinkLabel)(frame.Header, "YhmLL").Text
                        frame.Close()
                    End If
                End Sub)
        Assert.Equal("ICU质控软件", caption)
        Assert.Equal("admin（管理员）", user)
        Assert.Equal("admin", getYhmQx.yhm)
        Assert.Equal("管理员", getYhmQx.qx)
    End Sub

    <Fact>
    Public Sub CancelEndsTheProgramWithoutTheFrame()
        Dim frameOpened = False
        RunMain(Sub()
                    Dim login = Open(Of 登录)()
                    If login IsNot Nothing Then Find(Of Button)(login, "QxButton").PerformClick()
                    Dim frame = Open(Of FHeaderMain)()
                    If frame IsNot Nothing Then
                        frameOpened = True
                        frame.Close()
                    End If
                End Sub)
        Assert.False(frameOpened)
    End Sub

    <Fact>
    Public Sub WrongOrEmptyEntryIsRefused()
        getYhmQx.yhm = Nothing
        Using login As New 登录
            login.Show()
            ' Answering clicks OK on each message dialog and returns their texts, so each attempt
            ' must raise exactly the one message given.
            Assert.Equal({"用户名或密码错误"}, Ui.Answering(True, Sub() SignIn(login, "admin", "wrong")))
            Assert.Equal({"请输入用户名和密码"}, Ui.Answering(True, Sub() SignIn(login, "admin", "")))
            Assert.True(login.Visible)
            Assert.NotEqual(DialogResult.OK, login.DialogResult)
            Assert.Null(getYhmQx.yhm)
        End Using
    End Sub

    ''' <summary>
    ''' 个人 is opened from the frame's user link twice: the first time changes the password, the second
    ''' (the same dialog, shown again) refuses a wrong old password. Then only the new password signs in.
    ''' </summary>
    <Fact>
    Public Sub PersonalChangesThePasswordAndTheNewOneSignsIn()
        Using frame As New FHeaderMain
            frame.Show()
            Dim link = Find(Of LinkLabel)(frame.Header, "YhmLL")
            ' The protected Control.OnClick is invoked by reflection to raise the link's Click, as
            ' a user's click would.
            Dim clickLink = Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {EventArgs.Empty})
            Dim messages As List(Of String) = Nothing
            Dim shownEmpty As New List(Of Boolean)
            ' On each tick, any visible 个人 dialog gets old password admin and new n3w. XgButton is
            ' clicked with dialogs answered OK, and the dialog is closed if it is still open. Both
            ' openings use the same input, so the second must fail.
            Meanwhile(Sub()
                          Dim dialog = Open(Of 个人)()
                          If dialog Is Nothing Then Return
                          shownEmpty.Add(Find(Of TextBox)(dialog, "YmmTB").Text = "")
                          Find(Of TextBox)(dialog, "YmmTB").Text = "admin"
                          Find(Of TextBox)(dialog, "XmmTB").Text = "n3w"
                          messages = Ui.Answering(True, Sub() Find(Of Button)(dialog, "XgButton").PerformClick())
                          If dialog.Visible Then dialog.Close()
                      End Sub,
                      Sub()
                          clickLink()
                          ' An empty list rather than Nothing proves the dialog was driven and
                          ' that the change raised no message dialog.
                          Assert.Empty(messages)
                          Assert.Contains("密码修改成功", Ui.Tips())
                          clickLink()
                          ' The password is now n3w, so the same input is refused with one
                          ' message.
                          Assert.Equal({"原密码错误"}, messages)
                      End Sub)
            Assert.Equal({True, True}, shownEmpty)
        End Using
        Using login As New 登录
            login.Show()
            ' A new login checks that the change was stored: admin is refused, and n3w sets
            ' DialogResult to OK.
            Assert.Equal({"用户名或密码错误"}, Ui.Answering(True, Sub() SignIn(login, "admin", "admin")))
            SignIn(login, "admin", "n3w")
            Assert.Equal(DialogResult.OK, login.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub HospitalNameSetOnHomeShowsOnScorePagesOpenedAfterwards()
        ' SaveHospital saves through Home's button and returns the earlier name. Finally writes
        ' that name back, so later tests see it unchanged.
        Dim before = Ui.SaveHospital("测试市人民医院")
        Try
            Using sofa As New SOFA
                sofa.Show()
                Assert.Equal("测试市人民医院", Find(Of TextBox)(sofa, "YyTB").Text)
            End Using
        Finally
            Ui.SaveHospital(before)
        End Try
    End Sub

    <Fact>
    Public Sub EveryMenuNodeOpensItsPage()
        Dim pages = New Dictionary(Of String, String) From {
            {"主页", "Home"}, {"录入", "录入"}, {"查询", "查询"}, {"字典", "字典"}, {"APACHE II", "APACHE"}, {"SOFA", "SOFA"},
            {"Caprini", "Caprini"}, {"Padua", "Padua"}, {"出血评估", "CXWXYS"}, {"Wells", "Wells"}, {"镇痛镇静", "镇痛镇静"},
            {"意识评估", "意识评估"}, {"NUTRIC", "NUTRIC"}, {"帮助", "帮助"}}
        Dim leaves As New List(Of TreeNode)
        ' The lambda is declared with its type so it can call itself. It walks the tree depth
        ' first and keeps only nodes without children.
        Dim collect As Action(Of TreeNodeCollection) = Sub(nodes)
                                                           For Each n As TreeNode In nodes
                                                               If n.Nodes.Count = 0 Then leaves.Add(n) Else collect(n.Nodes)
                                                           Next
                                                       End Sub
        Using frame As New FHeaderMain
            frame.Show()
            collect(frame.Header.Nodes)
            ' Both sides are sorted, so order is ignored, but a missing, extra or repeated leaf
            ' fails.
            Assert.Equal(pages.Keys.OrderBy(Function(k) k), leaves.Select(Function(n) n.Text).OrderBy(Function(k) k))
            ' 查询's backup prompt (there is no backup) is answered Cancel.
            Ui.Answering(False, Sub()
                                    For Each node In leaves
                                        frame.Header.ClickNode(node)
                                        Assert.Equal(pages(node.Text), frame.MainTabControl.SelectedTab.Controls(0).GetType().Name)
                                    Next
                                End Sub)
        End Using
    End Sub

End Class
