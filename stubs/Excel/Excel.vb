' Stands in for Microsoft.Office.Interop.Excel (Excel driven by COM), with the members SFCGModule uses
' to read a workbook: Application.Workbooks.Open, Workbook.Worksheets(name), Worksheet.Cells(row,
' column).Text, Workbook.Close and Application.Quit. The .xlsx file is read with ClosedXML; Text is the
' cell's value formatted by its number format, as Excel displays it.
Imports ClosedXML.Excel

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        ''' <summary>Closes the workbooks still open.</summary>
        Public Sub Quit()
            For Each book In Workbooks.Opened.ToList()
                book.Close()
            Next
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly Opened As New List(Of Workbook)

        Public Function Open(Filename As String) As Workbook
            Dim book As New Workbook(New XLWorkbook(Filename), Me)
            Opened.Add(book)
            Return book
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly book As XLWorkbook
        Private ReadOnly owner As Workbooks

        Public ReadOnly Property Worksheets As Sheets

        Friend Sub New(book As XLWorkbook, owner As Workbooks)
            Me.book = book
            Me.owner = owner
            Worksheets = New Sheets(book)
        End Sub

        Public Sub Close()
            owner.Opened.Remove(Me)
            book.Dispose()
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly book As XLWorkbook

        Friend Sub New(book As XLWorkbook)
            Me.book = book
        End Sub

        ''' <summary>The worksheet of that name; throws when the workbook has none.</summary>
        Default Public ReadOnly Property Item(Index As String) As Worksheet
            Get
                Return New Worksheet(book.Worksheet(Index))
            End Get
        End Property
    End Class

    Public Class Worksheet
        ''' <summary>All the cells of the sheet, indexed from row 1, column 1.</summary>
        Public ReadOnly Property Cells As Range

        Friend Sub New(sheet As IXLWorksheet)
            Cells = New Range(sheet, 1, 1)
        End Sub
    End Class

    Public Class Range
        Private ReadOnly sheet As IXLWorksheet
        Private ReadOnly row, column As Integer

        Friend Sub New(sheet As IXLWorksheet, row As Integer, column As Integer)
            Me.sheet = sheet
            Me.row = row
            Me.column = column
        End Sub

        ''' <summary>The cell at RowIndex, ColumnIndex counted from this range's first cell (1, 1).</summary>
        Default Public ReadOnly Property Item(RowIndex As Integer, ColumnIndex As Integer) As Range
            Get
                Return New Range(sheet, row + RowIndex - 1, column + ColumnIndex - 1)
            End Get
        End Property

        ''' <summary>The displayed text of the range's first cell ("" when empty).</summary>
        Public ReadOnly Property Text As String
            Get
                Return sheet.Cell(row, column).GetFormattedString()
            End Get
        End Property
    End Class

End Namespace
