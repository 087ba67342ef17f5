Option Strict Off
Option Explicit On

Partial Public Class EvmeRelInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub VendorRowChangeEventHandler(ByVal sender As Object, ByVal e As VendorRowChangeEvent)
    
    Partial Public Class VendorDataTable
        Inherits Global.System.Data.TypedTableBase(Of VendorRow)
        
        Private columnc_vendno As Global.System.Data.DataColumn
        
        Private columnc_company As Global.System.Data.DataColumn
        
        Private columnc_addr1 As Global.System.Data.DataColumn
        
        Private columnc_addr2 As Global.System.Data.DataColumn
        
        Private columnc_addr3 As Global.System.Data.DataColumn
        
        Private columnc_addr4 As Global.System.Data.DataColumn
        
        Private columnc_city As Global.System.Data.DataColumn
        
        Private columnc_state As Global.System.Data.DataColumn
        
        Private columnc_zip As Global.System.Data.DataColumn
        
        Private columnc_contact As Global.System.Data.DataColumn
        
        Private columnc_locphone As Global.System.Data.DataColumn
        
        Private columnc_tolphone As Global.System.Data.DataColumn
        
        Private columnc_locfaxphone As Global.System.Data.DataColumn
        
        Private columnc_mobilephone As Global.System.Data.DataColumn
        
        Private columnc_website As Global.System.Data.DataColumn
        
        Private columnc_email As Global.System.Data.DataColumn
        
        Private columnc_acctnumber As Global.System.Data.DataColumn
        
        Private columnc_terms As Global.System.Data.DataColumn
        
        Private columnc_class As Global.System.Data.DataColumn
        
        Private columnc_balance As Global.System.Data.DataColumn
        
        Private columnc_pbalance As Global.System.Data.DataColumn
        
        Private columnc_cbalance As Global.System.Data.DataColumn
        
        Private columnc_dteadded As Global.System.Data.DataColumn
        
        Private columnc_dteupdated As Global.System.Data.DataColumn
        
        Private columnc_note As Global.System.Data.DataColumn
        
        Private columnc_selname As Global.System.Data.DataColumn
        
        Private columnc_active As Global.System.Data.DataColumn
        
        Private columnc_curt01 As Global.System.Data.DataColumn
        
        Private columnc_curt02 As Global.System.Data.DataColumn
        
        Private columnc_curt03 As Global.System.Data.DataColumn
        
        Private columnc_curt04 As Global.System.Data.DataColumn
        
        Private columnc_curt05 As Global.System.Data.DataColumn
        
        Private columnc_curt06 As Global.System.Data.DataColumn
        
        Private columnc_curt07 As Global.System.Data.DataColumn
        
        Private columnc_curt08 As Global.System.Data.DataColumn
        
        Private columnc_curt09 As Global.System.Data.DataColumn
        
        Private columnc_curt10 As Global.System.Data.DataColumn
        
        Private columnc_curt11 As Global.System.Data.DataColumn
        
        Private columnc_curt12 As Global.System.Data.DataColumn
        
        Private columnc_curt13 As Global.System.Data.DataColumn
        
        Private columnc_last01 As Global.System.Data.DataColumn
        
        Private columnc_last02 As Global.System.Data.DataColumn
        
        Private columnc_last03 As Global.System.Data.DataColumn
        
        Private columnc_last04 As Global.System.Data.DataColumn
        
        Private columnc_last05 As Global.System.Data.DataColumn
        
        Private columnc_last06 As Global.System.Data.DataColumn
        
        Private columnc_last07 As Global.System.Data.DataColumn
        
        Private columnc_last08 As Global.System.Data.DataColumn
        
        Private columnc_last09 As Global.System.Data.DataColumn
        
        Private columnc_last10 As Global.System.Data.DataColumn
        
        Private columnc_last11 As Global.System.Data.DataColumn
        
        Private columnc_last12 As Global.System.Data.DataColumn
        
        Private columnc_prev01 As Global.System.Data.DataColumn
        
        Private columnc_prev02 As Global.System.Data.DataColumn
        
        Private columnc_prev03 As Global.System.Data.DataColumn
        
        Private columnc_prev04 As Global.System.Data.DataColumn
        
        Private columnc_prev05 As Global.System.Data.DataColumn
        
        Private columnc_prev06 As Global.System.Data.DataColumn
        
        Private columnc_prev07 As Global.System.Data.DataColumn
        
        Private columnc_prev08 As Global.System.Data.DataColumn
        
        Private columnc_prev09 As Global.System.Data.DataColumn
        
        Private columnc_prev10 As Global.System.Data.DataColumn
        
        Private columnc_prev11 As Global.System.Data.DataColumn
        
        Private columnc_prev12 As Global.System.Data.DataColumn
        
        Private columnc_defacctno As Global.System.Data.DataColumn
        
        Private columnc_type1099 As Global.System.Data.DataColumn
        
        Private columnc_taxid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Vendor"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_dteaddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_dteadded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_dteupdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_dteupdated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_noteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_note
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_selnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_selname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_activeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_active
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curt01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curt01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curt02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curt02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curt03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curt03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curt04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curt04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curt05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curt05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curt06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curt06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curt07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curt07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curt08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curt08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curt09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curt09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curt10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curt11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curt12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curt13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_last01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_last01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_last02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_last02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_last03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_last03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_last04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_last04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_last05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_last05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_last06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_last06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_last07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_last07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_last08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_last08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_last09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_last09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_last10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_last10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_last11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_last11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_last12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_last12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prev01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prev01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prev02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prev02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prev03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prev03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prev04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prev04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prev05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prev05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prev06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prev06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prev07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prev07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prev08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prev08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prev09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prev09
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event VendorRowChanging As VendorRowChangeEventHandler
    End Class
    
    Partial Public Class VendorRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVendor = CType(Me.Table,VendorDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class VendorRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VendorRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As VendorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As VendorRow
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
