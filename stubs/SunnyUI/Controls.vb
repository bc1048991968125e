' Stand-in for the SunnyUI control library (namespace Sunny.UI), which no package registry here serves.
' Each control is the Windows Forms control that Mono runs, with the members the project's files call.
' Colours, styles and other looks only keep the value they are given.
Imports System.ComponentModel

Namespace Global.Sunny.UI

    ''' <summary>
    ''' SunnyUI's own UIStyle enum has more members, such as Purple. Only these six are declared
    ''' here.
    ''' </summary>
    Public Enum UIStyle
        Custom = 0
        Blue = 1
        Green = 2
        Orange = 3
        Red = 4
        Gray = 5
    End Enum

    Public Enum UIDropDownStyle
        DropDown
        DropDownList
    End Enum

    Public Enum UIMenuStyle
        Custom
        Black
        White
    End Enum

    Public Class UILabel
        Inherits Label
        Public Property Style As UIStyle
    End Class

    Public Class UILinkLabel
        Inherits LinkLabel
        Public Property Style As UIStyle
    End Class

    Public Class UIButton
        Inherits Button
        Public Property Style As UIStyle
        Public Property StyleCustomMode As Boolean
        Public Property TipsFont As Font
        Public Property FillColor As Color
        Private spaceDown As Boolean

        ' As on Windows, Space clicks on its key-up only after the button's own Space key-down.
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyData = Keys.Space Then spaceDown = True
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnKeyUp(e As KeyEventArgs)
            If e.KeyData = Keys.Space AndAlso Not spaceDown Then Return
            spaceDown = False
            MyBase.OnKeyUp(e)
        End Sub
    End Class

    Public Class UIGroupBox
        Inherits GroupBox
        Public Property Style As UIStyle
        Public Property RectColor As Color
        Public Property FillColor As Color
    End Class

    Public Class UITextBox
        Inherits TextBox
        Public Property Style As UIStyle
        Public Property StyleCustomMode As Boolean
        Public Property FillColor As Color
        Public Property RectColor As Color
        Public Property Watermark As String
        Public Property Maximum As Double
        Public Property Minimum As Double

        Public Property TextAlignment As ContentAlignment
            Get
                Return If(TextAlign = HorizontalAlignment.Center, ContentAlignment.MiddleCenter, If(TextAlign = HorizontalAlignment.Right, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft))
            End Get
            Set(value As ContentAlignment)
                Select Case value
                    Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter
                        TextAlign = HorizontalAlignment.Center
                    Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                        TextAlign = HorizontalAlignment.Right
                    Case Else
                        TextAlign = HorizontalAlignment.Left
                End Select
            End Set
        End Property

        Public Property IntValue As Integer
            Get
                Dim v As Integer
                Integer.TryParse(Text, v)
                Return v
            End Get
            Set(value As Integer)
                Text = value.ToString()
            End Set
        End Property

        Public Property DoubleValue As Double
            Get
                Dim v As Double
                Double.TryParse(Text, v)
                Return v
            End Get
            Set(value As Double)
                Text = value.ToString()
            End Set
        End Property
    End Class

    Public Class UIRichTextBox
        Inherits RichTextBox
        Public Property Style As UIStyle
        Public Property FillColor As Color
    End Class

    Public Class UICheckBox
        Inherits CheckBox
        Public Property Style As UIStyle
        Public Property CheckBoxColor As Color
        Public Property ImageSize As Integer
        ''' <summary>Kept, not applied: the padding is where the box is drawn, which the base control does itself.</summary>
        Public Shadows Property Padding As Padding
        Public Event ValueChanged(sender As Object, value As Boolean)

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent ValueChanged(Me, Checked)
        End Sub
    End Class

    Public Class UIRadioButton
        Inherits RadioButton
        Public Property Style As UIStyle
        Public Property RadioButtonColor As Color
        Public Property ImageSize As Integer
        ''' <summary>Kept, not applied: the padding is where the box is drawn, which the base control does itself.</summary>
        Public Shadows Property Padding As Padding
        Public Event ValueChanged(sender As Object, value As Boolean)

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent ValueChanged(Me, Checked)
        End Sub
    End Class

    Public Class UIComboBox
        Inherits ComboBox
        Public Property Style As UIStyle
        Public Property FillColor As Color
        Public Property Watermark As String
        Public Property TextAlignment As ContentAlignment

        Public Shadows Property DropDownStyle As UIDropDownStyle
            Get
                Return If(MyBase.DropDownStyle = ComboBoxStyle.DropDownList, UIDropDownStyle.DropDownList, UIDropDownStyle.DropDown)
            End Get
            Set(value As UIDropDownStyle)
                MyBase.DropDownStyle = If(value = UIDropDownStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property
    End Class

    ''' <summary>A drop-down tree: its Text shows the chosen node, or the checked nodes where the nodes carry check boxes.</summary>
    ''' <remarks>With DropDownStyle DropDownList there is no typed text, only a pick from the tree.</remarks>
    Public Class UIComboTreeView
        Inherits UIComboBox
        Private ReadOnly tree As New TreeView With {.Dock = DockStyle.Fill, .BorderStyle = BorderStyle.None}
        Private ReadOnly host As New ToolStripControlHost(tree)
        Private ReadOnly dropDown As New ToolStripDropDown With {.Padding = Padding.Empty}

        ''' <summary>A list shows only its items, so each text set or picked becomes one of them.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If DropDownStyle = UIDropDownStyle.DropDownList AndAlso Not Items.Contains(If(value, "")) Then Items.Add(If(value, ""))
                MyBase.Text = value
            End Set
        End Property

        ''' <summary>A list takes no typed key, arrow or wheel: only a pick from the tree, or the code's Text, changes it.</summary>
        Protected Overrides Sub WndProc(ByRef m As Message)
            Const WM_KEYDOWN = &H100, WM_CHAR = &H102, WM_MOUSEWHEEL = &H20A
            If DropDownStyle = UIDropDownStyle.DropDownList AndAlso (m.Msg = WM_KEYDOWN OrElse m.Msg = WM_CHAR OrElse m.Msg = WM_MOUSEWHEEL) Then Return
            MyBase.WndProc(m)
        End Sub

        ''' <summary>As on Windows, a list's text changes with its chosen item.</summary>
        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If DropDownStyle = UIDropDownStyle.DropDownList Then OnTextChanged(EventArgs.Empty)
        End Sub

        Public Sub New()
            dropDown.Items.Add(host)
            AddHandler tree.AfterCheck, Sub(s, e) Text = String.Join("; ", CheckedTexts(tree.Nodes))
            AddHandler tree.NodeMouseClick, Sub(s, e)
                                                If Not CheckBoxes AndAlso e.Node.Nodes.Count = 0 Then
                                                    Text = e.Node.Text
                                                    dropDown.Close()
                                                End If
                                            End Sub
        End Sub

        Public ReadOnly Property Nodes As TreeNodeCollection
            Get
                Return tree.Nodes
            End Get
        End Property

        Public Property CheckBoxes As Boolean
            Get
                Return tree.CheckBoxes
            End Get
            Set(value As Boolean)
                tree.CheckBoxes = value
            End Set
        End Property

        Public Property ShowLines As Boolean
            Get
                Return tree.ShowLines
            End Get
            Set(value As Boolean)
                tree.ShowLines = value
            End Set
        End Property

        Private Shared Iterator Function CheckedTexts(nodes As TreeNodeCollection) As IEnumerable(Of String)
            For Each n As TreeNode In nodes
                If n.Checked Then Yield n.Text
                For Each t In CheckedTexts(n.Nodes)
                    Yield t
                Next
            Next
        End Function

        Protected Overrides Sub OnDropDown(e As EventArgs)
            MyBase.OnDropDown(e)
            BeginInvoke(New MethodInvoker(Sub()
                                              DroppedDown = False
                                              host.Size = New Size(Math.Max(Width, 200), 240)
                                              dropDown.Show(Me, 0, Height)
                                          End Sub))
        End Sub
    End Class

    Public Class UIDatePicker
        Inherits DateTimePicker
        Public Property Style As UIStyle
        Public Property FillColor As Color
        Public Property MaxLength As Integer
        Public Property SymbolDropDown As Integer
        Public Property SymbolNormal As Integer
        Public Property TextAlignment As ContentAlignment
        Public Shadows Event ValueChanged(sender As Object, value As Date)

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            CustomFormat = "yyyy-MM-dd"
        End Sub

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            RaiseEvent ValueChanged(Me, Value)
        End Sub
    End Class

    Public Class UIDatetimePicker
        Inherits DateTimePicker
        Public Property Style As UIStyle
        Public Property FillColor As Color
        Public Property MaxLength As Integer
        Public Property SymbolDropDown As Integer
        Public Property SymbolNormal As Integer
        Public Property TextAlignment As ContentAlignment
        Public Property Watermark As String

        Public Sub New()
            Format = DateTimePickerFormat.Custom
            CustomFormat = "yyyy-MM-dd HH:mm:ss"
        End Sub

        Public Property DateFormat As String
            Get
                Return CustomFormat
            End Get
            Set(value As String)
                CustomFormat = value
            End Set
        End Property
    End Class

    Public Class UIDataGridView
        Inherits DataGridView
        Public Property Style As UIStyle
        Public Property ShowGridLine As Boolean

        Public Property SelectedIndex As Integer
            Get
                Return If(CurrentRow Is Nothing, -1, CurrentRow.Index)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Rows.Count Then
                    ClearSelection()
                Else
                    CurrentCell = Rows(value).Cells(0)
                End If
            End Set
        End Property
    End Class

    Public Class UITabControl
        Inherits TabControl
        Public Property Style As UIStyle
        Public Property FillColor As Color
        Public Property MenuStyle As UIMenuStyle
        Public Property TabBackColor As Color
        Public Property TabSelectedColor As Color
        Public Property TabUnSelectedForeColor As Color

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            MyBase.OnDrawItem(e)
            TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, Font, e.Bounds, ForeColor)
        End Sub
    End Class

    Public Class UITabControlMenu
        Inherits UITabControl
        Public Property TextAlignment As HorizontalAlignment
    End Class

    Public Class UIToolTip
        Inherits ToolTip
        Public Property Font As Font

        Public Sub New()
        End Sub

        Public Sub New(container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
