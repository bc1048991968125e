' Stand-in for the ReoGrid spreadsheet control (unvell.ReoGrid), which no package registry here serves.
' It keeps the cells of one worksheet, loaded from a template and written by the code, and prints
' them in their grid (Worksheet.vb). It draws nothing on screen: the program keeps the control hidden.
Imports System.ComponentModel
Imports System.IO
Imports System.Xml.Linq
Imports ClosedXML.Excel

Namespace Global.unvell.ReoGrid.IO
    Public Enum FileFormat
        ''' <summary>ReoGrid's own XML format (RGF). This stand-in reads the column widths (pixels) and the cells' texts.</summary>
        ReoGridFormat
        ''' <summary>An .xlsx workbook, read and written through ClosedXML.</summary>
        Excel2007
    End Enum
End Namespace

Namespace Global.unvell.ReoGrid

    Public Class ReoGridControl
        Inherits Control

        Public Property ColumnHeaderContextMenuStrip As ContextMenuStrip
        Public Property LeadHeaderContextMenuStrip As ContextMenuStrip
        Public Property RowHeaderContextMenuStrip As ContextMenuStrip
        Public Property SheetTabContextMenuStrip As ContextMenuStrip
        Public Property Script As String
        Public Property SheetTabNewButtonVisible As Boolean = True
        Public Property SheetTabVisible As Boolean = True
        Public Property SheetTabWidth As Integer
        Public Property ShowScrollEndSpacing As Boolean = True

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property CurrentWorksheet As New Worksheet

        ''' <summary>The .xlsx last loaded; Save writes the cells back into it.</summary>
        Private source As Byte()

        ''' <summary>Makes a new current sheet holding the stream's cells and column widths.</summary>
        Public Sub Load(stream As Stream, format As IO.FileFormat)
            Dim sheet As New Worksheet
            If format = IO.FileFormat.Excel2007 Then
                Using copy As New MemoryStream
                    stream.CopyTo(copy)
                    source = copy.ToArray()
                End Using
                Using book As New XLWorkbook(New MemoryStream(source))
                    Dim ws = book.Worksheet(1)
                    For Each cell In ws.CellsUsed()
                        sheet.SetCellData(New CellPosition(cell.Address.RowNumber - 1, cell.Address.ColumnNumber - 1), cell.GetFormattedString())
                    Next
                    Dim lastCol = ws.LastColumnUsed()
                    For c = 1 To If(lastCol Is Nothing, 0, lastCol.ColumnNumber())
                        ' Excel counts a width in characters of 7 pixels, plus 5 pixels of padding.
                        sheet.ColumnWidths.Add(CSng((ws.Column(c).Width * 7 + 5) * 100 / 96))
                    Next
                End Using
            Else
                source = Nothing
                Dim grid = XElement.Load(stream)
                For Each col In grid.<cols>.<col>.OrderBy(Function(c) CInt(c.@col))
                    sheet.ColumnWidths.Add(CSng(Val(col.@width) * 100 / 96))
                Next
                For Each cell In grid.<cells>.<cell>
                    sheet.SetCellData(New CellPosition(CInt(cell.@row), CInt(cell.@col)), cell.Value)
                Next
            End If
            _CurrentWorksheet = sheet
        End Sub

        ''' <summary>Writes the sheet's cells, text as text, into the workbook it was loaded from (or a new one)
        ''' and saves that as an .xlsx file.</summary>
        Public Sub Save(path As String, format As IO.FileFormat)
            If format <> IO.FileFormat.Excel2007 Then Throw New NotSupportedException(format.ToString())
            Using book = If(source Is Nothing, New XLWorkbook(), New XLWorkbook(New MemoryStream(source)))
                Dim ws = If(book.Worksheets.Count = 0, book.AddWorksheet("Sheet1"), book.Worksheet(1))
                For Each pair In CurrentWorksheet.Cells
                    ws.Cell(pair.Key.Y + 1, pair.Key.X + 1).SetValue(pair.Value)
                Next
                book.SaveAs(path)
            End Using
        End Sub
    End Class

    Public Structure CellPosition
        Friend ReadOnly Row As Integer
        Friend ReadOnly Col As Integer

        Friend Sub New(row As Integer, col As Integer)
            Me.Row = row
            Me.Col = col
        End Sub

        ''' <summary>An address such as "B3": column letters, then the row number from 1.</summary>
        Public Sub New(address As String)
            Dim i = 0
            Do While i < address.Length AndAlso Char.IsLetter(address(i))
                Col = Col * 26 + AscW(Char.ToUpperInvariant(address(i))) - AscW("A"c) + 1
                i += 1
            Loop
            If i = 0 OrElse i = address.Length Then Throw New ArgumentException("Bad cell address: " & address)
            Col -= 1
            Row = Integer.Parse(address.Substring(i)) - 1
        End Sub
    End Structure

    Public Structure RangePosition
        Friend ReadOnly Row, Col, Rows, Cols As Integer

        Public Sub New(row As Integer, col As Integer, rows As Integer, cols As Integer)
            Me.Row = row
            Me.Col = col
            Me.Rows = rows
            Me.Cols = cols
        End Sub
    End Structure

End Namespace
