Option Strict Off
Option Explicit On

Partial Public Class TaldarenInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub SalesCallTranRowChangeEventHandler(ByVal sender As Object, ByVal e As SalesCallTranRowChangeEvent)
    
    Partial Public Class SalesCallTranDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalesCallTranRow)
        
        Private columnc_keyid As Global.System.Data.DataColumn
        
        Private columnc_warehouse As Global.System.Data.DataColumn
        
        Private columnc_custno As Global.System.Data.DataColumn
        
        Private columnc_shipno As Global.System.Data.DataColumn
        
        Private columnc_dteposted As Global.System.Data.DataColumn
        
        Private columnc_salesman As Global.System.Data.DataColumn
        
        Private columnc_terrcode As Global.System.Data.DataColumn
        
        Private columnc_note1 As Global.System.Data.DataColumn
        
        Private columnc_note2 As Global.System.Data.DataColumn
        
        Private columnc_note3 As Global.System.Data.DataColumn
        
        Private columnc_note4 As Global.System.Data.DataColumn
        
        Private columnc_donea0 As Global.System.Data.DataColumn
        
        Private columnc_donea1 As Global.System.Data.DataColumn
        
        Private columnc_donea2 As Global.System.Data.DataColumn
        
        Private columnc_donea3 As Global.System.Data.DataColumn
        
        Private columnc_donea4 As Global.System.Data.DataColumn
        
        Private columnc_donea5 As Global.System.Data.DataColumn
        
        Private columnc_donea6 As Global.System.Data.DataColumn
        
        Private columnc_donea7 As Global.System.Data.DataColumn
        
        Private columnc_donea8 As Global.System.Data.DataColumn
        
        Private columnc_donea9 As Global.System.Data.DataColumn
        
        Private columnc_doneb0 As Global.System.Data.DataColumn
        
        Private columnc_doneb1 As Global.System.Data.DataColumn
        
        Private columnc_doneb2 As Global.System.Data.DataColumn
        
        Private columnc_doneb3 As Global.System.Data.DataColumn
        
        Private columnc_doneb4 As Global.System.Data.DataColumn
        
        Private columnc_doneb5 As Global.System.Data.DataColumn
        
        Private columnc_doneb6 As Global.System.Data.DataColumn
        
        Private columnc_doneb7 As Global.System.Data.DataColumn
        
        Private columnc_doneb8 As Global.System.Data.DataColumn
        
        Private columnc_doneb9 As Global.System.Data.DataColumn
        
        Private columnc_donec0 As Global.System.Data.DataColumn
        
        Private columnc_donec1 As Global.System.Data.DataColumn
        
        Private columnc_donec2 As Global.System.Data.DataColumn
        
        Private columnc_donec3 As Global.System.Data.DataColumn
        
        Private columnc_donec4 As Global.System.Data.DataColumn
        
        Private columnc_donec5 As Global.System.Data.DataColumn
        
        Private columnc_donec6 As Global.System.Data.DataColumn
        
        Private columnc_donec7 As Global.System.Data.DataColumn
        
        Private columnc_donec8 As Global.System.Data.DataColumn
        
        Private columnc_donec9 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SalesCallTran"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event SalesCallTranRowChanging As SalesCallTranRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event SalesCallTranRowChanged As SalesCallTranRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event SalesCallTranRowDeleting As SalesCallTranRowChangeEventHandler
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SalesCallTranRow
        Inherits Global.System.Data.DataRow
        
        Private tableSalesCallTran As SalesCallTranDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalesCallTran = CType(Me.Table,SalesCallTranDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class SalesCallTranRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SalesCallTranRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As SalesCallTranRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As SalesCallTranRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
