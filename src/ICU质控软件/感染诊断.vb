' Runs a Windows Forms dialog for entering up to six infection diagnoses for one patient, each
' with up to five microorganisms and two flag check boxes. Values are picked from two searchable
' lookup grids filled from the 感染诊断列表 and 微生物列表 tables. On load it copies two values from the 数据录入
' form, fills the lookup grids and a third grid read from 基本信息, and pre-fills the slots from rows
' whose first column matches Label7. Selecting a grid row stores its first cell in Label5 or
' Label3; Button1 and Button2 copy that label into the next empty slot, and Button4 clears the
' last filled diagnosis. Button7 and the Closed handler write results back onto controls of 数据录入's
' default instance, so the two forms share state through controls rather than return values.
Namespace ICU质控软件
Public Class 感染诊断
    Private RowIndex As Integer

    Public Function LoadClass() As DataTable
        ' ReadOnly is set as a side effect of building the data, so every caller that rebinds
        ' DataGridView1 through this function also keeps the grid from being edited.
        Me.DataGridView1.ReadOnly = True '查找结果设置只读
        Dim sSql As String = "SELECT 诊断名称 FROM 感染诊断列表"
        ' The query goes to DBOperation.DBOperate and its table comes straight back; once bound as
        ' a DataSource, the single column 诊断名称 becomes grid column 0, which DataGridView1Click
        ' reads.
        Dim mytable As DataTable = DBOperation.DBOperate(sSql)
        Return mytable
    End Function

    Public Function LoadClass1() As DataTable '模糊搜索
        ' Single quotes in the search text are doubled so they stay inside the SQL string literal,
        ' e.g. a'b becomes a''b. The text is matched as a substring of either the name or the 拼音简码
        ' column; an empty box yields '%%', which matches every row whose name or code is not
        ' null. Unlike LoadClass, this does not set ReadOnly.
        Dim sSql As String = "select 诊断名称 from 感染诊断列表 where 诊断名称 like '%" + Replace(Me.TextBox1.Text, "'", "''") + "%'or 拼音简码 like '%" + Replace(Me.TextBox1.Text, "'", "''") + "%'"
        Dim mytable As DataTable = DBOperation.DBOperate(sSql)
        Return mytable
    End Function
    Public Function LoadClass2() As DataTable
        ' Same pattern as LoadClass for the microbe lookup: the single column 微生物名称 becomes column
        ' 0 of DataGridView2, which DataGridView2Click reads.
        Me.DataGridView2.ReadOnly = True '查找结果设置只读
        Dim sSql As String = "SELECT 微生物名称 FROM 微生物列表"
        Dim mytable As DataTable = DBOperation.DBOperate(sSql)
        Return mytable
    End Function

    Public Function LoadClass3() As DataTable '模糊搜索
        ' Same search as LoadClass1, but over 微生物列表 and driven by TextBox2; quotes are doubled the
        ' same way.
        Dim sSql As String = "select 微生物名称 from 微生物列表 where 微生物名称 like '%" + Replace(Me.TextBox2.Text, "'", "''") + "%'or 拼音简码 like '%" + Replace(Me.TextBox2.Text, "'", "''") + "%'"
        Dim mytable As DataTable = DBOperation.DBOperate(sSql)
        Return mytable
    End Function

    Public Function LoadClass4() As DataTable
        Me.DataGridView3.ReadOnly = True '查找结果设置只读
        ' The column order is a contract with xianshi, which reads cells by index: 住院号 is 0, VAP,
        ' CRBSI and CAUTI are 1 to 3, and diagnosis k (1 to 6) takes eight columns from 4 +
        ' 8*(k-1), ordered name, 耐药, 院感, microbes 1 to 5. For k = 3 that is columns 20 to 27,
        ' giving 52 columns in all. The whole table is fetched; xianshi does the patient
        ' filtering.
        Dim sSql As String = "SELECT 住院号,VAP,CRBSI,CAUTI,感染诊断1名称,感染诊断1耐药,感染诊断1院感,感染诊断1微生物1,感染诊断1微生物2,感染诊断1微生物3,感染诊断1微生物4,感染诊断1微生物5,感染诊断2名称,感染诊断2耐药,感染诊断2院感,感染诊断2微生物1,感染诊断2微生物2,感染诊断2微生物3,感染诊断2微生物4,感染诊断2微生物5,感染诊断3名称,感染诊断3耐药,感染诊断3院感,感染诊断3微生物1,感染诊断3微生物2,感染诊断3微生物3,感染诊断3微生物4,感染诊断3微生物5,感染诊断4名称,感染诊断4耐药,感染诊断4院感,感染诊断4微生物1,感染诊断4微生物2,感染诊断4微生物3,感染诊断4微生物4,感染诊断4微生物5,感染诊断5名称,感染诊断5耐药,感染诊断5院感,感染诊断5微生物1,感染诊断5微生物2,感染诊断5微生物3,感染诊断5微生物4,感染诊断5微生物5,感染诊断6名称,感染诊断6耐药,感染诊断6院感,感染诊断6微生物1,感染诊断6微生物2,感染诊断6微生物3,感染诊断6微生物4,感染诊断6微生物5 FROM 基本信息"
        Dim mytable As DataTable = DBOperation.DBOperate(sSql)
        Return mytable
    End Function

    ''' <summary>
    ''' Copies column 0 of the first selected row into Label5, which Button1 later adds as a
    ''' diagnosis. If no row is selected Label5 keeps its previous text; if the grid has no rows it
    ''' becomes 无数据. Callers here ignore the function's return value.
    ''' </summary>
    Public Function DataGridView1Click() As DataTable '键盘或鼠标单击事件_DataGridView1
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1 '逐行搜索单选的行
            If DataGridView1.Rows(i).Selected = True Then
                Me.Label5.Text = DataGridView1.Rows(i).Cells(0).Value
                ' Pushing i past the last index ends the loop after the first selected row: Next
                ' adds one more and the bound check fails, e.g. with 4 rows i becomes 5 and then
                ' 6, above the limit of 3.
                i = DataGridView1.Rows.Count + 1
            End If
        Next
        ' This check runs after the loop, so an empty grid overrides whatever Label5 held before.
        If Me.DataGridView1.RowCount = 0 Then '如果行数是0，就是无数据
            Me.Label5.Text = "无数据"
        End If
    End Function

    ''' <summary>
    ''' Mirror of DataGridView1Click for the microbe grid, storing the selection in Label3 for
    ''' Button2; the same early exit and empty-grid rule apply.
    ''' </summary>
    Public Function DataGridView2Click() As DataTable '键盘或鼠标单击事件_DataGridView2
        Dim i As Integer
        For i = 0 To DataGridView2.Rows.Count - 1 '逐行搜索单选的行
            If DataGridView2.Rows(i).Selected = True Then
                Me.Label3.Text = DataGridView2.Rows(i).Cells(0).Value
                i = DataGridView2.Rows.Count + 1
            End If
        Next
        If Me.DataGridView2.RowCount = 0 Then '如果行数是0，就是无数据
            Me.Label3.Text = "无数据"
        End If
    End Function

    Private Sub FrmAddClass_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both values are read from 数据录入's default instance, so that form must already hold them
        ' when this one opens; Label7 is the key xianshi compares against column 0 (住院号) of
        ' DataGridView3.
        Label17.Text = ICU质控软件.数据录入.TextBox1.Text
        Label7.Text = ICU质控软件.数据录入.TextBox2.Text
        ' The grids are bound before the two click helpers run so Label5 and Label3 start from the
        ' new data, and DataGridView3 must be bound before xianshi reads it.
        Me.DataGridView1.DataSource = Me.LoadClass() '打开窗体就获取信息
        Me.DataGridView2.DataSource = Me.LoadClass2() '打开窗体就获取信息        
        Me.DataGridView3.DataSource = Me.LoadClass4() '打开窗体就获取信息
        Me.DataGridView1Click()
        Me.DataGridView2Click()
        ' xianshi fills only empty slots, so on a fresh open every slot can be pre-filled from the
        ' stored rows.
        Me.xianshi() '显示以前的资料
    End Sub

    ''' <summary>
    ''' Scans every row of DataGridView3 rather than querying by key, so more than one matching row
    ''' can contribute values.
    ''' </summary>
    Private Sub xianshi() '显示以前的资料
        Dim i As Integer
        For i = 0 To DataGridView3.Rows.Count - 1
            ' Each matching row fills every diagnosis slot that is still empty, reading the column
            ' group with that slot's own number.
            If DataGridView3.Rows(i).Cells(0).Value.ToString = Me.Label7.Text Then
                ' The three flag boxes are checked when the cell text equals the check box's own
                ' caption; this method only ever sets them to True, never back to False.
                If DataGridView3.Rows(i).Cells(1).Value.ToString = Me.CheckBox1.Text Then Me.CheckBox1.Checked = True
                If DataGridView3.Rows(i).Cells(2).Value.ToString = Me.CheckBox2.Text Then Me.CheckBox2.Checked = True
                If DataGridView3.Rows(i).Cells(3).Value.ToString = Me.CheckBox9.Text Then Me.CheckBox9.Checked = True
                ' Slot 1 reads columns 4 to 11. Its 耐药 cell (5) is compared with Label8 to check
                ' CheckBox3, and its 院感 cell (6) with Label19 to check CheckBox13. A null name
                ' cell becomes an empty string through ToString, which leaves TextBox3 empty so a
                ' later matching row can still fill it.
                If Me.TextBox3.Text = "" Then
                    Me.TextBox3.Text = DataGridView3.Rows(i).Cells(4).Value.ToString
                    If DataGridView3.Rows(i).Cells(5).Value.ToString = Me.Label8.Text Then Me.CheckBox3.Checked = True
                    If DataGridView3.Rows(i).Cells(6).Value.ToString = Me.Label19.Text Then Me.CheckBox13.Checked = True
                    Me.TextBox31.Text = DataGridView3.Rows(i).Cells(7).Value.ToString
                    Me.TextBox32.Text = DataGridView3.Rows(i).Cells(8).Value.ToString
                    Me.TextBox33.Text = DataGridView3.Rows(i).Cells(9).Value.ToString
                    Me.TextBox34.Text = DataGridView3.Rows(i).Cells(10).Value.ToString
                    Me.TextBox35.Text = DataGridView3.Rows(i).Cells(11).Value.ToString
                End If
                ' Slot 2 repeats the pattern eight columns later: 12 is the name, 13 and 14 drive
                ' CheckBox4 and CheckBox14, and 15 to 19 fill TextBox41 to TextBox45.
                If Me.TextBox4.Text = "" Then
                    Me.TextBox4.Text = DataGridView3.Rows(i).Cells(12).Value.ToString
                    If DataGridView3.Rows(i).Cells(13).Value.ToString = Me.Label8.Text Then Me.CheckBox4.Checked = True
                    If DataGridView3.Rows(i).Cells(14).Value.ToString = Me.Label19.Text Then Me.CheckBox14.Checked = True
                    Me.TextBox41.Text = DataGridView3.Rows(i).Cells(15).Value.ToString
                    Me.TextBox42.Text = DataGridView3.Rows(i).Cells(16).Value.ToString
                    Me.TextBox43.Text = DataGridView3.Rows(i).Cells(17).Value.ToString
                    Me.TextBox44.Text = DataGridView3.Rows(i).Cells(18).Value.ToString
                    Me.TextBox45.Text = DataGridView3.Rows(i).Cells(19).Value.ToString
                End If
                ' Slot 3 uses columns 20 to 27; the check boxes follow the rule CheckBox(k+2) for
                ' 耐药 and CheckBox(k+12) for 院感, here CheckBox5 and CheckBox15.
                If Me.TextBox5.Text = "" Then
                    Me.TextBox5.Text = DataGridView3.Rows(i).Cells(20).Value.ToString
                    If DataGridView3.Rows(i).Cells(21).Value.ToString = Me.Label8.Text Then Me.CheckBox5.Checked = True
                    If DataGridView3.Rows(i).Cells(22).Value.ToString = Me.Label19.Text Then Me.CheckBox15.Checked = True
                    Me.TextBox51.Text = DataGridView3.Rows(i).Cells(23).Value.ToString
                    Me.TextBox52.Text = DataGridView3.Rows(i).Cells(24).Value.ToString
                    Me.TextBox53.Text = DataGridView3.Rows(i).Cells(25).Value.ToString
                    Me.TextBox54.Text = DataGridView3.Rows(i).Cells(26).Value.ToString
                    Me.TextBox55.Text = DataGridView3.Rows(i).Cells(27).Value.ToString
                End If
                If Me.TextBox6.Text = "" Then
                    Me.TextBox6.Text = DataGridView3.Rows(i).Cells(28).Value.ToString
                    If DataGridView3.Rows(i).Cells(29).Value.ToString = Me.Label8.Text Then Me.CheckBox6.Checked = True
                    If DataGridView3.Rows(i).Cells(30).Value.ToString = Me.Label19.Text Then Me.CheckBox16.Checked = True
                    Me.TextBox61.Text = DataGridView3.Rows(i).Cells(31).Value.ToString
                    Me.TextBox62.Text = DataGridView3.Rows(i).Cells(32).Value.ToString
                    Me.TextBox63.Text = DataGridView3.Rows(i).Cells(33).Value.ToString
                    Me.TextBox64.Text = DataGridView3.Rows(i).Cells(34).Value.ToString
                    Me.TextBox65.Text = DataGridView3.Rows(i).Cells(35).Value.ToString
                End If
                If Me.TextBox7.Text = "" Then
                    Me.TextBox7.Text = DataGridView3.Rows(i).Cells(36).Value.ToString
                    If DataGridView3.Rows(i).Cells(37).Value.ToString = Me.Label8.Text Then Me.CheckBox7.Checked = True
                    If DataGridView3.Rows(i).Cells(38).Value.ToString = Me.Label19.Text Then Me.CheckBox17.Checked = True
                    Me.TextBox71.Text = DataGridView3.Rows(i).Cells(39).Value.ToString
                    Me.TextBox72.Text = DataGridView3.Rows(i).Cells(40).Value.ToString
                    Me.TextBox73.Text = DataGridView3.Rows(i).Cells(41).Value.ToString
                    Me.TextBox74.Text = DataGridView3.Rows(i).Cells(42).Value.ToString
                    Me.TextBox75.Text = DataGridView3.Rows(i).Cells(43).Value.ToString
                End If
                ' Slot 6 ends at column 51, the last column LoadClass4 selects.
                If Me.TextBox8.Text = "" Then
                    Me.TextBox8.Text = DataGridView3.Rows(i).Cells(44).Value.ToString
                    If DataGridView3.Rows(i).Cells(45).Value.ToString = Me.Label8.Text Then Me.CheckBox8.Checked = True
                    If DataGridView3.Rows(i).Cells(46).Value.ToString = Me.Label19.Text Then Me.CheckBox18.Checked = True
                    Me.TextBox81.Text = DataGridView3.Rows(i).Cells(47).Value.ToString
                    Me.TextBox82.Text = DataGridView3.Rows(i).Cells(48).Value.ToString
                    Me.TextBox83.Text = DataGridView3.Rows(i).Cells(49).Value.ToString
                    Me.TextBox84.Text = DataGridView3.Rows(i).Cells(50).Value.ToString
                    Me.TextBox85.Text = DataGridView3.Rows(i).Cells(51).Value.ToString
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs on every close, including the one Button7 ends with. With no first diagnosis it clears
    ''' 数据录入.CheckBox2. Otherwise it only turns 数据录入's flag boxes on, never off, so a flag set on
    ''' that form stays set even if the matching boxes here are all cleared.
    ''' </summary>
    Private Sub Main_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        If Me.TextBox3.Text = "" Then
            数据录入.CheckBox2.Checked = False
        Else
            If Me.CheckBox1.Checked Then 数据录入.CheckBox5.Checked = True
            If Me.CheckBox2.Checked Then 数据录入.CheckBox6.Checked = True
            If Me.CheckBox9.Checked Then 数据录入.CheckBox7.Checked = True
            ' 数据录入.CheckBox3 summarises CheckBox3 to CheckBox8 (one per slot) and the next line
            ' makes 数据录入.CheckBox4 summarise CheckBox13 to CheckBox18; any one checked box is
            ' enough.
            If Me.CheckBox3.Checked Or Me.CheckBox4.Checked Or Me.CheckBox5.Checked Or Me.CheckBox6.Checked Or Me.CheckBox7.Checked Or Me.CheckBox8.Checked Then 数据录入.CheckBox3.Checked = True
            If Me.CheckBox13.Checked Or Me.CheckBox14.Checked Or Me.CheckBox15.Checked Or Me.CheckBox16.Checked Or Me.CheckBox17.Checked Or Me.CheckBox18.Checked Then 数据录入.CheckBox4.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Rebinds DataGridView1 to the current TextBox1 filter, then adds Label5 to the first empty
    ''' slot among TextBox3 to TextBox8. Label5 still holds the selection made before this rebind,
    ''' which is why the Enter and double-click handlers call DataGridView1Click again afterwards.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.DataGridView1.DataSource = Me.LoadClass1 ' 传递DATATABLE
        ' An empty result returns here, before any slot is touched or Label11 is recounted.
        If Me.DataGridView1.RowCount = 0 Then '如果行数是0，就是无数据
            MsgBox("没有找到你需要的诊断，可以在<诊断列表中维护>中添加", MsgBoxStyle.Exclamation, "消息框")
            Exit Sub '表示结束sub,跳出
        ElseIf Me.TextBox3.Text = "" Then '文本是空的，即第一个，所以直接赋值
            Me.TextBox3.Text = Me.Label5.Text
        ElseIf Me.TextBox4.Text = "" Then '文本是空的，即第一个，所以直接赋值
            ' Each branch compares Label5 only with the slots before the empty one; e.g. with
            ' TextBox3 = A and TextBox4 empty, choosing A again shows the duplicate message and
            ' TextBox4 stays empty.
            If Me.TextBox3.Text = Me.Label5.Text Then '如果出现重复
                MsgBox("添加的诊断存在重复", MsgBoxStyle.Exclamation, "消息框")
            Else
                Me.TextBox4.Text = Me.Label5.Text
            End If
        ElseIf Me.TextBox5.Text = "" Then '文本是空的，即第一个，所以直接赋值
            If Me.TextBox3.Text = Me.Label5.Text Or Me.TextBox4.Text = Me.Label5.Text Then '如果出现重复
                MsgBox("添加的诊断存在重复", MsgBoxStyle.Exclamation, "消息框")
            Else
                Me.TextBox5.Text = Me.Label5.Text
            End If
        ElseIf Me.TextBox6.Text = "" Then '文本是空的，即第一个，所以直接赋值
            If Me.TextBox3.Text = Me.Label5.Text Or Me.TextBox4.Text = Me.Label5.Text Or Me.TextBox5.Text = Me.Label5.Text Then '如果出现重复
                MsgBox("添加的诊断存在重复", MsgBoxStyle.Exclamation, "消息框")
            Else
                Me.TextBox6.Text = Me.Label5.Text
            End If
        ElseIf Me.TextBox7.Text = "" Then '文本是空的，即第一个，所以直接赋值
            If Me.TextBox3.Text = Me.Label5.Text Or Me.TextBox4.Text = Me.Label5.Text Or Me.TextBox5.Text = Me.Label5.Text Or Me.TextBox6.Text = Me.Label5.Text Then '如果出现重复
                MsgBox("添加的诊断存在重复", MsgBoxStyle.Exclamation, "消息框")
            Else
                Me.TextBox7.Text = Me.Label5.Text
            End If
        ElseIf Me.TextBox8.Text = "" Then '文本是空的，即第一个，所以直接赋值
            If Me.TextBox3.Text = Me.Label5.Text Or Me.TextBox4.Text = Me.Label5.Text Or Me.TextBox5.Text = Me.Label5.Text Or Me.TextBox6.Text = Me.Label5.Text Or Me.TextBox7.Text = Me.Label5.Text Then '如果出现重复
                MsgBox("添加的诊断存在重复", MsgBoxStyle.Exclamation, "消息框")
            Else
                Me.TextBox8.Text = Me.Label5.Text
            End If
        Else '如果已经有6个，那么再添加时提示不能添加
            ' Six is the limit because TextBox3 to TextBox8 and columns 4 to 51 of 基本信息 hold
            ' exactly six diagnoses.
            MsgBox("不会用到超过6个部位感染吧！", MsgBoxStyle.Exclamation, "消息框")
        End If
        Dim TestValue As String
        Dim iCount As Integer = 0
        ' Counts filled slots whose text does not start with a nonzero number: Val of a name such
        ' as 肺炎 is 0, so it counts, while text beginning 2abc gives 2 and is skipped. With three
        ' named diagnoses and three empty slots Label11 shows 3. The same loop appears in Button4
        ' and Button7.
        Dim strs() As String = {Me.TextBox3.Text, Me.TextBox4.Text, Me.TextBox5.Text, Me.TextBox6.Text, Me.TextBox7.Text, Me.TextBox8.Text}
        Dim i As Integer
        For i = 0 To 5
            TestValue = strs(i)
            If TestValue <> String.Empty Then
                If CDbl(Val(TestValue)) = 0 Then iCount += 1
            End If
        Next
        Me.Label11.Text = iCount.ToString
        '以上: 感染诊断部位数统计

        If Me.DataGridView1.RowCount = 0 Then '如果行数是0，就是无数据
            Me.Label5.Text = "无数据"
        End If
    End Sub

    ''' <summary>
    ''' Rebinds DataGridView2 to TextBox2's filter and adds Label3 as a microbe of the last filled
    ''' diagnosis. The ElseIf chain picks the first slot that is filled while the next is empty,
    ''' e.g. TextBox3 and TextBox4 filled and TextBox5 empty sends the microbe to TextBox41 to
    ''' TextBox45. The chain relies on slots being filled from TextBox3 onward without gaps; with
    ''' TextBox3 empty no branch matches and nothing is added.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.DataGridView2.DataSource = Me.LoadClass3 ' 传递DATATABLE
        If Me.DataGridView2.RowCount = 0 Then '如果行数是0，就是无数据
            MsgBox("没有找到你需要的微生物名称，可以在<微生物列表中维护>中添加", MsgBoxStyle.Exclamation, "消息框")
            Exit Sub '表示结束sub,跳出
        ElseIf Me.TextBox3.Text <> "" And Me.TextBox4.Text = "" Then
            ' Within a group the first empty microbe box receives Label3 after a check against the
            ' boxes before it; e.g. TextBox31 = A, TextBox32 empty, and choosing A again shows the
            ' duplicate message.
            If Me.TextBox31.Text = "" Then '文本是空的，即第一个，所以直接赋值
                Me.TextBox31.Text = Me.Label3.Text
            ElseIf Me.TextBox32.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox31.Text = Me.Label3.Text Or Me.TextBox32.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox32.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox33.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox31.Text = Me.Label3.Text Or Me.TextBox32.Text = Me.Label3.Text Or Me.TextBox33.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox33.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox34.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox31.Text = Me.Label3.Text Or Me.TextBox32.Text = Me.Label3.Text Or Me.TextBox33.Text = Me.Label3.Text Or Me.TextBox34.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox34.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox35.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox31.Text = Me.Label3.Text Or Me.TextBox32.Text = Me.Label3.Text Or Me.TextBox33.Text = Me.Label3.Text Or Me.TextBox34.Text = Me.Label3.Text Or Me.TextBox35.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox35.Text = Me.Label3.Text
                End If
            Else '如果已经有5个，那么再添加时提示不能添加
                ' Five boxes per diagnosis match the five microbe columns per diagnosis in 基本信息.
                MsgBox("不会同个部位超过5个微生物感染吧！", MsgBoxStyle.Exclamation, "消息框")
            End If
        ElseIf Me.TextBox4.Text <> "" And Me.TextBox5.Text = "" Then
            If Me.TextBox41.Text = "" Then '文本是空的，即第一个，所以直接赋值
                Me.TextBox41.Text = Me.Label3.Text
            ElseIf Me.TextBox42.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox41.Text = Me.Label3.Text Or Me.TextBox42.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox42.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox43.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox41.Text = Me.Label3.Text Or Me.TextBox42.Text = Me.Label3.Text Or Me.TextBox43.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox43.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox44.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox41.Text = Me.Label3.Text Or Me.TextBox42.Text = Me.Label3.Text Or Me.TextBox43.Text = Me.Label3.Text Or Me.TextBox44.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox44.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox45.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox41.Text = Me.Label3.Text Or Me.TextBox42.Text = Me.Label3.Text Or Me.TextBox43.Text = Me.Label3.Text Or Me.TextBox44.Text = Me.Label3.Text Or Me.TextBox45.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox45.Text = Me.Label3.Text
                End If
            Else '如果已经有5个，那么再添加时提示不能添加
                MsgBox("不会同个部位超过5个微生物感染吧！", MsgBoxStyle.Exclamation, "消息框")
            End If
        ElseIf Me.TextBox5.Text <> "" And Me.TextBox6.Text = "" Then
            If Me.TextBox51.Text = "" Then '文本是空的，即第一个，所以直接赋值
                Me.TextBox51.Text = Me.Label3.Text
            ElseIf Me.TextBox52.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox51.Text = Me.Label3.Text Or Me.TextBox52.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox52.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox53.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox51.Text = Me.Label3.Text Or Me.TextBox52.Text = Me.Label3.Text Or Me.TextBox53.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox53.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox54.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox51.Text = Me.Label3.Text Or Me.TextBox52.Text = Me.Label3.Text Or Me.TextBox53.Text = Me.Label3.Text Or Me.TextBox54.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox54.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox55.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox51.Text = Me.Label3.Text Or Me.TextBox52.Text = Me.Label3.Text Or Me.TextBox53.Text = Me.Label3.Text Or Me.TextBox54.Text = Me.Label3.Text Or Me.TextBox55.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox55.Text = Me.Label3.Text
                End If
            Else '如果已经有5个，那么再添加时提示不能添加
                MsgBox("不会同个部位超过5个微生物感染吧！", MsgBoxStyle.Exclamation, "消息框")
            End If
        ElseIf Me.TextBox6.Text <> "" And Me.TextBox7.Text = "" Then
            If Me.TextBox61.Text = "" Then '文本是空的，即第一个，所以直接赋值
                Me.TextBox61.Text = Me.Label3.Text
            ElseIf Me.TextBox62.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox61.Text = Me.Label3.Text Or Me.TextBox62.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox62.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox63.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox61.Text = Me.Label3.Text Or Me.TextBox62.Text = Me.Label3.Text Or Me.TextBox63.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox63.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox64.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox61.Text = Me.Label3.Text Or Me.TextBox62.Text = Me.Label3.Text Or Me.TextBox63.Text = Me.Label3.Text Or Me.TextBox64.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox64.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox65.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox61.Text = Me.Label3.Text Or Me.TextBox62.Text = Me.Label3.Text Or Me.TextBox63.Text = Me.Label3.Text Or Me.TextBox64.Text = Me.Label3.Text Or Me.TextBox65.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox65.Text = Me.Label3.Text
                End If
            Else '如果已经有5个，那么再添加时提示不能添加
                MsgBox("不会同个部位超过6个微生物感染吧！", MsgBoxStyle.Exclamation, "消息框")
            End If
        ElseIf Me.TextBox7.Text <> "" And Me.TextBox8.Text = "" Then
            If Me.TextBox71.Text = "" Then '文本是空的，即第一个，所以直接赋值
                Me.TextBox71.Text = Me.Label3.Text
            ElseIf Me.TextBox72.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox71.Text = Me.Label3.Text Or Me.TextBox72.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox72.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox73.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox71.Text = Me.Label3.Text Or Me.TextBox72.Text = Me.Label3.Text Or Me.TextBox73.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox73.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox74.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox71.Text = Me.Label3.Text Or Me.TextBox72.Text = Me.Label3.Text Or Me.TextBox73.Text = Me.Label3.Text Or Me.TextBox74.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox74.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox75.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox71.Text = Me.Label3.Text Or Me.TextBox72.Text = Me.Label3.Text Or Me.TextBox73.Text = Me.Label3.Text Or Me.TextBox74.Text = Me.Label3.Text Or Me.TextBox75.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox75.Text = Me.Label3.Text
                End If
            Else '如果已经有5个，那么再添加时提示不能添加
                MsgBox("不会同个部位超过7个微生物感染吧！", MsgBoxStyle.Exclamation, "消息框")
            End If
        ElseIf Me.TextBox8.Text <> "" Then
            If Me.TextBox81.Text = "" Then '文本是空的，即第一个，所以直接赋值
                Me.TextBox81.Text = Me.Label3.Text
            ElseIf Me.TextBox82.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox81.Text = Me.Label3.Text Or Me.TextBox82.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox82.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox83.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox81.Text = Me.Label3.Text Or Me.TextBox82.Text = Me.Label3.Text Or Me.TextBox83.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox83.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox84.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox81.Text = Me.Label3.Text Or Me.TextBox82.Text = Me.Label3.Text Or Me.TextBox83.Text = Me.Label3.Text Or Me.TextBox84.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox84.Text = Me.Label3.Text
                End If
            ElseIf Me.TextBox85.Text = "" Then '文本是空的，即第一个，所以直接赋值
                If Me.TextBox81.Text = Me.Label3.Text Or Me.TextBox82.Text = Me.Label3.Text Or Me.TextBox83.Text = Me.Label3.Text Or Me.TextBox84.Text = Me.Label3.Text Or Me.TextBox85.Text = Me.Label3.Text Then '如果出现重复
                    MsgBox("添加的名称存在重复", MsgBoxStyle.Exclamation, "消息框")
                Else
                    Me.TextBox85.Text = Me.Label3.Text
                End If
            Else '如果已经有5个，那么再添加时提示不能添加
                MsgBox("不会同个部位超过8个微生物感染吧！", MsgBoxStyle.Exclamation, "消息框")
            End If
        End If
        If Me.DataGridView2.RowCount = 0 Then '如果行数是0，就是无数据
            Me.Label3.Text = "无数据"
        End If
    End Sub

    ''' <summary>
    ''' Re-queries on every keystroke and refreshes Label5, so the label follows the filtered list
    ''' even before Button1 is used.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Me.DataGridView1.DataSource = LoadClass1()
        Me.DataGridView1Click()
    End Sub

    ''' <summary>
    ''' Same as TextBox1_TextChanged, for the microbe search and Label3.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Me.DataGridView2.DataSource = LoadClass3()
        Me.DataGridView2Click()
    End Sub

    ''' <summary>
    ''' Enter runs Button1's full add logic, and DataGridView1Click then picks up the selection in
    ''' the grid Button1 just rebound.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown ' 文本框按回车操作事件
        If e.KeyCode = Keys.Enter Then
            Me.Button1.PerformClick()
            Me.DataGridView1Click()
        End If
    End Sub

    ''' <summary>
    ''' Same as TextBox1_KeyDown, using Button2 and Label3.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown ' 文本框按回车操作事件
        If e.KeyCode = Keys.Enter Then
            Me.Button2.PerformClick()
            Me.DataGridView2Click()
        End If
    End Sub

    ''' <summary>
    ''' A cell click only updates Label5; nothing is added until Button1, Enter or a double-click.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick '键盘或鼠标单击事件_DataGridView
        Me.DataGridView1Click()
    End Sub

    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick '键盘或鼠标单击事件_DataGridView
        Me.DataGridView2Click()
    End Sub

    ''' <summary>
    ''' The row-count guard means a double-click on an empty result grid adds nothing and raises no
    ''' message box.
    ''' </summary>
    Private Sub DataGridView1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDoubleClick
        If Me.DataGridView1.RowCount > 0 Then
            Me.Button1.PerformClick()
            Me.DataGridView1Click()
        End If
    End Sub
    ''' <summary>
    ''' Same as the DataGridView1 double-click, routed through Button2.
    ''' </summary>
    Private Sub DataGridView2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseDoubleClick
        If Me.DataGridView2.RowCount > 0 Then
            Me.Button2.PerformClick()
            Me.DataGridView2Click()
        End If
    End Sub

    ''' <summary>
    ''' Removes the last filled diagnosis: the chain tests TextBox8 down to TextBox3 and clears only
    ''' the first filled one it meets, together with its five microbe boxes and its two flag boxes,
    ''' then recounts Label11. With every slot empty nothing changes and the count becomes 0.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Me.TextBox8.Text <> "" Then
            Me.TextBox8.Text = ""
            Me.TextBox81.Text = ""
            Me.TextBox82.Text = ""
            Me.TextBox83.Text = ""
            Me.TextBox84.Text = ""
            Me.TextBox85.Text = ""
            Me.CheckBox8.Checked = False
            Me.CheckBox18.Checked = False
        ElseIf Me.TextBox7.Text <> "" Then
            Me.TextBox7.Text = ""
            Me.TextBox71.Text = ""
            Me.TextBox72.Text = ""
            Me.TextBox73.Text = ""
            Me.TextBox74.Text = ""
            Me.TextBox75.Text = ""
            Me.CheckBox7.Checked = False
            Me.CheckBox17.Checked = False
        ElseIf Me.TextBox6.Text <> "" Then
            Me.TextBox6.Text = ""
            Me.TextBox61.Text = ""
            Me.TextBox62.Text = ""
            Me.TextBox63.Text = ""
            Me.TextBox64.Text = ""
            Me.TextBox65.Text = ""
            Me.CheckBox6.Checked = False
            Me.CheckBox16.Checked = False
        ElseIf Me.TextBox5.Text <> "" Then
            Me.TextBox5.Text = ""
            Me.TextBox51.Text = ""
            Me.TextBox52.Text = ""
            Me.TextBox53.Text = ""
            Me.TextBox54.Text = ""
            Me.TextBox55.Text = ""
            Me.CheckBox5.Checked = False
            Me.CheckBox15.Checked = False
        ElseIf Me.TextBox4.Text <> "" Then
            Me.TextBox4.Text = ""
            Me.TextBox41.Text = ""
            Me.TextBox42.Text = ""
            Me.TextBox43.Text = ""
            Me.TextBox44.Text = ""
            Me.TextBox45.Text = ""
            Me.CheckBox4.Checked = False
            Me.CheckBox14.Checked = False
        ElseIf Me.TextBox3.Text <> "" Then
            Me.TextBox3.Text = ""
            Me.TextBox31.Text = ""
            Me.TextBox32.Text = ""
            Me.TextBox33.Text = ""
            Me.TextBox34.Text = ""
            Me.TextBox35.Text = ""
            Me.CheckBox3.Checked = False
            Me.CheckBox13.Checked = False
        End If

        Dim TestValue As String
        Dim iCount As Integer = 0
        Dim strs() As String = {Me.TextBox3.Text, Me.TextBox4.Text, Me.TextBox5.Text, Me.TextBox6.Text, Me.TextBox7.Text, Me.TextBox8.Text}
        Dim i As Integer
        For i = 0 To 5
            TestValue = strs(i)
            If TestValue <> String.Empty Then
                If CDbl(Val(TestValue)) = 0 Then iCount += 1
            End If
        Next
        Me.Label11.Text = iCount.ToString
        '以上: 感染诊断部位数统计

    End Sub

    ''' <summary>
    ''' Saves to 数据录入 and closes. The count and summary flags are refreshed first, then each slot's
    ''' pair of boxes is mirrored and the texts copied, and Close finally triggers Main_Closed,
    ''' which applies the summary flags again.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim TestValue As String
        Dim iCount As Integer = 0
        Dim strs() As String = {Me.TextBox3.Text, Me.TextBox4.Text, Me.TextBox5.Text, Me.TextBox6.Text, Me.TextBox7.Text, Me.TextBox8.Text}
        Dim i As Integer
        For i = 0 To 5
            TestValue = strs(i)
            If TestValue <> String.Empty Then
                If CDbl(Val(TestValue)) = 0 Then iCount += 1
            End If
        Next
        Me.Label11.Text = iCount.ToString
        '以上: 感染诊断部位数统计

        If Me.CheckBox1.Checked Then 数据录入.CheckBox5.Checked = True
        ' These lines and the two summary lines after them only turn 数据录入's boxes on; unchecking a
        ' box here does not clear it there.
        If Me.CheckBox2.Checked Then 数据录入.CheckBox6.Checked = True
        If Me.CheckBox9.Checked Then 数据录入.CheckBox7.Checked = True
        If Me.CheckBox3.Checked Or Me.CheckBox4.Checked Or Me.CheckBox5.Checked Or Me.CheckBox6.Checked Or Me.CheckBox7.Checked Or Me.CheckBox8.Checked Then 数据录入.CheckBox3.Checked = True
        If Me.CheckBox13.Checked Or Me.CheckBox14.Checked Or Me.CheckBox15.Checked Or Me.CheckBox16.Checked Or Me.CheckBox17.Checked Or Me.CheckBox18.Checked Then 数据录入.CheckBox4.Checked = True

        ' Unlike the summary lines, each per-slot pair is copied both ways: CheckBox(k+2) goes to
        ' yg k and CheckBox(k+12) to ny k, so an unchecked box here clears the matching box on
        ' 数据录入. After the pairs every diagnosis and microbe text is copied, empty ones included,
        ' so a slot emptied by Button4 is emptied there too.
        If Me.CheckBox3.Checked Then
            数据录入.yg1.Checked = True
        Else
            数据录入.yg1.Checked = False
        End If
        If Me.CheckBox13.Checked Then
            数据录入.ny1.Checked = True
        Else
            数据录入.ny1.Checked = False
        End If
        If Me.CheckBox4.Checked Then
            数据录入.yg2.Checked = True
        Else
            数据录入.yg2.Checked = False
        End If
        If Me.CheckBox14.Checked Then
            数据录入.ny2.Checked = True
        Else
            数据录入.ny2.Checked = False
        End If
        If Me.CheckBox5.Checked Then
            数据录入.yg3.Checked = True
        Else
            数据录入.yg3.Checked = False
        End If
        If Me.CheckBox15.Checked Then
            数据录入.ny3.Checked = True
        Else
            数据录入.ny3.Checked = False
        End If

        If Me.CheckBox6.Checked Then
            数据录入.yg4.Checked = True
        Else
            数据录入.yg4.Checked = False
        End If
        If Me.CheckBox16.Checked Then
            数据录入.ny4.Checked = True
        Else
            数据录入.ny4.Checked = False
        End If

        If Me.CheckBox7.Checked Then
            数据录入.yg5.Checked = True
        Else
            数据录入.yg5.Checked = False
        End If
        If Me.CheckBox17.Checked Then
            数据录入.ny5.Checked = True
        Else
            数据录入.ny5.Checked = False
        End If

        If Me.CheckBox8.Checked Then
            数据录入.yg6.Checked = True
        Else
            数据录入.yg6.Checked = False
        End If
        If Me.CheckBox18.Checked Then
            数据录入.ny6.Checked = True
        Else
            数据录入.ny6.Checked = False
        End If
        数据录入.grzd1.Text = Me.TextBox3.Text
        数据录入.wsw1a.Text = Me.TextBox31.Text
        数据录入.wsw1b.Text = Me.TextBox32.Text
        数据录入.wsw1c.Text = Me.TextBox33.Text
        数据录入.wsw1d.Text = Me.TextBox34.Text
        数据录入.wsw1e.Text = Me.TextBox35.Text

        数据录入.grzd2.Text = Me.TextBox4.Text
        数据录入.wsw2a.Text = Me.TextBox41.Text
        数据录入.wsw2b.Text = Me.TextBox42.Text
        数据录入.wsw2c.Text = Me.TextBox43.Text
        数据录入.wsw2d.Text = Me.TextBox44.Text
        数据录入.wsw2e.Text = Me.TextBox45.Text

        数据录入.grzd3.Text = Me.TextBox5.Text
        数据录入.wsw3a.Text = Me.TextBox51.Text
        数据录入.wsw3b.Text = Me.TextBox52.Text
        数据录入.wsw3c.Text = Me.TextBox53.Text
        数据录入.wsw3d.Text = Me.TextBox54.Text
        数据录入.wsw3e.Text = Me.TextBox55.Text

        数据录入.grzd4.Text = Me.TextBox6.Text
        数据录入.wsw4a.Text = Me.TextBox61.Text
        数据录入.wsw4b.Text = Me.TextBox62.Text
        数据录入.wsw4c.Text = Me.TextBox63.Text
        数据录入.wsw4d.Text = Me.TextBox64.Text
        数据录入.wsw4e.Text = Me.TextBox65.Text

        数据录入.grzd5.Text = Me.TextBox7.Text
        数据录入.wsw5a.Text = Me.TextBox71.Text
        数据录入.wsw5b.Text = Me.TextBox72.Text
        数据录入.wsw5c.Text = Me.TextBox73.Text
        数据录入.wsw5d.Text = Me.TextBox74.Text
        数据录入.wsw5e.Text = Me.TextBox75.Text

        数据录入.grzd6.Text = Me.TextBox8.Text
        数据录入.wsw6a.Text = Me.TextBox81.Text
        数据录入.wsw6b.Text = Me.TextBox82.Text
        数据录入.wsw6c.Text = Me.TextBox83.Text
        数据录入.wsw6d.Text = Me.TextBox84.Text
        数据录入.wsw6e.Text = Me.TextBox85.Text

        ' The form closes right after the message, so Main_Closed runs with the values just saved;
        ' closing without Button7 runs Main_Closed alone, which updates only the flags and none of
        ' the texts.
        MsgBox("保存成功，现在返回", MsgBoxStyle.Exclamation, "消息框")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads both full lists, discarding any search filter; Label5 and Label3 are not refreshed
    ''' here, so they keep the last selection until a row is clicked.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.DataGridView1.DataSource = Me.LoadClass() '打开窗体就获取信息
        Me.DataGridView2.DataSource = Me.LoadClass2() '打开窗体就获取信息
    End Sub

    ''' <summary>
    ''' Show opens the default instance of 感染诊断列表 without waiting, so this form stays usable while
    ''' the list is open.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        感染诊断列表.Show()
    End Sub

    ''' <summary>
    ''' Opens the default instance of 微生物列表 the same modeless way.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        微生物列表.Show()
    End Sub
    ''' <summary>
    ''' Paints the group box by hand: Clear wipes the default frame and caption, the caption is
    ''' redrawn in blue at (10, 1), and a red frame is drawn with its top edge at y = 7, split
    ''' around the caption. The right segment starts at the measured caption width plus 8, e.g. a
    ''' 60-pixel caption leaves a gap from x = 8 to 68. The other edges sit 1 or 2 pixels inside the
    ''' control so the frame stays within its bounds.
    ''' </summary>
    Private Sub GroupBox3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox3.Paint
        '清空为背景色
        e.Graphics.Clear(GroupBox3.BackColor)
        '画标题
        e.Graphics.DrawString(GroupBox3.Text, GroupBox3.Font, Brushes.Blue, 10, 1)
        '画Group边框顶部标题左侧的横线
        e.Graphics.DrawLine(Pens.Red, 1, 7, 8, 7)
        '画Group边框顶部标题右侧的横线
        e.Graphics.DrawLine(Pens.Red, e.Graphics.MeasureString(GroupBox3.Text, GroupBox3.Font).Width + 8, 7, GroupBox3.Width - 2, 7)
        '画Group边框左侧竖线
        e.Graphics.DrawLine(Pens.Red, 1, 7, 1, GroupBox3.Height - 2)
        '画Group边框下侧横线
        e.Graphics.DrawLine(Pens.Red, 1, GroupBox3.Height - 2, GroupBox3.Width - 2, GroupBox3.Height - 2)
        '画Group边框右侧竖线
        e.Graphics.DrawLine(Pens.Red, GroupBox3.Width - 2, 7, GroupBox3.Width - 2, GroupBox3.Height - 2)
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click

    End Sub
End Class
End Namespace
