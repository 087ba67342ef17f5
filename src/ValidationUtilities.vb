''' <summary>
''' Checks on text read from imported cells.
''' </summary>
Public Module ValidationUtilities

    ' The text without the carriage returns and line feeds that Alt+Enter leaves inside a cell.
    Public Function f_ReturnWithOutReturnKey(ByVal t_Text As String) As String
        Return If(t_Text, "").Replace(vbCr, "").Replace(vbLf, "")
    End Function

End Module
