Namespace Sunny.UI.Demo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 帮助
    Inherits UIPage

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.BzRTB = New Sunny.UI.UIRichTextBox()
        Me.SuspendLayout()
        '
        'BzRTB
        '
        Me.BzRTB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BzRTB.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.BzRTB.Name = "BzRTB"
        Me.BzRTB.ReadOnly = True
        Me.BzRTB.TabIndex = 0
        Me.BzRTB.Text = "ICU质控软件 使用说明" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) &
            "主页：显示软件名称；填写医院名称后点「保存」，打印的评分表以此为表头。" & Global.Microsoft.VisualBasic.ChrW(10) &
            "录入：录入患者的基本信息、感染、Bundle、抗菌药物和VTE数据，可从此处打开各评分表，评分结果带回录入页。" & Global.Microsoft.VisualBasic.ChrW(10) &
            "查询：按日期查询、统计质控指标，查看趋势图，导出统计表和EXCEL；「备份」「恢复」用于数据库的备份与恢复。" & Global.Microsoft.VisualBasic.ChrW(10) &
            "字典：维护科室、医疗机构、诊断、微生物、药物、医疗组、VTE各项、结构数据和用户等字典。" & Global.Microsoft.VisualBasic.ChrW(10) &
            "评分：APACHE II、SOFA、VTE（Caprini、Padua、出血评估、Wells）、镇痛镇静、意识评估和NUTRIC评分，可保存、查询、打印。" & Global.Microsoft.VisualBasic.ChrW(10) &
            "用户：点击左上角的用户名可修改本人的密码。" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) &
            "未注册版本（试用版本）最多保存10条记录。"
        '
        '帮助
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 781)
        Me.Controls.Add(Me.BzRTB)
        Me.Font = New System.Drawing.Font("微软雅黑", 12.0!)
        Me.Name = "帮助"
        Me.Text = "帮助"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BzRTB As Sunny.UI.UIRichTextBox
End Class
End Namespace
