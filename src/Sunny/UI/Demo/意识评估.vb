' A Windows form that scores consciousness on two scales, GCS with three items and FOUR with four
' items. It saves each assessment as a row of the 意识评估 table, or hands the totals back to the 录入
' form that opened it. Each drop-down's TextChanged handler turns the chosen node into a subtotal
' box, then calls GCSSum or fourSum to refresh the total. On load, the grid is filled from the
' table and Xianshi copies a matching row's values into the boxes. Whether FhButton is visible
' decides if sex is defaulted on load and if the form is cleared after a save.
Namespace Sunny.UI.Demo
Public Class 意识评估

#Region "窗体定义"
    ''' <summary>
    ''' Entry form set only by the second constructor; FhButton_Click writes the GCS and FOUR totals
    ''' into its boxes, so it must be set whenever FhButton shows 返回.
    ''' </summary>
    Dim 录入 As 录入
    ''' <summary>
    ''' Query dialog built once with this form as argument and reused as a modal window by each
    ''' CxButton click.
    ''' </summary>
    Dim 意识评估2 As New Forms.意识评估2(Me)
    Sub New()

        InitializeComponent()
    End Sub
    Sub New(form As 录入)

        InitializeComponent()
        录入 = form
    End Sub
#End Region

#Region "窗体加载"
    Private Sub 意识评估_Load(sender As Object, e As EventArgs) Handles Me.Load

        PgrqDTP.Value = Now()
        ' A fresh Home is constructed here, so YyTB receives whatever text that new instance holds
        ' after construction, not text from a Home already on screen.
        Dim Home As New Home
        YyTB.Text = Home.YyTB.Text

        ' When FhButton is visible the sex box keeps its current choice; otherwise it starts at
        ' the first item.
        If FhButton.Visible = True Then
        Else
            XbCB.SelectedIndex = 0
        End If
        gcsTB.ForeColor = Color.Blue
        fourTB.ForeColor = Color.Blue
        ' Binding comes first because Xianshi reads its rows from DGV1.
        DGV1.DataSource = LoadClas2()
        Xianshi()
    End Sub

    ''' <summary>
    ''' Returns every row of 意识评估 via DBOperate, and makes the grid read-only before the caller
    ''' binds it.
    ''' </summary>
    Function LoadClas2() As DataTable
        DGV1.ReadOnly = True   '数据只读
        Dim sqlstr1 As String = "SELECT * FROM 意识评估"
        Dim t As DataTable = DBOperate(sqlstr1)
        Return t
    End Function
    ''' <summary>
    ''' Scans every grid row whose column 1 equals the 住院号 box. Each match overwrites the date and
    ''' both totals, so the last matching row in grid order wins; with no match the fields keep
    ''' their values.
    ''' </summary>
    Private Sub Xianshi()

        Dim p As Integer = DGV1.Rows.Count
        For i As Integer = 0 To p - 1 Step 1
            If DGV1.Rows(i).Cells(1).Value = ZyhTB.Text Then
                PgrqDTP.Value = DGV1.Rows(i).Cells("评估时间").Value
                gcsTB.Text = DGV1.Rows(i).Cells("GCS分").Value
                fourTB.Text = DGV1.Rows(i).Cells("FOUR分").Value
            End If
        Next
    End Sub
#End Region

#Region "GCS"

    ''' <summary>
    ''' Node 0 acts as the empty choice and blanks the subtotal. Otherwise the points come from the
    ''' Name of each later node whose text equals the shown text, parsed with CInt. For example,
    ''' choosing a node named 4 gives 4, and two nodes with the same text would add both.
    ''' </summary>
    Private Sub GCS1CTV_TextChanged(sender As Object, e As EventArgs) Handles gcs1CTV.TextChanged
        Dim j As Integer = 0
        If gcs1CTV.Nodes(0).Text = gcs1CTV.Text Then
            gcs1TB.Text = ""
        Else
            For i As Integer = 1 To gcs1CTV.Nodes.Count - 1
                If gcs1CTV.Nodes(i).Text = gcs1CTV.Text Then
                    j = j + CInt(gcs1CTV.Nodes(i).Name)
                End If
            Next
            gcs1TB.Text = j.ToString
        End If
        GCSSum()
    End Sub

    ''' <summary>
    ''' Same node-0 and Name-as-points rule as the first GCS item, applied to the second item.
    ''' </summary>
    Private Sub GCS2CTV_TextChanged(sender As Object, e As EventArgs) Handles gcs2CTV.TextChanged
        Dim j As Integer = 0
        If gcs2CTV.Nodes(0).Text = gcs2CTV.Text Then
            gcs2TB.Text = ""
        Else
            For i As Integer = 1 To gcs2CTV.Nodes.Count - 1
                If gcs2CTV.Nodes(i).Text = gcs2CTV.Text Then
                    j = j + CInt(gcs2CTV.Nodes(i).Name)
                End If
            Next

            gcs2TB.Text = j.ToString
        End If
        GCSSum()
    End Sub

    ''' <summary>
    ''' Same rule again for the third GCS item; every change ends by recomputing the GCS total.
    ''' </summary>
    Private Sub GCS3CTV_TextChanged(sender As Object, e As EventArgs) Handles gcs3CTV.TextChanged
        Dim j As Integer = 0
        If gcs3CTV.Nodes(0).Text = gcs3CTV.Text Then
            gcs3TB.Text = ""
        Else
            For i As Integer = 1 To gcs3CTV.Nodes.Count - 1
                If gcs3CTV.Nodes(i).Text = gcs3CTV.Text Then
                    j = j + CInt(gcs3CTV.Nodes(i).Name)
                End If
            Next

            gcs3TB.Text = j.ToString
        End If
        GCSSum()
    End Sub

    Private Sub GCSSum()
        ' Val turns a blank subtotal into 0. The total is blank when every item is blank,
        ' otherwise a number. Example: E 3 + V 4 + M 5 = 12.
        If gcs1TB.Text = "" And gcs2TB.Text = "" And gcs3TB.Text = "" Then
            gcsTB.Text = ""
        Else
            gcsTB.Text = Val(gcs1TB.Text) + Val(gcs2TB.Text) + Val(gcs3TB.Text)
        End If

    End Sub


    ''' <summary>
    ''' FOUR items use the same node-0 and Name-as-points rule as the GCS handlers, and each change
    ''' ends by recomputing the FOUR total.
    ''' </summary>
    Private Sub four1CTV_TextChanged(sender As Object, e As EventArgs) Handles four1CTV.TextChanged
        Dim j As Integer = 0
        If four1CTV.Nodes(0).Text = four1CTV.Text Then
            four1TB.Text = ""
        Else
            For i As Integer = 1 To four1CTV.Nodes.Count - 1
                If four1CTV.Nodes(i).Text = four1CTV.Text Then
                    j = j + CInt(four1CTV.Nodes(i).Name)
                End If
            Next
            four1TB.Text = j.ToString
        End If
        fourSum()
    End Sub

    Private Sub four2CTV_TextChanged(sender As Object, e As EventArgs) Handles four2CTV.TextChanged
        Dim j As Integer = 0
        If four2CTV.Nodes(0).Text = four2CTV.Text Then
            four2TB.Text = ""
        Else
            For i As Integer = 1 To four2CTV.Nodes.Count - 1
                If four2CTV.Nodes(i).Text = four2CTV.Text Then
                    j = j + CInt(four2CTV.Nodes(i).Name)
                End If
            Next

            four2TB.Text = j.ToString
        End If
        fourSum()
    End Sub

    Private Sub four3CTV_TextChanged(sender As Object, e As EventArgs) Handles four3CTV.TextChanged
        Dim j As Integer = 0
        If four3CTV.Nodes(0).Text = four3CTV.Text Then
            four3TB.Text = ""
        Else
            For i As Integer = 1 To four3CTV.Nodes.Count - 1
                If four3CTV.Nodes(i).Text = four3CTV.Text Then
                    j = j + CInt(four3CTV.Nodes(i).Name)
                End If
            Next

            four3TB.Text = j.ToString
        End If
        fourSum()
    End Sub

    Private Sub four4CTV_TextChanged(sender As Object, e As EventArgs) Handles four4CTV.TextChanged
        Dim j As Integer = 0
        If four4CTV.Nodes(0).Text = four4CTV.Text Then
            four4TB.Text = ""
        Else
            For i As Integer = 1 To four4CTV.Nodes.Count - 1
                If four4CTV.Nodes(i).Text = four4CTV.Text Then
                    j = j + CInt(four4CTV.Nodes(i).Name)
                End If
            Next

            four4TB.Text = j.ToString
        End If
        fourSum()

    End Sub

    ''' <summary>
    ''' Same blank rule as GCSSum, over four subtotals. A half-filled scale still gives a number,
    ''' e.g. 4 + 3 + blank + blank = 7; the save and return handlers reject such partial totals.
    ''' </summary>
    Private Sub fourSum()
        If four1TB.Text = "" And four2TB.Text = "" And four3TB.Text = "" And four4TB.Text = "" Then
            fourTB.Text = ""
        Else
            fourTB.Text = Val(four1TB.Text) + Val(four2TB.Text) + Val(four3TB.Text) + Val(four4TB.Text)
        End If
    End Sub
