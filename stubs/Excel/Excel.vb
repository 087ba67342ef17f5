' Stand-in for Microsoft Excel and its interop assembly (Microsoft.Office.Interop.Excel), which
' cannot be had here: only the members the import forms call. Open reads every sheet of the
' workbook into memory through ExcelDataReader; a cell's Value is Nothing when empty, else the
' String, Double, Boolean or Date it holds. Ranges count from A1, like a used range that starts there.
Imports System.IO
Imports ExcelDataReader

Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks

    Public Sub Quit()
    End Sub
End Class

Public Class ApplicationClass
    Inherits Application
End Class

Public Class Workbooks
    ' The forms build the path from the program folder with backslashes; under Mono that folder
    ' has also lost its leading "/" ("tmp/app\ExcelFiles\Import.xlsx"), so both are mended here.
    Public Function Open(Filename As String) As Workbook
        Dim path As String = Filename.Replace("\"c, IO.Path.DirectorySeparatorChar)
        If Not IO.Path.IsPathRooted(path) AndAlso Not File.Exists(path) Then path = IO.Path.DirectorySeparatorChar & path
        Dim book As New Workbook
        Using stream As FileStream = File.Open(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite),
              reader As IExcelDataReader = ExcelReaderFactory.CreateReader(stream)
            Do
                Dim rows As New List(Of Object())
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    For c As Integer = 0 To reader.FieldCount - 1
                        values(c) = reader.GetValue(c)
                    Next
                    rows.Add(values)
                End While
                book.Sheets.Add(New Worksheet(reader.Name, rows))
            Loop While reader.NextResult()
        End Using
        Return book
    End Function
End Class

Public Interface _Workbook
End Interface

Public Class Workbook
    Implements _Workbook
    Friend ReadOnly Sheets As New List(Of Worksheet)

    Public ReadOnly Property Worksheets(Index As Object) As Worksheet
        Get
            Dim sheet As Worksheet = Sheets.Find(Function(s) String.Equals(s.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
            If sheet Is Nothing Then Throw New System.Runtime.InteropServices.COMException("Invalid index.", &H8002000B)
            Return sheet
        End Get
    End Property

    Public Sub Close()
    End Sub
End Class

Public Class Worksheet
    Public ReadOnly Name As String
    Private ReadOnly _values As Object(,)

    ' Keeps the rows and columns up to the last one that holds a value.
    Friend Sub New(name As String, rows As List(Of Object()))
        Me.Name = name
        Dim lastRow, lastCol As Integer
        For r As Integer = 0 To rows.Count - 1
            For c As Integer = 0 To rows(r).Length - 1
                If rows(r)(c) IsNot Nothing Then lastRow = r + 1 : lastCol = Math.Max(lastCol, c + 1)
            Next
        Next
        ReDim _values(lastRow - 1, lastCol - 1)
        For r As Integer = 0 To lastRow - 1
            For c As Integer = 0 To Math.Min(lastCol, rows(r).Length) - 1
                _values(r, c) = rows(r)(c)
            Next
        Next
    End Sub

    ' Excel reports A1 for a sheet without values.
    Public ReadOnly Property UsedRange As Range
        Get
            Return New Range(_values, 1, 1, Math.Max(1, _values.GetLength(0)), Math.Max(1, _values.GetLength(1)))
        End Get
    End Property

    ' The whole sheet, as large as an .xlsx sheet can be.
    Public ReadOnly Property Cells As Range
        Get
            Return New Range(_values, 1, 1, 1048576, 16384)
        End Get
    End Property

    Public ReadOnly Property Rows As Range
        Get
            Return Cells.Rows
        End Get
    End Property
End Class

Public Class Range
    Private ReadOnly _values As Object(,)
    Private ReadOnly _row, _col, _rows, _cols As Integer
    Private ReadOnly _counts As Char ' "c"ells, "r"ows or co"l"umns

    Friend Sub New(values As Object(,), row As Integer, col As Integer, rows As Integer, cols As Integer, Optional counts As Char = "c"c)
        _values = values : _row = row : _col = col : _rows = rows : _cols = cols : _counts = counts
    End Sub

    Public ReadOnly Property Rows As Range
        Get
            Return New Range(_values, _row, _col, _rows, _cols, "r"c)
        End Get
    End Property

    Public ReadOnly Property Columns As Range
        Get
            Return New Range(_values, _row, _col, _rows, _cols, "l"c)
        End Get
    End Property

    Public ReadOnly Property Count As Integer
        Get
            Return If(_counts = "r"c, _rows, If(_counts = "l"c, _cols, _rows * _cols))
        End Get
    End Property

    Public ReadOnly Property Cells As Range
        Get
            Return Me
        End Get
    End Property

    ' The cell at RowIndex, ColumnIndex counted from this range's top-left cell.
    Default Public ReadOnly Property Item(RowIndex As Object, ColumnIndex As Object) As Object
        Get
            Return New Range(_values, _row + CInt(RowIndex) - 1, _col + CInt(ColumnIndex) - 1, 1, 1)
        End Get
    End Property

    ' The value of the range's top-left cell.
    Public ReadOnly Property Value As Object
        Get
            If _row > _values.GetLength(0) OrElse _col > _values.GetLength(1) Then Return Nothing
            Return _values(_row - 1, _col - 1)
        End Get
    End Property
End Class
