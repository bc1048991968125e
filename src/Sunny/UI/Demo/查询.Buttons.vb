Imports Sunny.UI
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Graphics

Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.DataVisualization.Charting



Imports ClosedXML.Excel
Imports System.Data.SqlClient

Namespace Sunny.UI.Demo


    Partial Public Class 查询
        Inherits UIPage

        ''' <summary>
        ''' Opens the chosen stay in the page's 录入 to be changed: its fields, its 药物, 感染 and VTE数据
        ''' rows and its Bundle items, with 住院号, 住院次数 and 唯一值 kept in HC1TB, HC2TB and HC3TB for Gx.
        ''' Only the row's own 用户名 or a 管理员 may change it. Gx closes 录入 when it has saved, so a
        ''' closed one is made anew.
        ''' </summary>
        Private Sub XgButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XgButton.Click
            If Not Chosen() Then Exit Sub
            Dim r As DataRow = CType(jbxxDGV.Rows(RowIndex).DataBoundItem, DataRowView).Row
            If r("用户名").ToString() <> yhm And qx <> "管理员" Then
                ShowWarningTip("仅能修改自己录入的数据！", 1000)
                Exit Sub
            End If
            If 录入.IsDisposed Then 录入 = New 录入(Me)
            录入.Show()
            录入.Fk()
            录入.Button1.Text = "更新"
            录入.RkrqDTP.Value = CDate(r("入科日期"))
            录入.CkrqDTP.Value = CDate(r("出科日期"))
            ' Boxes that enable others come before them, and each source box before the one it computes.
            Dim checks = {(录入.RgqdCB, "人工气道"), (录入.BgCB, "拔管"), (录入.FjhbgCB, "非计划拔管"), (录入.Zcg48CB, "48h再插管"),
                (录入.FjhzrCB, "非计划转入ICU"), (录入.Cf48CB, "48h重返ICU"), (录入.VTECB, "VTE"), (录入.DVTCB, "DVT"), (录入.PECB, "PE"),
                (录入.KjywCB, "抗菌药物"), (录入.BysjCB, "病原送检"), (录入.bysj1CB, "培养"), (录入.bysj2CB, "显微镜检查"),
                (录入.bysj3CB, "免疫学检测"), (录入.bysj4CB, "分子快速诊断"), (录入.bysj5CB, "相关标志物"), (录入.GrCB, "是否感染"),
                (录入.YgCB, "院感"), (录入.NyCB, "耐药"), (录入.VAPCB, "VAP"), (录入.CRBSICB, "CRBSI"), (录入.CAUTICB, "CAUTI"),
                (录入.grxxkCB, "感染性休克"), (录入.Bundle1CB, "1hBundle"), (录入.Bundle3CB, "3hBundle"), (录入.Bundle6CB, "6hBundle"),
                (录入.ARDScb0, "ARDS"), (录入.ARDScb1, "ARDS小潮气量"), (录入.ARDScb2, "ARDS俯卧位通气"), (录入.en48CB, "48h内EN"),
                (录入.jxnssCB, "急性脑损伤")}
            For Each c In checks
                c.Item1.Checked = r(c.Item2).ToString() = "是"
            Next
            录入.kjywRB1.Checked = r("抗菌药目的").ToString() = "治疗"
            录入.kjywRB2.Checked = r("抗菌药目的").ToString() = "预防"
            Dim texts As (Control, String)() = {(录入.XmTB, "姓名"), (录入.ZyhTB, "住院号"), (录入.XbCB, "性别"), (录入.NlTB, "年龄"),
                (录入.ChTB, "床号"), (录入.YlzCBB, "医疗组"), (录入.ZytsTB, "住院天数"), (录入.RkksCBB, "入科科室"), (录入.CkqxCBB, "出科科室"),
                (录入.ApacheTB, "APACHEII评分"), (录入.RTB, "R"), (录入.SofaTB, "SOFA"), (录入.YwsTB, "药物数"), (录入.DDDsTB, "DDDs"),
                (录入.AUDTB, "AUD"), (录入.bysj6TB, "其他"), (录入.RkzdTB, "入科诊断"), (录入.CkzdTB, "出科诊断"),
                (录入.TqsjTB, "有创机械通气时间"), (录入.TqtsTB, "有创机械通气天数"), (录入.NgtsTB, "留置尿管天数"),
                (录入.DgtsTB, "留置血管内导管天数"), (录入.ZycsTB, "住院次数"), (录入.TsjlRTB, "特殊记录"), (录入.qtCTV, "自定义"),
                (录入.NUTRICTB, "NUTRIC"), (录入.NRSTB, "NRS"), (录入.CPOTTB, "CPOT"), (录入.BPSTB, "BPS"), (录入.RASSTB, "RASS"),
                (录入.SASTB, "SAS"), (录入.GCSTB, "GCS"), (录入.FOURTB, "FOUR"), (录入.HC1TB, "住院号"), (录入.HC2TB, "住院次数"),
                (录入.HC3TB, "唯一值")}
            For Each t In texts
                t.Item1.Text = r(t.Item2).ToString()
            Next
            Dim key As String = r("唯一值").ToString()
            Dim b As DataTable = DBOperate(Mdb, "SELECT * FROM Bundle WHERE 唯一值=?", key)
            If b.Rows.Count > 0 Then
                Dim items = {(录入.CB11, "测定乳酸"), (录入.CB12, "留取血培养"), (录入.CB13, "广谱抗菌药物"), (录入.CB14, "开始液体复苏"),
                    (录入.CB15, "血管活性药物"), (录入.CB31, "容量评估"), (录入.CB32, "病程记录"), (录入.CB61, "复测乳酸"),
                    (录入.CB62, "CVP监测"), (录入.CB63, "ScVO2或SVO2监测")}
                For Each c In items
                    c.Item1.Checked = b.Rows(0)(c.Item2).ToString() = "是"
                Next
            End If
            ' Gx reads the grids by position: the first 5, 7 and 21 columns of each table.
            For Each y As DataRow In DBOperate(Mdb, "SELECT * FROM 药物 WHERE 唯一值=?", key).Rows
                录入.YwDGV2.Rows.Add(y.ItemArray.Take(5).ToArray())
            Next
            For Each g As DataRow In DBOperate(Mdb, "SELECT * FROM 感染 WHERE 唯一值=?", key).Rows
                录入.GrwswDGV.Rows.Add(g.ItemArray.Take(7).ToArray())
            Next
            For Each v As DataRow In DBOperate(Mdb, "SELECT * FROM VTE数据 WHERE 唯一值=?", key).Rows
                录入.VTEDGV.Rows.Add(v.ItemArray.Take(21).ToArray())
            Next
        End Sub

        ''' <summary>
        ''' Copies database\icu.mdb to 我的文档\ICU质控软件数据备份\icu.mdb, making the folder when missing.
        ''' Load reads the age of this copy for its backup prompt.
        ''' </summary>
        Private Sub BfButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BfButton.Click
            Dim DataPath As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\ICU质控软件数据备份\"
            System.IO.Directory.CreateDirectory(DataPath)
            System.IO.File.Copy(Mdb, DataPath & "icu.mdb", True)
            ShowSuccessTip("数据库备份成功！", 1000)
        End Sub

        ''' <summary>
        ''' Copies the backup back over database\icu.mdb after confirmation, then shows its stays; entries
        ''' made since that backup are lost.
        ''' </summary>
        Private Sub HfButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HfButton.Click
            Dim backup As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\ICU质控软件数据备份\icu.mdb"
            If Not System.IO.File.Exists(backup) Then
                ShowWarningDialog("没有在 我的文档\ICU质控软件数据备份\ 中发现可以恢复的数据库！")
                Exit Sub
            End If
            If ShowAskDialog("待恢复的数据库备份时间:" & System.IO.File.GetLastWriteTime(backup) & vbCrLf & vbCrLf &
"恢复数据库会丢失最近的数据，确定要恢复备份文件吗？") Then
                System.IO.File.Copy(backup, Mdb, True)
                CxButton.PerformClick()
                ShowSuccessTip("成功恢复数据库！", 1000)
            End If
        End Sub

        ''' <summary>
        ''' Saves the listed stays, with a header row, as an .xlsx file that the user names.
        ''' </summary>
        Private Sub DcButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DcButton.Click
            Dim dlg As New SaveFileDialog With {.Filter = "Excel 工作簿(*.xlsx)|*.xlsx", .FileName = "基本信息.xlsx"}
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
            Using book As New XLWorkbook()
                book.Worksheets.Add(CType(jbxxDGV.DataSource, DataTable), "基本信息")
                book.SaveAs(dlg.FileName)
            End Using
            ShowSuccessTip("导出成功", 1000)
        End Sub

        ''' <summary>
        ''' Writes the statistics shown on the tabs into the TJB template that Load put in Grid, with the
        ''' period in B2, and saves it as an .xlsx file that the user names.
        ''' </summary>
        Private Sub DytjbButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DytjbButton.Click
            ' One entry a template row from row 6: the boxes for columns B, C and D. Nothing passes over
            ' a section caption.
            Dim rows As UITextBox()() = {
                ({RsTB}), ({ManTB}), ({WomenTB}), ({PjnlTB}), ({PjzyrTB}), ({Zy30TB}), ({WckTB}), ({SwfqTB}), ({SjswlTB}), ({YjswlTB}), ({BhbszsTB}),
                ({cwsTB}), ({zcrsTB}), ({cwcrsTB}), ({cwsylTB}), Nothing,
                ({pf010aTB, pf010bTB, pf010cTB}), ({pf1015aTB, pf1015bTB, pf1015cTB}), ({pf1520aTB, pf1520bTB, pf1520cTB}),
                ({pf2025aTB, pf2025bTB, pf2025cTB}), ({pf25aTB, pf25bTB, pf25cTB}), ({pf15aTB, pf15bTB, pf15cTB}), ({YjswlTB}), Nothing,
                ({gr1a, gr1b}), ({gr2a, gr2b}), ({grbw1a, grbw1b}), ({grbw2a, grbw2b}), ({grbw3a, grbw3b}), ({grbw4a, grbw4b}), ({grbw5a, grbw5b}),
                ({grbw6a, grbw6b}), ({grbw7a, grbw7b}), ({grbw8a, grbw8b}), ({grbw9a, grbw9b}), ({gr3a, gr3b}), Nothing,
                ({VAPa, VAPc, VAPb}), ({CRBSIa, CRBSIc, CRBSIb}), ({CAUTIa, CAUTIc, CAUTIb}), Nothing,
                ({zbj1a, zbj1b}), ({zbj2a, zbj2b}), ({zbj3a, zbj3b}), ({zbj4a, zbj4b}), ({zbj5a, zbj5b}), ({zbj6a, zbj6b}), ({zbj7a, zbj7b}),
                ({zbj8a, zbj8b}), ({zbj9a, zbj9b}), ({zbj10a, zbj10b}), Nothing,
                ({KjywsyrsTBa, KjywsyrsTBb}), ({kjywTB1a, kjywTB1b}), ({kjywTB2a, kjywTB2b}), ({kjywTB3a, kjywTB3b}), ({KjywsyqdTB}),
                ({BysjrsTBa, BysjrsTBb}), ({Bysj1TBa, Bysj1TBb}), ({Bysj2TBa, Bysj2TBb}), ({Bysj3TBa, Bysj3TBb}), ({Bysj4TBa, Bysj4TBb}),
                ({Bysj5TBa, Bysj5TBb}), ({Bysj6TBa, Bysj6TBb}), Nothing,
                ({RgqdrsTBa, RgqdrsTBb}), ({QgcgbgrsTBa, QgcgbgrsTBb}), ({FjhbgrsTBa, FjhbgrsTBb}), ({Zbg48rsTBa, Zbg48rsTBb}),
                ({FjhzrrsTBa, FjhzrrsTBb}), ({Cf48rsTBa, Cf48rsTBb}), Nothing,
                ({grxxka, grxxkb}), ({B1a, B1b}), ({B3a, B3b}), ({B6a, B6b}), ({B136a, B136b}), Nothing,
                ({rqfb1a, rqfb1b}), ({rqfb2a, rqfb2b}), ({rqfb3a, rqfb3b}), ({rqfb4a, rqfb4b}), ({rqfb5a, rqfb5b}), ({rqfb6a, rqfb6b}),
                ({rqfb7a, rqfb7b}), ({rqfb8a, rqfb8b}), ({rqfb9a, rqfb9b}), ({rqfb10a, rqfb10b}), Nothing,
                ({VTErsTBa, VTErsTBb}), ({DVTrsTBa, DVTrsTBb}), ({PErsTBa, PErsTBb}), ({vte4TBa, vte4TBb}), ({vte3TBa, vte3TBb}),
                ({vte6TBa, vte6TBb}), ({vte5TBa, vte5TBb}), ({pg0TBa, pg0TBb}), ({pg2TBa, pg2TBb}), ({pg3TBa, pg3TBb}), ({pg5TBa, pg5TBb}),
                ({pg6TBa, pg6TBb}), ({yf0TBa, yf0TBb}), ({yf1TBa, yf1TBb}), ({yf2TBa, yf2TBb}), ({yf3TBa, yf3TBb}), ({yf4TBa, yf4TBb}),
                ({yf5TBa, yf5TBb}), ({yf6TBa, yf6TBb}), ({yf7TBa, yf7TBb}), ({fzjcTBa, fzjcTBb}), ({zlcsTBa, zlcsTBb}), ({xgsjTBa, xgsjTBb}), Nothing,
                ({ARDSTB0a, ARDSTB0b}), ({ARDSTB1a, ARDSTB1b}), ({ARDSTB2a, ARDSTB2b}), ({jxnssTB1a, jxnssTB1b}), ({jxnssTB2a, jxnssTB2b}),
                ({enTB1a, enTB1b}), ({enTB2a, enTB2b}), ({qtTBa, qtTBb})}
            Dim sheet As Worksheet = Grid.CurrentWorksheet
            sheet.SetCellData(New CellPosition("B2"), If(KjcxCB.Checked, Year.Text & "年" & Month.Text & "月",
                If(RkrqCB.Checked, KsrqDTP.Value.ToString("yyyy-MM-dd") & " ~ " & JsrqDTP.Value.ToString("yyyy-MM-dd"), "全部")))
            sheet.SetCellData(New CellPosition("A30"), gr1L.Text)
            For i = 0 To rows.Length - 1
                If rows(i) Is Nothing Then Continue For
                For j = 0 To rows(i).Length - 1
                    sheet.SetCellData(New CellPosition(ChrW(AscW("B"c) + j) & (i + 6)), rows(i)(j).Text)
                Next
            Next
            Dim dlg As New SaveFileDialog With {.Filter = "Excel 工作簿(*.xlsx)|*.xlsx", .FileName = "ICU质控统计表.xlsx"}
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
            Grid.Save(dlg.FileName, unvell.ReoGrid.IO.FileFormat.Excel2007)
            ShowSuccessTip("导出成功", 1000)
        End Sub

        ''' <summary>
        ''' Opens the trend chart of the monthly 出科人数, mean APACHE II and mean R. It is shown as a dialog,
        ''' which closing hides rather than disposes, so the field serves each time.
        ''' </summary>
        Private Sub QstjbButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles QstjbButton.Click
            趋势图.ShowDialog()
        End Sub
    End Class

    Module Program
        ''' <summary>
        ''' 应用程序的主入口点。
        ''' </summary>
        <STAThread>
        Sub Main()
            Application.EnableVisualStyles()
            Application.SetCompatibleTextRenderingDefault(False)

            Dim loginForm As New 登录
            ' 显示登录窗体
            Application.Run(loginForm)

            Dim showMain = loginForm.DialogResult = DialogResult.OK
            If showMain Then Application.Run(New FHeaderMain())
        End Sub
    End Module

End Namespace
