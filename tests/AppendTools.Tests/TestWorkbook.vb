Imports MiniExcelLibs

''' <summary>
''' Writes the workbook an import form reads: an .xlsx whose one sheet, "default", holds the given
''' rows from A1 on. A value is a String, a number, a Boolean, a Date or Nothing for an empty cell.
''' </summary>
Friend Module TestWorkbook

    ' Where an import screen reads its workbook: the ExcelFiles folder beside the program.
    Friend Function InExcelFiles(name As String) As String
        Return IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(ImportCust).Assembly.CodeBase).LocalPath), "ExcelFiles", name)
    End Function

    Friend Sub Write(path As String, ParamArray rows As Object()())
        Dim width As Integer = rows.Max(Function(r) r.Length)
        Dim sheet = rows.Select(Function(r) Enumerable.Range(0, width).ToDictionary(Function(c) "C" & c, Function(c) If(c < r.Length, r(c), Nothing))).ToList()
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        MiniExcel.SaveAs(path, sheet, printHeader:=False, sheetName:="default", overwriteFile:=True)
    End Sub

End Module
