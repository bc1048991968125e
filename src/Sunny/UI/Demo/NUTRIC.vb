' Scores a patient from six inputs (age, two severity values, comorbidity count, days and an IL6
' value), stores the record in the NUTRIC评分 table, prints it or hands the total back to the 录入
' form. Each input's TextChanged handler turns its raw value into points in a matching FZ box,
' keeps those points in a field, and calls Sum, which adds all six fields into zfTB. The
' comorbidity count in Z4TB comes from the 28 checkboxes Hbz1CB to Hbz28CB, or is forced to 0 by
' Hbz0CB. A spreadsheet template is loaded from resources when the page loads, and the print
' button fills its cells.
Imports Sunny.UI.Demo.Forms
Namespace Sunny.UI.Demo
Public Class NUTRIC
    Inherits UIPage
    ''' <summary>
    ''' Set only by the constructor that takes a form; FhButton_Click writes the total into it, so
    ''' that button needs a page built that way.
    ''' </summary>
    Private 录入 As 录入
    ''' <summary>
    ''' Lookup dialogs are built once with this page as owner and reused on every button click.
    ''' </summary>
    Private A3 As New Sunny.UI.Demo.Forms.A3(Me)
    Private S2 As New Sunny.UI.Demo.Forms.S2(Me)
    Private NUTRIC2 As New Sunny.UI.Demo.Forms.NUTRIC2(Me)
    Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub
    Sub New(ByVal form As 录入)

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        录入 = form

    End Sub
    ''' <summary>
    ''' Loads the print template from the embedded resource through a MemoryStream in Excel 2007
    ''' format, so DyButton_Click has cells to fill.
    ''' </summary>
    Private Sub FrmAddClass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PgrqDTP.Value = Now
        zfTB.Text = ""
        XbCB.SelectedIndex = 0
        ' A fresh Home instance supplies the hospital name and the registration checkbox state; no
        ' open Home window is consulted.
        Dim ss As New Home
        YyTB.Text = ss.YyTB.Text
        zfTB.ForeColor = Color.Blue
        Using RPmemorystream As New IO.MemoryStream(My.Resources.NUTRIC)
            Grid.Load(RPmemorystream, unvell.ReoGrid.IO.FileFormat.Excel2007)
        End Using
        ' When that checkbox is unchecked, the red label is shown.
        If ss.BBCheckBox.Checked = False Then
            SybLB.Visible = True
            SybLB.ForeColor = Color.Red
        End If

    End Sub
    ''' <summary>
    ''' Makes the grid read-only and returns every row of the score table.
    ''' </summary>
    Function LoadClass2() As DataTable
        DGV1.ReadOnly = True
        Dim strSQL As String = "SELECT * FROM NUTRIC评分"
        Dim dt As DataTable = DBOperate(strSQL)
        Return dt
    End Function
    Dim nl As Double
    ''' <summary>
    ''' Val reads leading digits and gives 0 for empty or non-numeric text, so a cleared box scores
    ''' 0. Age 62 falls in the 50 to 74.x band and scores 1.
    ''' </summary>
    Private Sub NlTB_TextChanged(sender As Object, e As EventArgs) Handles NlTB.TextChanged
        nl = Val(NlTB.Text)
        If nl < 50 Then
            nl = 0
        ElseIf nl >= 50 And nl < 75 Then
            nl = 1
        Else
            nl = 2
        End If
        ' The age also appears as the first score row's value, and this copy is what the save
        ' check tests as Z1TB.
        Z1TB.Text = NlTB.Text
        FZ1TB.Text = nl
        Sum()
    End Sub
    Dim A As Double
    ''' <summary>
    ''' Bands are below 15 for 0, 15 to under 20 for 1, 20 to under 28 for 2, and 28 or more for 3,
    ''' so 18 gives 1.
    ''' </summary>
    Private Sub Z2TB_TextChanged(sender As Object, e As EventArgs) Handles Z2TB.TextChanged
        A = Val(Z2TB.Text)
        If A < 15 Then
            A = 0
        ElseIf A >= 15 And A < 20 Then
            A = 1
        ElseIf A >= 20 And A < 28 Then
            A = 2
        Else
            A = 3
        End If
        FZ2TB.Text = A
        Sum()
    End Sub
    ''' <summary>
    ''' Passes the admission number to the dialog and presses its query button before showing it, so
    ''' it opens already filtered.
    ''' </summary>
    Private Sub C1Button_Click(sender As Object, e As EventArgs) Handles C1Button.Click
        A3.ZyhTB.Text = ZyhTB.Text
        A3.CxButton.PerformClick()
        A3.ShowDialog()
    End Sub
    Dim S As Double
    ''' <summary>
    ''' Below 6 scores 0, 6 to under 10 scores 1, and 10 or more scores 2, so 7 gives 1.
    ''' </summary>
    Private Sub Z3TB_TextChanged(sender As Object, e As EventArgs) Handles Z3TB.TextChanged
        S = Val(Z3TB.Text)
        If S < 6 Then
            S = 0
        ElseIf S >= 6 And S < 10 Then
            S = 1
        Else
            S = 2
        End If
        FZ3TB.Text = S
        Sum()
    End Sub
    Private Sub C2Button_Click(sender As Object, e As EventArgs) Handles C2Button.Click
        S2.ZyhTB.Text = ZyhTB.Text
        S2.CxButton.PerformClick()
        S2.ShowDialog()
    End Sub
    Dim N As Double
    ''' <summary>
    ''' Z4TB is filled by the checkbox handlers rather than typed. Two or more comorbidities score
    ''' 1, so a count of 3 scores 1.
    ''' </summary>
    Private Sub Z4TB_TextChanged(sender As Object, e As EventArgs) Handles Z4TB.TextChanged
        N = Val(Z4TB.Text)
        If N < 2 Then
            N = 0
        Else
            N = 1
        End If
        FZ4TB.Text = N
        Sum()
    End Sub
    ''' <summary>
    ''' Checking the no-comorbidity box writes 0 first. Each following uncheck fires the shared
    ''' checkbox handler, which recounts to 0. Unchecking it clears Z4TB, and Val("") then scores 0.
    ''' </summary>
    Private Sub Hbz0CB_CheckedChanged(sender As Object, value As Boolean) Handles Hbz0CB.ValueChanged
        If Hbz0CB.Checked = True Then
            Z4TB.Text = 0
            Hbz1CB.Enabled = False
            Hbz2CB.Enabled = False
            Hbz3CB.Enabled = False
            Hbz4CB.Enabled = False
            Hbz5CB.Enabled = False
            Hbz6CB.Enabled = False
            Hbz7CB.Enabled = False
            Hbz8CB.Enabled = False
            Hbz9CB.Enabled = False
            Hbz10CB.Enabled = False
            Hbz11CB.Enabled = False
            Hbz12CB.Enabled = False
            Hbz13CB.Enabled = False
            Hbz14CB.Enabled = False
            Hbz15CB.Enabled = False
            Hbz16CB.Enabled = False
            Hbz17CB.Enabled = False
            Hbz18CB.Enabled = False
            Hbz19CB.Enabled = False
            Hbz20CB.Enabled = False
            Hbz21CB.Enabled = False
            Hbz22CB.Enabled = False
            Hbz23CB.Enabled = False
            Hbz24CB.Enabled = False
            Hbz25CB.Enabled = False
            Hbz26CB.Enabled = False
            Hbz27CB.Enabled = False
            Hbz28CB.Enabled = False
            Hbz1CB.Checked = False
            Hbz2CB.Checked = False
            Hbz3CB.Checked = False
            Hbz4CB.Checked = False
            Hbz5CB.Checked = False
            Hbz6CB.Checked = False
            Hbz7CB.Checked = False
            Hbz8CB.Checked = False
            Hbz9CB.Checked = False
            Hbz10CB.Checked = False
            Hbz11CB.Checked = False
            Hbz12CB.Checked = False
            Hbz13CB.Checked = False
            Hbz14CB.Checked = False
            Hbz15CB.Checked = False
            Hbz16CB.Checked = False
            Hbz17CB.Checked = False
            Hbz18CB.Checked = False
            Hbz19CB.Checked = False
            Hbz20CB.Checked = False
            Hbz21CB.Checked = False
            Hbz22CB.Checked = False
            Hbz23CB.Checked = False
            Hbz24CB.Checked = False
            Hbz25CB.Checked = False
            Hbz26CB.Checked = False
            Hbz27CB.Checked = False
            Hbz28CB.Checked = False
        Else
            Z4TB.Text = ""
            Hbz1CB.Enabled = True
            Hbz2CB.Enabled = True
            Hbz3CB.Enabled = True
            Hbz4CB.Enabled = True
            Hbz5CB.Enabled = True
            Hbz6CB.Enabled = True
            Hbz7CB.Enabled = True
            Hbz8CB.Enabled = True
            Hbz9CB.Enabled = True
            Hbz10CB.Enabled = True
            Hbz11CB.Enabled = True
            Hbz12CB.Enabled = True
            Hbz13CB.Enabled = True
            Hbz14CB.Enabled = True
            Hbz15CB.Enabled = True
            Hbz16CB.Enabled = True
            Hbz17CB.Enabled = True
            Hbz18CB.Enabled = True
            Hbz19CB.Enabled = True
            Hbz20CB.Enabled = True
            Hbz21CB.Enabled = True
            Hbz22CB.Enabled = True
            Hbz23CB.Enabled = True
            Hbz24CB.Enabled = True
            Hbz25CB.Enabled = True
            Hbz26CB.Enabled = True
            Hbz27CB.Enabled = True
            Hbz28CB.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' One handler serves all 28 boxes and recounts them all on each change instead of adding or
    ''' subtracting, so the count stays right whatever order boxes change in.
    ''' </summary>
    Private Sub Hbz1CB_CheckedChanged(sender As Object, value As Boolean) Handles Hbz1CB.ValueChanged, Hbz2CB.ValueChanged, Hbz3CB.ValueChanged, Hbz4CB.ValueChanged, Hbz5CB.ValueChanged, Hbz6CB.ValueChanged, Hbz7CB.ValueChanged, Hbz8CB.ValueChanged, Hbz9CB.ValueChanged, Hbz10CB.ValueChanged, Hbz11CB.ValueChanged, Hbz12CB.ValueChanged, Hbz13CB.ValueChanged, Hbz14CB.ValueChanged, Hbz15CB.ValueChanged, Hbz16CB.ValueChanged, Hbz17CB.ValueChanged, Hbz18CB.ValueChanged, Hbz19CB.ValueChanged, Hbz20CB.ValueChanged, Hbz21CB.ValueChanged, Hbz22CB.ValueChanged, Hbz23CB.ValueChanged, Hbz24CB.ValueChanged, Hbz25CB.ValueChanged, Hbz26CB.ValueChanged, Hbz27CB.ValueChanged, Hbz28CB.ValueChanged
        Dim arrCB = {Hbz1CB, Hbz2CB, Hbz3CB, Hbz4CB, Hbz5CB, Hbz6CB, Hbz7CB, Hbz8CB, Hbz9CB, Hbz10CB, Hbz11CB, Hbz12CB, Hbz13CB, Hbz14CB, Hbz15CB, Hbz16CB, Hbz17CB, Hbz18CB,
            Hbz19CB, Hbz20CB, Hbz21CB, Hbz22CB, Hbz23CB, Hbz24CB, Hbz25CB, Hbz26CB, Hbz27CB, Hbz28CB}
        Dim sum2 As Integer
        For i As Integer = 0 To 27
            If arrCB(i).Checked = True Then
                sum2 += 1
            End If
        Next
        Z4TB.Text = sum2

    End Sub

    Dim D As Double
    ''' <summary>
    ''' Any value of 1 or more scores 1, so 0.5 scores 0.
    ''' </summary>
    Private Sub Z5TB_TextChanged(sender As Object, e As EventArgs) Handles Z5TB.TextChanged
        D = Val(Z5TB.Text)
        If D < 1 Then
            D = 0
        Else
            D = 1
        End If
        FZ5TB.Text = D
        Sum()
    End Sub


    Dim IL6 As Double
    ''' <summary>
    ''' 400 or more scores 1, so 450 scores 1. This is the only input the save check lets stay
    ''' empty.
    ''' </summary>
    Private Sub Z6TB_TextChanged(sender As Object, e As EventArgs) Handles Z6TB.TextChanged
        IL6 = Val(Z6TB.Text)
        If IL6 < 400 Then
            IL6 = 0
        Else
            IL6 = 1
        End If
        FZ6TB.Text = IL6
        Sum()
    End Sub
    Dim Z As Double
    ''' <summary>
    ''' Each handler updates its own field before calling this, and fields start at 0, so the total
    ''' counts untouched inputs as 0. Example: 1+1+1+1+0+1 gives 5. The highest possible total is
    ''' 2+3+2+1+1+1 = 10.
    ''' </summary>
    Private Sub Sum()
        Z = nl + A + S + N + D + IL6
        zfTB.Text = Z
    End Sub

    ''' <summary>
    ''' Lets through digits, backspace (Chr(8)), one decimal point and a leading minus sign. The
    ''' minus is accepted only while the box is empty.
    ''' </summary>
    Private Sub NlTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles NlTB.KeyPress, Z2TB.KeyPress, Z3TB.KeyPress, Z5TB.KeyPress, Z6TB.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = Chr(8) Then
            ' A second point is refused by checking whether the text already holds one.
            If e.KeyChar = "." And InStr(CType(sender, TextBox).Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            If e.KeyChar = "-" And CType(sender, TextBox).Text = "" Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub NUTRIC_Initialize(sender As Object, e As EventArgs) Handles Me.Initialize

    End Sub
    Private Sub BcButton_Click(sender As Object, e As EventArgs) Handles BcButton.Click
        ' The first message appears only when both name and admission number are empty; one of
        ' them is enough to go on.
        If XmTB.Text = "" And ZyhTB.Text = "" Then
            UIMessageDialog.ShowMessageDialog("请输入姓名、住院号!", UILocalize.InfoTitle, False, Me.Style, True)
        ElseIf Z1TB.Text = "" Or Z2TB.Text = "" Or Z3TB.Text = "" Or Z4TB.Text = "" Or Z5TB.Text = "" Then '除了IL6，其他均为必填项
            UIMessageDialog.ShowMessageDialog("未评分或评分不完整，IL6非必填项，其他变量为必填项，请先进行评分，否则无法保存/更新!", UILocalize.InfoTitle, False, Me.Style, True)
        Else
            ' Saving runs only while the button reads 保存.
            If BcButton.Text = "保存" Then
                ' The timestamp goes down to ten-thousandths of a second. It becomes the record's
                ' 时间戳 key, which Yanzheng checks for duplicates.
                Dim timeId As String = "NUTRIC" & Now.ToString("yyyyMMddHHmmssffff")
                Yanzheng(timeId)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Doubles each single quote so a typed value cannot end the SQL string literal it is placed
    ''' in.
    ''' </summary>
    Private Function SqlText(value As String) As String
        Return Replace(value, "'", "''")
    End Function
    ''' <summary>
    ''' Returns False when the unregistered row limit is reached or the timestamp already exists,
    ''' and True after the insert runs.
    ''' </summary>
    Public Function Yanzheng(str As String) As Boolean
        Dim st As New Home
        Dim arrCB = {Hbz1CB, Hbz2CB, Hbz3CB, Hbz4CB, Hbz5CB, Hbz6CB, Hbz7CB, Hbz8CB, Hbz9CB, Hbz10CB, Hbz11CB, Hbz12CB, Hbz13CB, Hbz14CB, Hbz15CB, Hbz16CB, Hbz17CB, Hbz18CB,
            Hbz19CB, Hbz20CB, Hbz21CB, Hbz22CB, Hbz23CB, Hbz24CB, Hbz25CB, Hbz26CB, Hbz27CB, Hbz28CB}
        ' Each checked item is prepended, so the list comes out in reverse order. With Hbz1CB and
        ' Hbz3CB checked it reads "心肌梗塞；心绞痛；".
        HbznrTB.Text = ""
        For i As Integer = 0 To 27
            If arrCB(i).Checked = True Then
                HbznrTB.Text = arrCB(i).Text & "；" & HbznrTB.Text
            End If
        Next
        Dim strSQL As String = "SELECT * FROM NUTRIC评分"
        Dim dt As DataTable = DBOperate(strSQL)
        ' The limit of 10 rows applies only when the Home checkbox is unchecked; the whole table
        ' is counted, not just this patient's rows.
        If dt.Rows.Count >= 10 And st.BBCheckBox.Checked = False Then '非注册版只能保存10条数据
            ShowWarningDialog("未注册版本，无法保存超过10条记录", True)
            Return False
        Else
            '保存的时候判断是否已有评估记录，有的话弹出提示消息，无的话保存
            strSQL = "SELECT * FROM NUTRIC评分 WHERE 时间戳='" & SqlText(str) & "'"
            Dim dt2 As DataTable = DBOperate(strSQL)
            If dt2.Rows.Count >= 1 Then
                ShowErrorDialog("该时间点已有评估数据，如需修改，请点击查询，找到数据后，再点击修改", True)
                Return False
            Else
                ' Saves both each raw value and its points, plus the reversed comorbidity text and
                ' the user name held in yhm.
                strSQL = "INSERT INTO NUTRIC评分(评估日期,姓名,住院号,性别,年龄,床号,总分,年龄分,APACHE值,APACHE分,SOFA值,SOFA分,合并症值,合并症分,合并症,天数值,天数分,IL6值,IL6分,时间戳,用户名) VALUES('" & PgrqDTP.Value.ToString("yyyy-MM-dd") & "','" & SqlText(XmTB.Text) & "','" & SqlText(ZyhTB.Text) & "','" & SqlText(XbCB.Text) & "',
'" & SqlText(NlTB.Text) & "','" & SqlText(ChTB.Text) & "', '" & SqlText(zfTB.Text) & "','" & SqlText(FZ1TB.Text) & "','" & SqlText(Z2TB.Text) & "','" & SqlText(FZ2TB.Text) & "','" & SqlText(Z3TB.Text) & "','" & SqlText(FZ3TB.Text) & "','" & SqlText(Z4TB.Text) & "','" & SqlText(FZ4TB.Text) & "',
'" & SqlText(HbznrTB.Text) & "','" & SqlText(Z5TB.Text) & "','" & SqlText(FZ5TB.Text) & "','" & SqlText(Z6TB.Text) & "','" & SqlText(FZ6TB.Text) & "','" & SqlText(str) & "','" & SqlText(yhm) & "')"
                ShowSuccessTip("保存成功", 1000, True)
                ' When the page was opened from 录入 with a 返回 button, the fields are kept so their
                ' data can be returned. Otherwise fk clears the form.
                If FhButton.Visible = True And FhButton.Text = "返回" Then '表示从录入模块返回的保存，仅返回录入数据，不另外弹窗
                Else
                    fk()
                End If
                ' The INSERT text was built before fk cleared the fields, so clearing does not
                ' change what is stored.
                Dim dt1 As DataTable = DBOperate(strSQL)
                Return True
            End If
        End If

    End Function
    ''' <summary>
    ''' An empty total means the score is incomplete; confirming closes the page without passing
    ''' anything back.
    ''' </summary>
    Private Sub FhButton_Click(sender As Object, e As EventArgs) Handles FhButton.Click
        '点击返回，弹出消息，确认就关闭，取消就继续编辑，返回时向录入模块传值
        '将评分值传到录入模块去，前提是打开来源是录入模块
        If zfTB.Text = "" Then
            If ShowAskDialog("存在未评估的项目或评估不全，如确定此页关闭，不返回数据", True) = True Then
                Me.Close()
            Else
                Return
            End If
        Else
            录入.NUTRICTB.Text = zfTB.Text
            Me.Close()
        End If


    End Sub
    ''' <summary>
    ''' Clears the form for a new patient. The clearing order matters because cleared boxes fire
    ''' their scoring handlers.
    ''' </summary>
    Sub fk()
        HC3TB.Text = ""
        XmTB.Text = ""
        ZyhTB.Text = ""
        XbCB.SelectedIndex = 0
        NlTB.Text = ""
        ChTB.Text = ""
        PgrqDTP.Value = Now
        ' Each value box comes before its points box. Clearing a value box runs its handler, which
        ' writes 0 into the points box, and the next step then clears that.
        Dim arrTB = {Z1TB, FZ1TB, Z2TB, FZ2TB, Z3TB, FZ3TB, Z5TB, FZ5TB, Z6TB, FZ6TB}
        For Each tb As UITextBox In arrTB
            tb.Text = ""
        Next
        Dim arrCB = {Hbz1CB, Hbz2CB, Hbz3CB, Hbz4CB, Hbz5CB, Hbz6CB, Hbz7CB, Hbz8CB, Hbz9CB, Hbz10CB, Hbz11CB, Hbz12CB, Hbz13CB, Hbz14CB, Hbz15CB, Hbz16CB, Hbz17CB, Hbz18CB,
            Hbz19CB, Hbz20CB, Hbz21CB, Hbz22CB, Hbz23CB, Hbz24CB, Hbz25CB, Hbz26CB, Hbz27CB, Hbz28CB}
        For Each cb As UICheckBox In arrCB
            cb.Checked = False
        Next
        ' These are cleared after the checkboxes, because unchecking each box runs the counting
        ' handler, which writes 0 back into Z4TB.
        Z4TB.Text = ""
        FZ4TB.Text = ""
        HbznrTB.Text = ""
        ' Cleared last because every handler above called Sum, which wrote a total here.
        zfTB.Text = ""

    End Sub
    Private Sub DyButton_Click(sender As Object, e As EventArgs) Handles DyButton.Click
        ' Counts the printers installed on the system; with none, only a message is shown.
        If Printing.PrinterSettings.InstalledPrinters.Count <= 0 Then
            UIMessageDialog.ShowMessageDialog("当前系统未安装打印，无法使用打印功能!", UILocalize.InfoTitle, False, Me.Style, True)
        Else
            Dim arrCB = {Hbz1CB, Hbz2CB, Hbz3CB, Hbz4CB, Hbz5CB, Hbz6CB, Hbz7CB, Hbz8CB, Hbz9CB, Hbz10CB, Hbz11CB, Hbz12CB, Hbz13CB, Hbz14CB, Hbz15CB, Hbz16CB, Hbz17CB, Hbz18CB,
                Hbz19CB, Hbz20CB, Hbz21CB, Hbz22CB, Hbz23CB, Hbz24CB, Hbz25CB, Hbz26CB, Hbz27CB, Hbz28CB}
            ' Rebuilds the comorbidity list in the same reversed order as Yanzheng, since it is
            ' only filled during save and print.
            HbznrTB.Text = ""
            For i As Integer = 0 To 27
                If arrCB(i).Checked = True Then
                    HbznrTB.Text = arrCB(i).Text & "；" & HbznrTB.Text
                End If
            Next
            ' 设置单元格数据可以简单的使用 SetCellData 方法
            Dim wks As unvell.ReoGrid.Worksheet = Me.Grid.CurrentWorksheet

            ' Each value is written to a fixed cell of the loaded template, so moving a template
            ' cell requires changing its address here.
            wks.SetCellData(New unvell.ReoGrid.CellPosition("A1"), YyTB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("B3"), XmTB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("D3"), ZyhTB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("F3"), XbCB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("H3"), NlTB.Text & "岁")
            wks.SetCellData(New unvell.ReoGrid.CellPosition("J3"), ChTB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("C7"), Z1TB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("D7"), FZ1TB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("C8"), Z2TB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("D8"), FZ2TB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("C9"), Z3TB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("D9"), FZ3TB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("C10"), Z4TB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("D10"), FZ4TB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("B16"), HbznrTB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("C11"), Z5TB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("D11"), FZ5TB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("C12"), Z6TB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("D12"), FZ6TB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("C21"), zfTB.Text)
            wks.SetCellData(New unvell.ReoGrid.CellPosition("G24"), PgrqDTP.Value.ToString("yyyy-MM-dd"))
            Dim session As unvell.ReoGrid.Print.PrintSession = wks.CreatePrintSession() ' 创建打印会话
            Dim dialog As New System.Windows.Forms.PrintPreviewDialog() ' 创建一个预览对话框
            ' Limits printing to the used range so empty template areas add no pages.
            wks.PrintableRange = wks.UsedRange
            dialog.Document = session.PrintDocument ' 设置文档
            dialog.SetBounds(0, 0, 680, 880) ' 设置对话框大小和位置
            dialog.PrintPreviewControl.Zoom = 1.0 ' 可通过这个属性设置默认缩放
            dialog.ShowDialog(Me) ' 显示对话框
            dialog.Dispose()
        End If
        ' The list is cleared again after printing, even when no printer was found.
        HbznrTB.Text = ""
    End Sub

    ''' <summary>
    ''' Opens the shared query dialog created when this page was built.
    ''' </summary>
    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        NUTRIC2.ShowDialog()
    End Sub
End Class
End Namespace
