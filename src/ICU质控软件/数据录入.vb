' Provides a data-entry form for an ICU quality-control record. Main_Load binds four combo boxes
' to lookup tables fetched through DBOperation.DBOperate, sets default texts and sets both date
' pickers to today. Any change to either date runs rqxj, which recomputes the stay length in
' TextBox80 and, when TextBox7 holds a value, a per-day percentage in TextBox9. Key handlers keep
' the department combos to list selection and open helper forms on Space; the scoring forms open
' only once TextBox1 and TextBox2 are filled. A shared KeyPress filter limits the numeric boxes,
' and unchecking CheckBox1 clears the drug fields.
Namespace ICU质控软件
Partial Public Class 数据录入
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the four lookup functions sends a fixed query to DBOperation.DBOperate and returns
    ''' the resulting table unchanged, for use as a combo DataSource.
    ''' </summary>
    Public Function yiliaozu() As DataTable
        Dim sql As String = "SELECT *  FROM 医疗组"
        Dim dt As DataTable = DBOperation.DBOperate(sql)
        Return dt
    End Function
    Public Function ruyuankeshi() As DataTable
        Dim sql As String = "SELECT 入科科室  FROM 入科科室列表"
        Dim dt As DataTable = DBOperation.DBOperate(sql)
        Return dt
    End Function
    Public Function chuyuankeshi() As DataTable
        Dim sql As String = "SELECT 出科科室  FROM 出科科室列表"
        Dim dt As DataTable = DBOperation.DBOperate(sql)
        Return dt
    End Function
    Public Function DVT() As DataTable
        Dim sql As String = "SELECT *  FROM DVT"
        Dim dt As DataTable = DBOperation.DBOperate(sql)
        Return dt
    End Function

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Builds the title from a fixed prefix, the current title and the text of YyTB on the
        ' Form1 default instance.
        Text = "ICU质控软件 — " + Text + "  —  " + Form1.YyTB.Text
        ComboBox1.SelectedIndex = 0

        ' Text is assigned after each binding, so the box shows a chosen default or a blank
        ' instead of the first bound row.
        ComboBox2.DataSource = yiliaozu()
        ComboBox2.DisplayMember = "医疗组"
        ComboBox2.Text = "未分组"
        ComboBox3.DataSource = ruyuankeshi()
        ComboBox3.DisplayMember = "入科科室"
        ComboBox3.Text = ""
        ComboBox4.DataSource = chuyuankeshi()
        ComboBox4.DisplayMember = "出科科室"
        ComboBox4.Text = ""
        ComboBox5.DataSource = DVT()
        ComboBox5.DisplayMember = "DVT预防措施"
        ComboBox5.Text = "无"
        ' Assigning the pickers raises ValueChanged and so runs rqxj; with both dates equal the
        ' stay becomes 1.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
    End Sub

    ''' <summary>
    ''' A single handler serves both pickers, so editing either date recomputes the derived fields.
    ''' </summary>
    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged, DateTimePicker2.ValueChanged
        DateTimePicker2.Format = DateTimePickerFormat.Long
        DateTimePicker2.CustomFormat = "null"
        Call rqxj()
    End Sub
    Private Sub rqxj()
        Dim ruke As DateTime = DateTimePicker1.Value
        Dim chuke As DateTime = DateTimePicker2.Value
        ' Days truncates toward zero, so the check below rejects a discharge only when it is at
        ' least one full day before admission.
        Dim interval As TimeSpan = chuke.Subtract(ruke)
        If interval.Days < 0 Then
            MsgBox("出科日期不能小于入科日期", vbExclamation, "消息框")
            ' Resetting DateTimePicker2 raises ValueChanged again, so rqxj re-enters with equal
            ' dates and sets the stay to 1.
            DateTimePicker2.Value = DateTimePicker1.Value
            Exit Sub
        End If
        ' A same-day stay counts as 1 day, not 0. An admission on the 1st with discharge on the
        ' 4th gives TotalDays 3, including any fraction from differing times.
        If chuke = ruke Then
            Me.TextBox80.Text = 1
        Else
            Me.TextBox80.Text = interval.Duration.TotalDays
        End If
        If Me.TextBox7.Text <> "" Then
            ' Divides TextBox7 by the stay in days and scales by 100, keeping at most two
            ' decimals: 2 over 3 days gives 66.67. The text values convert implicitly to numbers.
            Me.TextBox9.Text = Format(Me.TextBox7.Text / Me.TextBox80.Text * 100, "0.##").ToString
        End If

    End Sub
    Private Sub ComboBox3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox3.KeyDown
        ' Arrow keys, Enter and modifier keys fall through so the combo keeps its own navigation.
        ' Space opens the filter form, and any other key is swallowed and clears the text.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Return Or e.KeyCode = Keys.ShiftKey Or e.KeyCode = Keys.ControlKey Or e.KeyCode = Keys.Menu Then
        ElseIf e.KeyCode = Keys.Space Then
            入科科室.Show()
        Else
            ' SuppressKeyPress keeps the key from reaching the combo's text, so typing cannot
            ' enter a value that is not in the list.
            e.SuppressKeyPress = True
            MsgBox("请在下拉列表中选择或单击空格键进入筛选页面", vbExclamation, "消息框")
            ComboBox3.Text = ""
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Follows the same key rules as ComboBox3, but Space opens 出科科室.
    ''' </summary>
    Private Sub ComboBox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox4.KeyDown
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Or e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Or e.KeyCode = Keys.Return Or e.KeyCode = Keys.ShiftKey Or e.KeyCode = Keys.ControlKey Or e.KeyCode = Keys.Menu Then
        ElseIf e.KeyCode = Keys.Space Then
            出科科室.Show()
        Else
            e.SuppressKeyPress = True
            MsgBox("请在下拉列表中选择或单击空格键进入筛选页面", vbExclamation, "消息框")
            ComboBox4.Text = ""
            Exit Sub
        End If
    End Sub

    Private Sub textbox8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox8.KeyDown
        ' Space opens SOFA评分 only after name and admission number are entered. The box is then
        ' cleared so the score can be filled in from that form.
        If e.KeyCode = Keys.Space Then
            If TextBox1.Text = "" Or TextBox2.Text = "" Then
                MsgBox("请先输入姓名、住院号,再使用空格键调出评分页面", vbExclamation, "消息框")
                Exit Sub
            Else
                SOFA评分.Show()
                TextBox8.Text = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' Works like the TextBox8 handler but opens APACHE评分.
    ''' </summary>
    Private Sub textbox4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4.KeyDown
        If e.KeyCode = Keys.Space Then
            If TextBox1.Text = "" Or TextBox2.Text = "" Then
                MsgBox("请先输入姓名、住院号,再使用空格键调出评分页面", vbExclamation, "消息框")
                Exit Sub
            Else
                APACHE评分.Show()
                TextBox4.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Accepts digits, backspace and a single decimal point. A minus sign is accepted only while
    ''' the box is empty, so it can only start the value. Typing "." into "3.5" is rejected; "-"
    ''' into "" is accepted.
    ''' </summary>
    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox11.KeyPress, TextBox12.KeyPress, TextBox13.KeyPress, TextBox3.KeyPress, TextBox4.KeyPress, TextBox5.KeyPress, TextBox8.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back) Then
            If e.KeyChar = "." And InStr(CType(sender, System.Windows.Forms.TextBox).Text, ".") > 0 Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        ElseIf e.KeyChar = "-" And CType(sender, System.Windows.Forms.TextBox).Text = "" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        ' Click fires after the check has toggled, so Checked already holds the new state. It is
        ' reset here when it was just checked and the patient is not yet identified.
        If CheckBox1.Checked = True And (TextBox1.Text = "" Or TextBox2.Text = "") Then
            MsgBox("请先输入姓名、住院号", vbExclamation, "消息框")
            CheckBox1.Checked = False
            Exit Sub
        End If
        ' Checking enables CheckBox8 and opens the 使用的药物 form.
        If CheckBox1.Checked = True Then
            CheckBox8.Enabled = True
            使用的药物.Show()
        Else
            ' Unchecking clears TextBox6, TextBox7 and TextBox9, disables CheckBox8 and blanks all
            ' 48 drug boxes: yw1 to yw12, each with its a, b and c variant.
            TextBox6.Text = ""
            TextBox7.Text = ""
            TextBox9.Text = ""
            CheckBox8.Enabled = False
            Me.yw1.Text = ""
            Me.yw1a.Text = ""
            Me.yw1b.Text = ""
            Me.yw1c.Text = ""
            Me.yw2.Text = ""
            Me.yw2a.Text = ""
            Me.yw2b.Text = ""
            Me.yw2c.Text = ""
            Me.yw3.Text = ""
            Me.yw3a.Text = ""
            Me.yw3b.Text = ""
            Me.yw3c.Text = ""
            Me.yw4.Text = ""
            Me.yw4a.Text = ""
            Me.yw4b.Text = ""
            Me.yw4c.Text = ""
            Me.yw5.Text = ""
            Me.yw5a.Text = ""
            Me.yw5b.Text = ""
            Me.yw5c.Text = ""
            Me.yw6.Text = ""
            Me.yw6a.Text = ""
            Me.yw6b.Text = ""
            Me.yw6c.Text = ""
            Me.yw7.Text = ""
            Me.yw7a.Text = ""
            Me.yw7b.Text = ""
            Me.yw7c.Text = ""
            Me.yw8.Text = ""
            Me.yw8a.Text = ""
            Me.yw8b.Text = ""
            Me.yw8c.Text = ""
            Me.yw9.Text = ""
            Me.yw9a.Text = ""
            Me.yw9b.Text = ""
            Me.yw9c.Text = ""
            Me.yw10.Text = ""
            Me.yw10a.Text = ""
            Me.yw10b.Text = ""
            Me.yw10c.Text = ""
            Me.yw11.Text = ""
            Me.yw11a.Text = ""
            Me.yw11b.Text = ""
            Me.yw11c.Text = ""
            Me.yw12.Text = ""
            Me.yw12a.Text = ""
            Me.yw12b.Text = ""
            Me.yw12c.Text = ""
        End If
    End Sub
End Class
End Namespace
