Imports System.Xml.Serialization
Imports Microsoft.Office.Interop
Imports System.Data.OleDb
Partial Public Class ImportCust
    Inherits System.Windows.Forms.Form
#Region "窗体类"
    ''' <summary>
    ''' Delegate types for the form's completion, error and progress callbacks; the completion
    ''' signature takes four DataSets ByRef, so a handler may replace the caller's references.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    ''' <summary>
    ''' The table name is passed ByRef, so a handler can reassign the caller's string variable.
    ''' </summary>
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    ''' <summary>
    ''' The title is passed ByVal, so reassigning it inside a handler leaves the caller's value
    ''' unchanged.
    ''' </summary>
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
#End Region
End Class
