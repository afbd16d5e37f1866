' Stand-in for Microsoft.Office.Interop.Excel, Excel's COM interop, which cannot run without Excel and COM.
' It holds only the members that the forms call, and reads and writes the real .xlsx file through ClosedXML.
Imports ClosedXML.Excel

Public Enum XlDirection
    xlUp = -4162
End Enum

Public Class Application
    Public Property Visible As Boolean
    Public ReadOnly Property Workbooks As New Workbooks

    Public Sub Quit()
    End Sub
End Class

Public Class Workbooks
    Public Function Open(Filename As String) As Workbook
        Return New Workbook(New XLWorkbook(Filename), Filename)
    End Function

    Public Function Add() As Workbook
        Dim book As New XLWorkbook
        book.AddWorksheet("Sheet1")
        Return New Workbook(book, Nothing)
    End Function
End Class

Public Class Workbook
    Private ReadOnly book As XLWorkbook
    Private path As String

    Friend Sub New(book As XLWorkbook, filename As String)
        Me.book = book
        Me.path = filename
    End Sub

    Public ReadOnly Property Sheets(Index As Integer) As Worksheet
        Get
            Return New Worksheet(book.Worksheet(Index))
        End Get
    End Property

    Public ReadOnly Property ActiveSheet As Worksheet
        Get
            Return New Worksheet(If(book.Worksheets.FirstOrDefault(Function(sheet) sheet.TabActive), book.Worksheet(1)))
        End Get
    End Property

    Public Sub Save()
        book.SaveAs(path)
    End Sub

    Public Sub SaveAs(Filename As String)
        path = Filename
        Save()
    End Sub

    ' Nothing is saved unless SaveChanges is True.
    Public Sub Close(Optional SaveChanges As Boolean = False)
        If SaveChanges Then Save()
        book.Dispose()
    End Sub
End Class

' A block of cells: FirstRow and FirstColumn are its top-left cell, counted from 1.
Public Class Range
    Protected ReadOnly sheet As IXLWorksheet
    Private ReadOnly firstRow, firstColumn, rowCount, columnCount As Integer

    Friend Sub New(sheet As IXLWorksheet, firstRow As Integer, firstColumn As Integer, rowCount As Integer, columnCount As Integer)
        Me.sheet = sheet
        Me.firstRow = firstRow
        Me.firstColumn = firstColumn
        Me.rowCount = rowCount
        Me.columnCount = columnCount
    End Sub

    ' Counted from the block's top-left cell.
    Public ReadOnly Property Cells(RowIndex As Integer, ColumnIndex As Integer) As Range
        Get
            Return New Range(sheet, firstRow + RowIndex - 1, firstColumn + ColumnIndex - 1, 1, 1)
        End Get
    End Property

    ' The block's first column: its Count is the number of rows.
    Public ReadOnly Property Rows As Range
        Get
            Return New Range(sheet, firstRow, firstColumn, rowCount, 1)
        End Get
    End Property

    ' The block's first row: its Count is the number of columns.
    Public ReadOnly Property Columns As Range
        Get
            Return New Range(sheet, firstRow, firstColumn, 1, columnCount)
        End Get
    End Property

    Public ReadOnly Property Count As Integer
        Get
            Return rowCount * columnCount
        End Get
    End Property

    Public ReadOnly Property Row As Integer
        Get
            Return firstRow
        End Get
    End Property

    ' The top-left cell's value: Nothing when it is empty, a Double for a number, a String for text.
    Public Property Value As Object
        Get
            Dim cell As IXLCell = sheet.Cell(firstRow, firstColumn)
            Return If(cell.IsEmpty(), Nothing, cell.Value)
        End Get
        Set(value As Object)
            If TypeOf value Is String Then
                sheet.Cell(firstRow, firstColumn).SetValue(CStr(value))
            Else
                sheet.Cell(firstRow, firstColumn).Value = value
            End If
        End Set
    End Property

    ' xlUp: from this cell up to the nearest cell of its column that holds a value, or row 1 where none does.
    Public Function [End](Direction As XlDirection) As Range
        Dim found As Integer = 1
        For Each cell As IXLCell In sheet.Column(firstColumn).CellsUsed()
            If cell.Address.RowNumber <= firstRow Then found = Math.Max(found, cell.Address.RowNumber)
        Next
        Return New Range(sheet, found, firstColumn, 1, 1)
    End Function
End Class

' The whole sheet, 1,048,576 rows by 16,384 columns as in a real workbook.
Public Class Worksheet
    Inherits Range

    Friend Sub New(sheet As IXLWorksheet)
        MyBase.New(sheet, 1, 1, 1048576, 16384)
    End Sub

    ' From A1 to the last cell that holds a value.
    Public ReadOnly Property UsedRange As Range
        Get
            Dim used As IXLRange = sheet.RangeUsed()
            If used Is Nothing Then Return New Range(sheet, 1, 1, 1, 1)
            Return New Range(sheet, 1, 1, used.LastRow().RowNumber(), used.LastColumn().ColumnNumber())
        End Get
    End Property
End Class
