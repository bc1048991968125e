Namespace Sunny.UI.Demo
''' <summary>
''' What the VTE score pages (Caprini, Padua, CXWXYS, Wells) share: their items are check boxes in
''' group boxes, and a scored item's points end its Text, as in "静脉曲张（1分）" or "咯血（1分）".
''' </summary>
Friend Module VTE
    ''' <summary>Calls act whenever a check box in box is ticked or cleared.</summary>
    Sub OnTick(box As Control, act As Action)
        For Each cb As UICheckBox In box.Controls.OfType(Of UICheckBox)()
            AddHandler cb.ValueChanged, Sub(sender, value) act()
        Next
    End Sub

    ''' <summary>The sum of the points of the ticked boxes in box; Val reads the number after the last "（", so "（-2分）" counts -2 and "（1.5分）" 1.5.</summary>
    Function Points(box As Control) As Double
        Return box.Controls.OfType(Of UICheckBox)().Where(Function(cb) cb.Checked).Sum(Function(cb) Val(Mid(cb.Text, InStrRev(cb.Text, "（") + 1)))
    End Function
End Module
End Namespace
