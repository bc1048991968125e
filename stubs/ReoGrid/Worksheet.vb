' Stand-in for ReoGrid's Worksheet and PrintSession (unvell.ReoGrid, unvell.ReoGrid.Print).
' The sheet keeps each cell's value; the print session's document draws every filled cell, template
' text and written values alike, in the grid of the sheet's columns, on one page scaled to fit.
' The page holds the rows and columns of PrintableRange, counted from A1, or else of UsedRange.
Imports System.Drawing.Printing

Namespace Global.unvell.ReoGrid

    Public Class Worksheet
        Friend ReadOnly Cells As New Dictionary(Of Point, Object)
        ''' <summary>Column widths in hundredths of an inch; columns past the list get the last one.</summary>
        Friend ReadOnly ColumnWidths As New List(Of Single)

        Public Property PrintableRange As RangePosition

        ''' <summary>From A1 to the last row and the last column that hold a cell.</summary>
        Public ReadOnly Property UsedRange As RangePosition
            Get
                If Cells.Count = 0 Then Return New RangePosition(0, 0, 0, 0)
                Return New RangePosition(0, 0, Cells.Keys.Max(Function(p) p.Y) + 1, Cells.Keys.Max(Function(p) p.X) + 1)
            End Get
        End Property

        Public Sub SetCellData(pos As CellPosition, data As Object)
            Cells(New Point(pos.Col, pos.Row)) = data
        End Sub

        Public Function CreatePrintSession() As Print.PrintSession
            Return New Print.PrintSession(Me)
        End Function

        Friend Function Text(row As Integer, col As Integer) As String
            Dim data As Object = Nothing
            If Not Cells.TryGetValue(New Point(col, row), data) OrElse data Is Nothing OrElse TypeOf data Is DBNull Then Return ""
            Return Convert.ToString(data)
        End Function

        Friend Function ColumnWidth(col As Integer) As Single
            If ColumnWidths.Count = 0 Then Return 70
            Return ColumnWidths(Math.Min(col, ColumnWidths.Count - 1))
        End Function
    End Class

End Namespace

Namespace Global.unvell.ReoGrid.Print

    Public Class PrintSession
        Implements IDisposable
        Private ReadOnly sheet As Worksheet
        Private Const RowHeight As Single = 22

        Public ReadOnly Property PrintDocument As New PrintDocument

        Friend Sub New(sheet As Worksheet)
            Me.sheet = sheet
            AddHandler PrintDocument.PrintPage, AddressOf PrintPage
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            PrintDocument.Dispose()
        End Sub

        Private Sub PrintPage(sender As Object, e As PrintPageEventArgs)
            Dim range = If(sheet.PrintableRange.Rows > 0, sheet.PrintableRange, sheet.UsedRange)
            Dim rows = range.Rows, cols = range.Cols
            Dim lefts(cols) As Single
            For c = 0 To cols - 1
                lefts(c + 1) = lefts(c) + sheet.ColumnWidth(c)
            Next
            Dim g = e.Graphics
            Dim bounds = e.MarginBounds
            Dim scale = Math.Min(1, Math.Min(bounds.Width / Math.Max(lefts(cols), 1), bounds.Height / Math.Max(rows * RowHeight, 1)))
            g.TranslateTransform(bounds.Left, bounds.Top)
            g.ScaleTransform(scale, scale)
            Using font As New Font(Control.DefaultFont.FontFamily, 10), format As New StringFormat(StringFormatFlags.NoWrap)
                format.LineAlignment = StringAlignment.Center
                For r = 0 To rows - 1
                    Dim c = 0
                    Do While c < cols
                        ' As in a spreadsheet, text runs on over the empty cells to its right.
                        Dim text = sheet.Text(r, c)
                        Dim last = c + 1
                        Do While text <> "" AndAlso last < cols AndAlso sheet.Text(r, last) = ""
                            last += 1
                        Loop
                        g.DrawRectangle(Pens.Gray, lefts(c), r * RowHeight, lefts(last) - lefts(c), RowHeight)
                        g.DrawString(text, font, Brushes.Black, New RectangleF(lefts(c) + 2, r * RowHeight, lefts(last) - lefts(c) - 2, RowHeight), format)
                        c = last
                    Loop
                Next
            End Using
        End Sub
    End Class

End Namespace
