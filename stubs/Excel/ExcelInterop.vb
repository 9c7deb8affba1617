' Stand-in for Microsoft Office Excel's interop library (Microsoft.Office.Interop.Excel), which is not
' served here: the Application, Workbooks, Workbook, Sheets, Worksheet and Range members that ucUTRCOA
' calls to read a chart-of-accounts workbook. Opening a workbook reads every sheet with the served
' package ExcelDataReader (.xlsx, .xlsm, .xlsb and .xls); no Excel is started.
Imports System.IO
Imports ExcelDataReader

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>The Excel application: the workbooks it opens.</summary>
    Public Class Application
        Private ReadOnly _Workbooks As New Workbooks

        ''' <summary>Whether Excel may show prompts; reading a workbook shows none.</summary>
        Public Property DisplayAlerts As Boolean = True

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _Workbooks
            End Get
        End Property
    End Class

    ''' <summary>The open workbooks of the application.</summary>
    Public Class Workbooks
        ''' <summary>Opens the workbook file; throws when it cannot be read.</summary>
        Public Function Open(ByVal Filename As String) As Workbook
            Return New Workbook(Filename)
        End Function
    End Class

    ''' <summary>A workbook, read whole when it is opened.</summary>
    Public Class Workbook
        Private ReadOnly _Sheets As New Sheets

        Friend Sub New(ByVal fileName As String)
            Using stream As FileStream = File.Open(fileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                Using reader As IExcelDataReader = ExcelReaderFactory.CreateReader(stream)
                    Do
                        Dim rows As New List(Of Object())
                        While reader.Read()
                            Dim values(reader.FieldCount - 1) As Object
                            For intColumn As Integer = 0 To reader.FieldCount - 1
                                values(intColumn) = reader.GetValue(intColumn)
                            Next
                            rows.Add(values)
                        End While
                        _Sheets.Add(New Worksheet(reader.Name, rows))
                    Loop While reader.NextResult()
                End Using
            End Using
        End Sub

        Public ReadOnly Property Sheets As Sheets
            Get
                Return _Sheets
            End Get
        End Property

        ''' <summary>Closes the workbook; the file was already let go when it was read.</summary>
        Public Sub Close()
        End Sub
    End Class

    ''' <summary>The sheets of a workbook, numbered from 1 in workbook order.</summary>
    Public Class Sheets
        Private ReadOnly _Worksheets As New List(Of Worksheet)

        Friend Sub Add(ByVal sheet As Worksheet)
            _Worksheets.Add(sheet)
        End Sub

        ''' <summary>The sheet with this number (from 1).</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                Return _Worksheets(CInt(Index) - 1)
            End Get
        End Property
    End Class

    ''' <summary>One sheet: its name and its cells (row by row, values as the reader gives them).</summary>
    Public Class Worksheet
        Private ReadOnly _Name As String
        Private ReadOnly _Rows As List(Of Object())

        Friend Sub New(ByVal name As String, ByVal rows As List(Of Object()))
            _Name = name
            _Rows = rows
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _Name
            End Get
        End Property

        ''' <summary>The value of the cell in this row and column (both from 1), or Nothing when it is empty.</summary>
        Friend Function CellValue(ByVal row As Integer, ByVal column As Integer) As Object
            If row < 1 OrElse row > _Rows.Count Then Return Nothing
            Dim values() As Object = _Rows(row - 1)
            If column < 1 OrElse column > values.Length Then Return Nothing
            Return values(column - 1)
        End Function

        ''' <summary>The range from the first to the last row and column that hold a value.</summary>
        Public ReadOnly Property UsedRange As Range
            Get
                Dim firstRow As Integer = 0, lastRow As Integer = 0, firstColumn As Integer = 0, lastColumn As Integer = 0
                For intRow As Integer = 1 To _Rows.Count
                    Dim values() As Object = _Rows(intRow - 1)
                    For intColumn As Integer = 1 To values.Length
                        If values(intColumn - 1) Is Nothing OrElse TypeOf values(intColumn - 1) Is DBNull Then Continue For
                        If firstRow = 0 Then firstRow = intRow
                        lastRow = intRow
                        If firstColumn = 0 OrElse intColumn < firstColumn Then firstColumn = intColumn
                        If intColumn > lastColumn Then lastColumn = intColumn
                    Next
                Next
                ' An empty sheet has the single cell A1 as its used range.
                If firstRow = 0 Then Return New Range(Me, 1, 1, 1, 1, Range.CountOf.Cells)
                Return New Range(Me, firstRow, firstColumn, lastRow - firstRow + 1, lastColumn - firstColumn + 1, Range.CountOf.Cells)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A block of cells of a sheet. Rows and Columns are the same block counted by rows or columns;
    ''' Cells(row, column) is one cell, counted from the block's top left cell.
    ''' </summary>
    Public Class Range
        Friend Enum CountOf
            Cells
            Rows
            Columns
        End Enum

        Private ReadOnly _Sheet As Worksheet
        Private ReadOnly _Row As Integer
        Private ReadOnly _Column As Integer
        Private ReadOnly _RowCount As Integer
        Private ReadOnly _ColumnCount As Integer
        Private ReadOnly _CountOf As CountOf

        Friend Sub New(ByVal sheet As Worksheet, ByVal row As Integer, ByVal column As Integer, ByVal rowCount As Integer, ByVal columnCount As Integer, ByVal countOf As CountOf)
            _Sheet = sheet
            _Row = row
            _Column = column
            _RowCount = rowCount
            _ColumnCount = columnCount
            _CountOf = countOf
        End Sub

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(_Sheet, _Row, _Column, _RowCount, _ColumnCount, CountOf.Rows)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(_Sheet, _Row, _Column, _RowCount, _ColumnCount, CountOf.Columns)
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(_Sheet, _Row, _Column, _RowCount, _ColumnCount, CountOf.Cells)
            End Get
        End Property

        ''' <summary>The number of rows, columns or cells, as the range was taken.</summary>
        Public ReadOnly Property Count As Integer
            Get
                Select Case _CountOf
                    Case CountOf.Rows : Return _RowCount
                    Case CountOf.Columns : Return _ColumnCount
                    Case Else : Return _RowCount * _ColumnCount
                End Select
            End Get
        End Property

        ''' <summary>The cell in this row and column, both counted from 1 at the range's top left cell.</summary>
        Default Public ReadOnly Property Item(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Range
            Get
                Return New Range(_Sheet, _Row + CInt(RowIndex) - 1, _Column + CInt(ColumnIndex) - 1, 1, 1, CountOf.Cells)
            End Get
        End Property

        ''' <summary>The value of the range's (top left) cell: text, number, date or boolean, or Nothing when empty.</summary>
        Public ReadOnly Property Value As Object
            Get
                Dim cellValue As Object = _Sheet.CellValue(_Row, _Column)
                If TypeOf cellValue Is DBNull Then Return Nothing
                Return cellValue
            End Get
        End Property
    End Class

End Namespace
