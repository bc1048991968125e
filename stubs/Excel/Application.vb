' Stand-in for Microsoft Excel, the host program that the history forms reach late-bound with
' CreateObject("Excel.Application"). Mono's CreateObject makes the class whose ProgId fits, from the
' assemblies beside the program. It has the members the export code calls. What is written is kept
' in a ClosedXML workbook; making the application visible saves each workbook as an .xlsx file in
' the user's Documents folder, named after its first sheet, for the user to open.
Imports System.IO
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel

Namespace Global.Excel

    <ProgId("Excel.Application")>
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        Public WriteOnly Property Visible As Boolean
            Set(value As Boolean)
                If Not value Then Return
                Dim folder = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
                For Each book In Workbooks.Added
                    book.Book.SaveAs(Path.Combine(folder, book.Book.Worksheet(1).Name & ".xlsx"))
                Next
            End Set
        End Property

        ''' <summary>Ends Excel: its workbooks are dropped unsaved.</summary>
        Public Sub Quit()
            Workbooks.Added.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Added As New List(Of Workbook)

        Public Function Add() As Workbook
            Dim book As New Workbook
            Added.Add(book)
            Return book
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly Book As New XLWorkbook

        Public Sub New()
            Book.AddWorksheet("Sheet1")
        End Sub

        Public ReadOnly Property Worksheets(index As Integer) As Worksheet
            Get
                Return New Worksheet(Book.Worksheet(index))
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly sheet As IXLWorksheet

        Friend Sub New(sheet As IXLWorksheet)
            Me.sheet = sheet
        End Sub

        Public Property Name As String
            Get
                Return sheet.Name
            End Get
            Set(value As String)
                sheet.Name = value
            End Set
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(sheet, 1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber)
            End Get
        End Property

        Public Function Range(address As String) As Range
            Dim cell = sheet.Cell(address)
            Return New Range(sheet, cell.Address.RowNumber, cell.Address.ColumnNumber, 1, 1)
        End Function
    End Class

    Public Class Range
        Private ReadOnly sheet As IXLWorksheet
        Private ReadOnly row, col, rows, cols As Integer

        Friend Sub New(sheet As IXLWorksheet, row As Integer, col As Integer, rows As Integer, cols As Integer)
            Me.sheet = sheet
            Me.row = row
            Me.col = col
            Me.rows = rows
            Me.cols = cols
        End Sub

        ''' <summary>Writes the value of the cell at (row, column), counted from 1 within this range.</summary>
        Default Public WriteOnly Property Item(row As Integer, col As Integer) As Object
            Set(value As Object)
                sheet.Cell(Me.row + row - 1, Me.col + col - 1).Value = value
            End Set
        End Property

        Public Function Resize(rows As Integer, cols As Integer) As Range
            Return New Range(sheet, row, col, rows, cols)
        End Function

        ''' <summary>A two-dimensional array, rows by columns, fills the range cell by cell.</summary>
        Public WriteOnly Property Value As Object
            Set(value As Object)
                Dim values As Array = value
                For r = 0 To rows - 1
                    For c = 0 To cols - 1
                        sheet.Cell(row + r, col + c).Value = values.GetValue(r, c)
                    Next
                Next
            End Set
        End Property

        Public ReadOnly Property EntireColumn As Range
            Get
                Return New Range(sheet, 1, col, XLHelper.MaxRowNumber, cols)
            End Get
        End Property

        Public Sub AutoFit()
            For Each column In sheet.ColumnsUsed()
                If column.ColumnNumber() >= col AndAlso column.ColumnNumber() < col + cols Then column.AdjustToContents()
            Next
        End Sub
    End Class

End Namespace
