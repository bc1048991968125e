' Fills this form's tab pages when it loads: eighteen list forms are each created with this form
' passed to their constructor, turned into child controls, given a caption on their own page,
' stripped of their border and docked to fill it. After all pages are filled, the first page is
' selected. Each list form lives inside its tab page, so it is shown, resized and hidden along
' with that page rather than as a separate window.
Namespace Sunny.UI.Demo
Public Class 字典
    ''' <summary>
    ''' InitializeComponent has to run before the Load handler, because that handler uses TabPage1
    ''' to TabPage18 and UTC3, which the designer code creates.
    ''' </summary>
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。

    End Sub

    ''' <summary>
    ''' Every block below follows the same order, so a new page should copy it step by step. Only
    ''' the form type, the target page and the caption change from block to block.
    ''' </summary>
    Private Sub 字典_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Frm1 = New Forms.入科科室列表(Me)
        ' TopLevel must be cleared before Parent is assigned, because WinForms throws when a
        ' top-level form is added to another control.
        Frm1.TopLevel = False
        Frm1.Parent = TabPage1
        ' The caption set here replaces any text the designer gave this page.
        TabPage1.Text = "入科科室"
        Frm1.FormBorderStyle = FormBorderStyle.None
        ' Dock Fill, together with the missing border, makes the child cover the whole page and
        ' resize with it.
        Frm1.Dock = DockStyle.Fill
        ' An embedded form stays hidden until Show is called, even after it has been given a
        ' parent.
        Frm1.Show()

        Dim Frm2 = New Forms.出科科室列表(Me)
        Frm2.TopLevel = False
        Frm2.Parent = TabPage2
        TabPage2.Text = "出科科室"
        Frm2.FormBorderStyle = FormBorderStyle.None
        Frm2.Dock = DockStyle.Fill
        Frm2.Show()

        Dim Frm3 = New Forms.院外医疗机构列表(Me)
        Frm3.TopLevel = False
        Frm3.Parent = TabPage3
        TabPage3.Text = "院外医疗机构"
        Frm3.FormBorderStyle = FormBorderStyle.None
        Frm3.Dock = DockStyle.Fill
        Frm3.Show()

        Dim Frm4 = New Forms.微生物列表(Me)
        Frm4.TopLevel = False
        Frm4.Parent = TabPage4
        TabPage4.Text = "微生物名称"
        Frm4.FormBorderStyle = FormBorderStyle.None
        Frm4.Dock = DockStyle.Fill
        Frm4.Show()

        Dim Frm5 = New Forms.诊断列表(Me)
        Frm5.TopLevel = False
        Frm5.Parent = TabPage5
        TabPage5.Text = "诊断"
        Frm5.FormBorderStyle = FormBorderStyle.None
        Frm5.Dock = DockStyle.Fill
        Frm5.Show()

        Dim Frm6 = New Forms.感染诊断列表(Me)
        Frm6.TopLevel = False
        Frm6.Parent = TabPage6
        TabPage6.Text = "感染诊断"
        Frm6.FormBorderStyle = FormBorderStyle.None
        Frm6.Dock = DockStyle.Fill
        Frm6.Show()

        Dim Frm7 = New Forms.药物列表(Me)
        Frm7.TopLevel = False
        Frm7.Parent = TabPage7
        TabPage7.Text = "抗生素"
        Frm7.FormBorderStyle = FormBorderStyle.None
        Frm7.Dock = DockStyle.Fill
        Frm7.Show()

        Dim Frm8 = New Forms.医疗组(Me)
        Frm8.TopLevel = False
        Frm8.Parent = TabPage8
        TabPage8.Text = "医疗组"
        Frm8.FormBorderStyle = FormBorderStyle.None
        Frm8.Dock = DockStyle.Fill
        Frm8.Show()

        Dim Frm9 = New Forms.VTE评估时机(Me)
        Frm9.TopLevel = False
        Frm9.Parent = TabPage9
        TabPage9.Text = "VTE评估时机"
        Frm9.FormBorderStyle = FormBorderStyle.None
        Frm9.Dock = DockStyle.Fill
        Frm9.Show()

        Dim Frm10 = New Forms.VTE基础预防(Me)
        Frm10.TopLevel = False
        Frm10.Parent = TabPage10
        TabPage10.Text = "VTE基础预防"
        Frm10.FormBorderStyle = FormBorderStyle.None
        Frm10.Dock = DockStyle.Fill
        Frm10.Show()

        Dim Frm11 = New Forms.VTE物理预防(Me)
        Frm11.TopLevel = False
        Frm11.Parent = TabPage11
        TabPage11.Text = "VTE物理预防"
        Frm11.FormBorderStyle = FormBorderStyle.None
        Frm11.Dock = DockStyle.Fill
        Frm11.Show()

        Dim Frm12 = New Forms.VTE药物预防(Me)
        Frm12.TopLevel = False
        Frm12.Parent = TabPage12
        TabPage12.Text = "VTE药物预防"
        Frm12.FormBorderStyle = FormBorderStyle.None
        Frm12.Dock = DockStyle.Fill
        Frm12.Show()

        Dim Frm13 = New Forms.VTE辅助检查(Me)
        Frm13.TopLevel = False
        Frm13.Parent = TabPage13
        TabPage13.Text = "VTE辅助检查"
        Frm13.FormBorderStyle = FormBorderStyle.None
        Frm13.Dock = DockStyle.Fill
        Frm13.Show()

        Dim Frm14 = New Forms.VTE治疗措施(Me)
        Frm14.TopLevel = False
        Frm14.Parent = TabPage14
        TabPage14.Text = "VTE治疗措施"
        Frm14.FormBorderStyle = FormBorderStyle.None
        Frm14.Dock = DockStyle.Fill
        Frm14.Show()

        Dim Frm15 = New Forms.VTE事件(Me)
        Frm15.TopLevel = False
        Frm15.Parent = TabPage15
        TabPage15.Text = "VTE事件"
        Frm15.FormBorderStyle = FormBorderStyle.None
        Frm15.Dock = DockStyle.Fill
        Frm15.Show()

        Dim Frm16 = New Forms.其他(Me)
        Frm16.TopLevel = False
        Frm16.Parent = TabPage16
        TabPage16.Text = "其他"
        Frm16.FormBorderStyle = FormBorderStyle.None
        Frm16.Dock = DockStyle.Fill
        Frm16.Show()

        Dim Frm17 = New Forms.用户(Me)
        Frm17.TopLevel = False
        Frm17.Parent = TabPage17
        TabPage17.Text = "用户"
        Frm17.FormBorderStyle = FormBorderStyle.None
        Frm17.Dock = DockStyle.Fill
        Frm17.Show()

        ' The last page follows the same pattern as the first seventeen, so the numbered forms and
        ' pages line up one to one.
        Dim Frm18 = New Forms.结构数据(Me)
        Frm18.TopLevel = False
        Frm18.Parent = TabPage18
        TabPage18.Text = "结构数据"
        Frm18.FormBorderStyle = FormBorderStyle.None
        Frm18.Dock = DockStyle.Fill
        Frm18.Show()

        ' Selecting the first page last makes the window open on the first page, whatever page was
        ' selected in the designer.
        UTC3.SelectedTab = TabPage1
    End Sub
End Class
End Namespace