#End Region

#Region "查询保存返回"
    Private Sub CxButton_Click(sender As Object, e As EventArgs) Handles CxButton.Click
        意识评估2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Checks run in order: name and number (blocked only when both are blank), then at least one
    ''' scale scored, then each scored scale complete. A scale left wholly blank is allowed.
    ''' </summary>
    Private Sub BcButton_Click(sender As Object, e As EventArgs) Handles BcButton.Click
        If XmTB.Text = "" And ZyhTB.Text = "" Then
            UIMessageDialog.ShowMessageDialog("请输入姓名、住院号!", UILocalize.InfoTitle, False, Style, True)
        Else
            If gcsTB.Text = "" And fourTB.Text = "" Then
                UIMessageDialog.ShowMessageDialog("未进行评分，无法保存!", UILocalize.InfoTitle, False, Style, True)
            Else
                If gcsTB.Text <> "" Then
                    If gcs1TB.Text = "" OrElse gcs2TB.Text = "" OrElse gcs3TB.Text = "" Then
                        UIMessageDialog.ShowMessageDialog("GCS有评分，但评分不完整，无法保存!", UILocalize.InfoTitle, False, Style, True)
                        Exit Sub
                    End If
                End If
                If fourTB.Text <> "" Then
                    If four1TB.Text = "" OrElse four2TB.Text = "" OrElse four3TB.Text = "" OrElse four4TB.Text = "" Then
                        UIMessageDialog.ShowMessageDialog("FOUR有评分，但评分不完整，无法保存!", UILocalize.InfoTitle, False, Style, True)
                        Exit Sub
                    End If
                End If
                ' The key is the prefix plus the clock at save time as yyyyMMddHHmm, not PgrqDTP.
                ' Two saves within the same minute therefore share a key, and Yanzheng rejects the
                ' second.
                If BcButton.Text = "保存" Then
                    Dim crqsj As String = "意识评估" + Now.ToString("yyyyMMddHHmm")
                    Yanzheng(crqsj)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Escapes text for a single-quoted SQL literal by doubling each apostrophe, so it's becomes
    ''' it''s; Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Returns False without writing when 基本信息 already has 10 or more rows and the BBCheckBox of a
    ''' newly built Home is unchecked, or when a row with the same 时间戳 exists. Otherwise it inserts
    ''' the row and returns True.
    ''' </summary>
    Public Function Yanzheng(str As String) As Boolean
        Dim homeForm As New Home
        Dim sqlstr As String
        sqlstr = "SELECT * FROM 基本信息"
        Dim tips As DataTable = DBOperate(sqlstr)
        If tips.Rows.Count >= 10 And homeForm.BBCheckBox.Checked = False Then
            ShowWarningDialog("未注册版本，无法保存超过10条记录", True)
            Return False

        End If
        sqlstr = "SELECT * FROM 意识评估 WHERE 时间戳='" + SqlText(str) + "'"
        Dim t1 As DataTable = DBOperate(sqlstr)
        If t1.Rows.Count >= 1 Then
            ShowErrorDialog("该时间点（精确到分）已有数据，如有错误，可以删除该时间点数据后重新评估，注意评估时间点的选择", True)
            Return False
        End If
        ' Column order pairs gcs1 to gcs3 with GCSE, GCSV, GCSM, and four1 to four4 with FOURE,
        ' FOURM, FOURB, FOURR; the time is written as yyyy-MM-dd HH:mm.
        sqlstr = "INSERT INTO 意识评估(姓名,住院号,性别,年龄,床号,评估时间,
