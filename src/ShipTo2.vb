Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.DataTableExtensions
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ShipTo2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' BindingSource for the InvChrgsTbl rows of TeldeTorDataDataSet, separate from
    ''' InvoicesTblBindingSource, so each keeps its own current row.
    ''' </summary>
    Friend WithEvents InvChrgsTblBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Adapter from the TeldeTorDataDataSet family; like CustomersTableAdapter it fills and saves
    ''' only that dataset's tables.
    ''' </summary>
    Friend WithEvents InvChrgsTblTableAdapter As TeldeTorDataDataSetTableAdapters.InvChrgsTblTableAdapter
    ''' <summary>
    ''' The "1" only separates this manager from TableAdapterManager, which belongs to
    ''' CustomerDataSet; this one saves TeldeTorDataDataSet tables through the adapters assigned to
    ''' it.
    ''' </summary>
    Friend WithEvents TableAdapterManager1 As TeldeTorDataDataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' Reads and writes InvoicesTbl in TeldeTorDataDataSet; InvoicesTblBindingSource exposes those
    ''' rows to bound controls.
    ''' </summary>
    Friend WithEvents InvoicesTblTableAdapter As TeldeTorDataDataSetTableAdapters.InvoicesTblTableAdapter
    Friend WithEvents InvoicesTblBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents m_CmdBuildSrv As System.Windows.Forms.Button
    ''' <summary>
    ''' Not the same label as m_TotRecurAntsCnt; the two names differ by a single "s", so code that
    ''' writes one of them must be checked against which one is intended.
    ''' </summary>
    Friend WithEvents m_TotRecurAntCnt As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TextBox, unlike the count labels around it, so the user can type anything here; converting
    ''' its Text to a number must allow for empty or non-numeric input, which CInt or Integer.Parse
    ''' reject with an exception.
    ''' </summary>
    Friend WithEvents m_RunCnt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Separate label from m_TotRecurAntCnt; each shows only what code last wrote to its own Text.
    ''' </summary>
    Friend WithEvents m_TotRecurAntsCnt As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows its count as text; a count read from it has to be parsed back from that text.
    ''' </summary>
    Friend WithEvents m_TotRecurRodentCnt As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other count labels, this stays blank until code writes to it, because its Text is
    ''' never filled in from a data source.
    ''' </summary>
    Friend WithEvents m_TotRecurCommPestCnt As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label

#Region " local variables "
    ''' <summary>
    ''' Instance fields keep their values for as long as the form is open, so whatever one button
    ''' handler leaves in them is still there for the next one unless it is reset; this count starts
    ''' at 0.
    ''' </summary>
    Private vp_TargetCnt As Integer
    ''' <summary>
    ''' Untyped DataSet field that is Nothing until assigned, so using its Tables before that raises
    ''' NullReferenceException; its tables and columns are reached by name strings, not by typed
    ''' properties.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    ''' <summary>
    ''' Independent of m_DataSetClone1; assigning one does not fill the other, and both start as
    ''' Nothing.
    ''' </summary>
    Private m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Int16 holds -32768 to 32767; with Visual Basic's default overflow checking, adding 1 to
    ''' 32767 raises an OverflowException rather than wrapping to -32768.
    ''' </summary>
    Private vp_ShipToNoCounter As Int16
    ''' <summary>
    ''' Declared as a plain DataSet, so even if it holds CustomerDataSet data, the typed table and
    ''' row properties are only available after a cast, and otherwise the table and column names
    ''' must match exactly as strings.
    ''' </summary>
    Private CustomerDataSetClone As DataSet
    ''' <summary>
    ''' A DataRow can belong to only one DataTable, so adding the row held here to a different table
    ''' raises an ArgumentException, and adding it twice to the same table also fails.
    ''' </summary>
    Private drNewMastRow As DataRow
    ''' <summary>
    ''' Starts as Nothing and holds whatever text the form's methods assign to it between calls.
    ''' </summary>
    Private m_DataTablesUpd As String


#End Region



End Class
