Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's forms in tests: answers its message dialogs, reads its tips, and gives each test a fresh database.</summary>
Public Module Ui
    ''' <summary>Runs act; every message dialog that opens meanwhile is answered OK when yes, else Cancel. Returns the dialogs' messages.</summary>
    Public Function Answering(yes As Boolean, act As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 20}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Name = "UIMessageForm" AndAlso f.Visible AndAlso f.Tag Is Nothing Then
                                       f.Tag = "answered"
                                       seen.Add(f.Controls("Message").Text)
                                       f.DialogResult = If(yes OrElse f.Controls("Cancel") Is Nothing, DialogResult.OK, DialogResult.Cancel)
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>The texts of the tips now open.</summary>
    Public Function Tips() As List(Of String)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Name = "UITip").Select(Function(f) f.Text).ToList()
    End Function

    ''' <summary>Saves name as the hospital through 主页's 保存, as a user does. Returns the name it replaced.</summary>
    Public Function SaveHospital(name As String) As String
        Using home As New Home
            home.Show()
            Dim box = home.Controls.Find("YyTB", True)(0)
            SaveHospital = box.Text
            box.Text = name
            CType(home.Controls.Find("BcButton", True)(0), Button).PerformClick()
        End Using
    End Function

    ''' <summary>Gives the program a database made anew from its schema, and signs in as the given user.</summary>
    Public Sub FreshDb(Optional user As String = "admin", Optional role As String = "管理员")
        Dim db = Path.Combine(Application.StartupPath, "database", "icu.mdb")
        Dim pristine = db & ".pristine"
        If Not File.Exists(pristine) Then File.Copy(db, pristine)
        File.Copy(pristine, db, True)
        getYhmQx.yhm = user
        getYhmQx.qx = role
    End Sub
End Module

''' <summary>A test that drives the program's main frame, signed in on a fresh database.</summary>
Public MustInherit Class FrameTest
    Implements IDisposable

    Protected ReadOnly frame As FHeaderMain

    Public Sub New()
        Ui.FreshDb()
        frame = New FHeaderMain
        frame.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frame.Close()
    End Sub

    ''' <summary>The control of that name on the parent, at any depth.</summary>
    Protected Shared Function C(parent As Control, name As String) As Object
        Return parent.Controls.Find(name, True)(0)
    End Function

    ''' <summary>A click on a cell of the row, as the user gives it.</summary>
    Protected Shared Sub ClickRow(grid As DataGridView, i As Integer)
        grid.Rows(i).Selected = True
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, i)})
    End Sub

    Protected Shared Function Texts(parent As Control, ParamArray names() As String) As String()
        Return names.Select(Function(n) CStr(C(parent, n).Text)).ToArray()
    End Function
End Class