GCS分,GCSE,GCSV,GCSM,
FOUR分,FOURE,FOURM,FOURB,FOURR,
时间戳,用户名) VALUES('" + SqlText(XmTB.Text) + "','" + SqlText(ZyhTB.Text) + "','" + SqlText(XbCB.Text) + "','" + SqlText(NlTB.Text) + "','" + SqlText(ChTB.Text) + "','" + PgrqDTP.Value.ToString("yyyy-MM-dd HH:mm") + "',
'" + SqlText(gcsTB.Text) + "','" + SqlText(gcs1TB.Text) + "','" + SqlText(gcs2TB.Text) + "','" + SqlText(gcs3TB.Text) + "',
'" + SqlText(fourTB.Text) + "','" + SqlText(four1TB.Text) + "','" + SqlText(four2TB.Text) + "','" + SqlText(four3TB.Text) + "','" + SqlText(four4TB.Text) + "',
'" + SqlText(str) + "','" + SqlText(yhm) + "')"
        ShowSuccessTip("保存成功", 1000, True)
        ' Clearing happens only when FhButton is hidden. The statement text is already built, so
        ' the reset does not change what is stored.
        If FhButton.Visible = True Then
        Else
            Fk()
        End If
        Dim t As DataTable = DBOperate(sqlstr)
        Return True
    End Function


    ''' <summary>
    ''' Resets every entry box, including the hidden HC3TB. The drop-downs are cleared first, since
    ''' their TextChanged writes the totals. It also sets sex back to the first item and the time to now.
    ''' </summary>
    Public Sub Fk()
        Dim CTV As UIComboTreeView() = New UIComboTreeView() {
                            gcs1CTV, gcs2CTV, gcs3CTV, four1CTV, four2CTV, four3CTV, four4CTV}
        ' Setting a drop-down to blank fires its handler; unless node 0's text is blank, the
        ' handler writes 0 as the subtotal, which the next loop then wipes.
        For Each CTV1 As UIComboTreeView In CTV
            CTV1.Text = ""
        Next
        Dim tb As UITextBox() = New UITextBox() {
            HC3TB, XmTB, ZyhTB, NlTB, ChTB, gcsTB, gcs1TB, gcs2TB, gcs3TB, fourTB, four1TB, four2TB, four3TB, four4TB}
        For Each textBox As UITextBox In tb
            textBox.Text = ""
        Next
        XbCB.SelectedIndex = 0
        PgrqDTP.Value = Now()

    End Sub

    Private Sub FhButton_Click(sender As Object, e As EventArgs) Handles FhButton.Click
        ' Any caption other than 返回 turns this button into a reset: BcButton is set back to 保存 and
        ' the form is cleared.
        If FhButton.Text = "返回" Then
            ' With nothing scored, closing after confirmation leaves 录入 untouched; answering no
            ' keeps the form open.
            If gcsTB.Text = "" And fourTB.Text = "" Then
                If ShowAskDialog("未进行评分，如确定此页关闭，不返回数据", True) Then
                    Close()
                Else
                End If

            Else
                ' Same completeness checks as BcButton. Only after they pass are both totals, one
                ' possibly blank, copied into 录入 before closing.
                If gcsTB.Text <> "" Then
                    If gcs1TB.Text = "" OrElse gcs2TB.Text = "" OrElse gcs3TB.Text = "" Then
                        UIMessageDialog.ShowMessageDialog("GCS有评分，但评分不完整，无法保存!", UILocalize.InfoTitle, False, Style, True)
                        Exit Sub
                    End If

                End If
                If fourTB.Text <> "" Then
                    If four1TB.Text = "" OrElse four2TB.Text = "" OrElse four3TB.Text = "" OrElse four4TB.Text = "" Then
                        UIMessageDialog.ShowMessageDialog("four有评分，但评分不完整，无法保存!", UILocalize.InfoTitle, False, Style, True)
                        Exit Sub
                    End If

                End If
                录入.GCSTB.Text = gcsTB.Text
                录入.FOURTB.Text = fourTB.Text
                Close()
            End If

        Else
            BcButton.Text = "保存"
            Fk()
        End If
    End Sub
#End Region

    Private Sub 意识评估_Initialize(sender As Object, e As EventArgs) Handles Me.Initialize

    End Sub
End Class
End Namespace
