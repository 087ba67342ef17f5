Imports Microsoft.Office.Interop 'Microsoft Office 11.0 Object Library must be added in 'Project->References'
Imports System.ComponentModel
Imports System.IO
Imports AppendTools.Common
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ImportExCel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds every control and component declared below; all these fields stay Nothing until
    ''' InitializeComponent has run, so nothing may touch them earlier in the constructor.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form always releases its window handle, even if
        ' disposing the component container throws.
        Try
            ' Managed components are disposed only when disposing is True. A finalizer call passes
            ' False, and other managed objects may already be gone then. components can be Nothing
            ' when the form holds no container-owned components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs on every path, so the base Dispose runs exactly once for each call to this
            ' method.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents m_CheckBoxRabbet As System.Windows.Forms.CheckBox
    Friend WithEvents m_CheckBoxHeight As System.Windows.Forms.CheckBox
    Friend WithEvents m_CheckBoxWidth As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These radio buttons are paired with the two text boxes below, which take the text for the
    ''' insert and remove options.
    ''' </summary>
    Friend WithEvents m_RadioItemNoChange As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioItemRemoveFrom As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioItemInsert As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents m_AdjustItemNoInsertTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents m_AdjustItemNoRemoveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents m_CmdSourceDelete As System.Windows.Forms.Button
    Friend WithEvents m_LinkRebuildKeyID As System.Windows.Forms.LinkLabel
    Friend WithEvents m_CheckBoxAdd As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The grid columns keep their designer numbering, which has gaps and is not in order (17 comes
    ''' before 2, 19 before 18). Refer to them by field name, not by the number in the name.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Columns named with a c_ prefix are declared after the numbered ones; their names match item
    ''' fields rather than designer numbering.
    ''' </summary>
    Friend WithEvents c_iwidth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_itemtype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_color As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_waste As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_onhand As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_avgbox As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_catalog As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_vendno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_vendpartno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_uom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_CheckBoxOnHand As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The name is spelled Warehouce. Any Handles clause or other reference must use that spelling.
    ''' </summary>
    Friend WithEvents m_CheckBoxMultiWarehouce As System.Windows.Forms.CheckBox
    Friend WithEvents m_ReSetUpdLink As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' The counter starts at 0 for every new instance of the form.
    ''' </summary>
    Dim vp_TargetCnt As Integer = 0
    ''' <summary>
    ''' These hold COM objects from Excel Interop. While they stay set, the Excel process they
    ''' belong to can keep running after the form no longer needs it.
    ''' </summary>
    Dim objApp As Excel.Application      'Declares an Application object - the actual application
    ''' <summary>
    ''' The underscore interface, not the Workbook coclass, so its members are called through the
    ''' interface type.
    ''' </summary>
    Dim objBook As Excel._Workbook       'Declares a workbook object - an actual workbook
    ''' <summary>
    ''' Initialized to an empty string rather than Nothing, so length checks and concatenation work
    ''' before any file has been chosen.
    ''' </summary>
    Dim strSource As String = ""   'store the path name of excel source file desired to be updated
    ''' <summary>
    ''' Also starts empty for the same reason. It is kept apart from the full path in strSource.
    ''' </summary>
    Dim vp_LoadDrive As String = ""   'store the path where source file is located

    ''' <summary>
    ''' A single row reference shared across methods; it is Nothing until code assigns it, so
    ''' readers must check for that.
    ''' </summary>
    Dim drNewMastRow As DataRow
    ''' <summary>
    ''' Starts False, so any case conversion it controls is off until code sets it.
    ''' </summary>
    Private vp_ConVertCase As Boolean = False
    ''' <summary>
    ''' A VB array declaration gives the upper bound, so (50) holds 51 entries, indexed 0 through
    ''' 50, all Nothing at first. Writing index 51 throws IndexOutOfRangeException.
    ''' </summary>
    Private v_cWarehouseCodes(50) As String
    ''' <summary>
    ''' Starts True, unlike the other flags on this form, which start False.
    ''' </summary>
    Dim vp_Renrenor As Boolean = True

    ''' <summary>
    ''' Both DataSet fields stay Nothing until assigned, so they must be set before any member
    ''' access on them.
    ''' </summary>
    Private m_DataSetClone1 As DataSet       'used to clone data source
    Private m_DataSetClone2 As DataSet       'used to clone data source
    ''' <summary>
    ''' Set to a fixed 14-character value. Any code that reads it by position must keep within those
    ''' 14 characters.
    ''' </summary>
    Dim m_DataTablesUpd As String = "123456789012TL"

End Class
