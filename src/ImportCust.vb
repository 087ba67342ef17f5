Imports Microsoft.Office.Interop
Imports System.ComponentModel
Imports System.Data.SqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ImportCust
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents m_RadioItemRemoveFrom As RadioButton
    Friend WithEvents m_RadioItemInsert As RadioButton
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents m_AdjustItemNoInsertTextBox As TextBox
    Friend WithEvents m_AdjustItemNoRemoveTextBox As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents m_CmdSourceDelete As Button
    Friend WithEvents m_LinkRebuildKeyID As LinkLabel
    Friend WithEvents m_CheckBoxAdd As CheckBox
    ''' <summary>
    ''' Sits between the CustImport table and CustImportDataGridView, so position, sorting and
    ''' filtering applied here are what the grid shows.
    ''' </summary>
    Friend WithEvents CustImportBindingSource As BindingSource
    Friend WithEvents CustImportTableAdapter As TaldarenInventoryDataSetTableAdapters.CustImportTableAdapter
    Friend WithEvents CustImportDataGridView As DataGridView
    ''' <summary>
    ''' The grid's text box columns, one per bound field of the import table.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Second typed dataset, holding the Billing and ShipTo tables; its changes are saved through
    ''' TableAdapterManagerLive rather than TableAdapterManagerTaldaren.
    ''' </summary>
    Friend WithEvents EvmeRelCustomerDataSet As EvmeRelCustomerDataSet
    Friend WithEvents BillingBindingSourceLive As BindingSource
    Friend WithEvents BillingTableAdapterLive As EvmeRelCustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManagerLive As EvmeRelCustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ShipToTableAdapterLive As EvmeRelCustomerDataSetTableAdapters.ShipToTableAdapter
    ''' <summary>
    ''' Bound text boxes that show the current billing and ship-to records through their binding
    ''' sources.
    ''' </summary>
    Friend WithEvents C_custnoTextBox As TextBox
    Friend WithEvents ShipToBindingSourceLive As BindingSource
    Friend WithEvents C_shipnoTextBox As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents m_CmdUpdateShipTo As Button
    ''' <summary>
    ''' Labels that show the billing and ship-to totals.
    ''' </summary>
    Friend WithEvents m_TotShipToCnt As Label
    Friend WithEvents m_TotBillCnt As Label
    Friend WithEvents m_CmdUpdShipToSave As Button

    ''' <summary>
    ''' Counter that starts at zero each time a new form is created.
    ''' </summary>
    Dim vp_TargetCnt As Int32 = 0
    ''' <summary>
    ''' Excel interop objects kept at form level so every handler of this form can reach the same
    ''' application and workbook. They are COM objects, and the Dispose method below does not touch
    ''' them.
    ''' </summary>
    Dim objApp As Excel.Application
    Dim objBook As Excel._Workbook
    ''' <summary>
    ''' Starts as an empty string, not Nothing, so string operations on it before assignment do not
    ''' hit a null reference.
    ''' </summary>
    Dim strSource As String = ""
    Dim vp_LoadDrive As String = ""

    ''' <summary>
    ''' Row reference that stays Nothing until code assigns it. It must be checked or set before its
    ''' fields are read.
    ''' </summary>
    Private drNewMastRow As System.Data.DataRow
    ''' <summary>
    ''' Flag that starts as False.
    ''' </summary>
    Private vp_ConVertCase As Boolean = False
    ''' <summary>
    ''' DataSet fields that start as Nothing until assigned.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    Private m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' InitializeComponent creates and wires every control, binding source and adapter declared
    ''' above. Any code that uses them must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form's Dispose always runs, even if disposing the
        ' component container throws.
        Try
            ' Managed components are disposed only when disposing is True, meaning the call came
            ' from Dispose rather than the finalizer. The container is Nothing when the designer
            ' added no components that need disposal.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Releases the form's window handle and child controls after this class's own cleanup.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
