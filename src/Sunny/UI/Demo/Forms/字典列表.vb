Namespace Sunny.UI.Demo.Forms
' The eighteen editors of the 字典 page, each naming its table and the columns it edits. The page
' that builds one (字典, or 录入 for the four it opens as windows) is passed but not kept. The
' parameterless constructors serve the default instances of the other version's forms.

Public Class 入科科室列表
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("入科科室列表", "入科科室", "拼音简码")
    End Sub
End Class

Public Class 出科科室列表
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("出科科室列表", "出科科室", "拼音简码")
    End Sub
End Class

Public Class 院外医疗机构列表
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("院外医疗机构列表", "机构名称", "拼音简码")
    End Sub
End Class

Public Class 微生物列表
    Inherits 字典编辑
    Public Sub New()
        MyBase.New("微生物列表", "微生物名称", "拼音简码")
    End Sub
    Public Sub New(form As UIPage)
        Me.New()
    End Sub
End Class

Public Class 诊断列表
    Inherits 字典编辑
    Public Sub New()
        MyBase.New("诊断列表", "诊断名称", "拼音简码")
    End Sub
    Public Sub New(form As UIPage)
        Me.New()
    End Sub
End Class

Public Class 感染诊断列表
    Inherits 字典编辑
    Public Sub New()
        MyBase.New("感染诊断列表", "诊断名称", "拼音简码")
    End Sub
    Public Sub New(form As UIPage)
        Me.New()
    End Sub
End Class

Public Class 药物列表
    Inherits 字典编辑
    Public Sub New()
        MyBase.New("药物列表", "药物名称", "单剂量", "DDD值", "拼音简码")
    End Sub
    Public Sub New(form As UIPage)
        Me.New()
    End Sub
End Class

Public Class 医疗组
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("医疗组", "医疗组")
    End Sub
End Class

Public Class VTE评估时机
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("VTE评估时机", "VTE评估时机")
    End Sub
End Class

Public Class VTE基础预防
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("VTE基础预防", "VTE基础预防")
    End Sub
End Class

Public Class VTE物理预防
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("VTE物理预防", "VTE物理预防")
    End Sub
End Class

Public Class VTE药物预防
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("VTE药物预防", "VTE药物预防")
    End Sub
End Class

Public Class VTE辅助检查
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("VTE辅助检查", "VTE辅助检查")
    End Sub
End Class

Public Class VTE治疗措施
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("VTE治疗措施", "VTE治疗措施")
    End Sub
End Class

Public Class VTE事件
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("VTE事件", "VTE事件")
    End Sub
End Class

Public Class 其他
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("其他", "其他")
    End Sub
End Class

Public Class 用户
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("用户", "用户名", "密码", "权限")
    End Sub
End Class

''' <summary>
''' 查询 and 统计 read the 值 of the row 床位数 with the latest 结束日期.
''' </summary>
Public Class 结构数据
    Inherits 字典编辑
    Public Sub New(form As UIPage)
        MyBase.New("结构数据", "项目", "值", "开始日期", "结束日期")
    End Sub
End Class
End Namespace
