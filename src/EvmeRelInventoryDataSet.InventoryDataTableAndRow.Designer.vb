Option Strict Off
Option Explicit On

Partial Public Class EvmeRelInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub InventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As InventoryRowChangeEvent)
    
    Partial Public Class InventoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of InventoryRow)
        
        Private columnc_keyid As Global.System.Data.DataColumn
        
        Private columnc_warehouse As Global.System.Data.DataColumn
        
        Private columnc_itemno As Global.System.Data.DataColumn
        
        Private columnc_descrip As Global.System.Data.DataColumn
        
        Private columnc_vpartno As Global.System.Data.DataColumn
        
        Private columnc_auxitemno As Global.System.Data.DataColumn
        
        Private columnc_class As Global.System.Data.DataColumn
        
        Private columnc_location As Global.System.Data.DataColumn
        
        Private columnc_nonstock As Global.System.Data.DataColumn
        
        Private columnc_reorder As Global.System.Data.DataColumn
        
        Private columnc_onorder As Global.System.Data.DataColumn
        
        Private columnc_onhand As Global.System.Data.DataColumn
        
        Private columnc_aloc As Global.System.Data.DataColumn
        
        Private columnc_uom As Global.System.Data.DataColumn
        
        Private columnc_eoq As Global.System.Data.DataColumn
        
        Private columnc_iwidth As Global.System.Data.DataColumn
        
        Private columnc_type As Global.System.Data.DataColumn
        
        Private columnc_type2 As Global.System.Data.DataColumn
        
        Private columnc_cost As Global.System.Data.DataColumn
        
        Private columnc_costshp As Global.System.Data.DataColumn
        
        Private columnc_vendno As Global.System.Data.DataColumn
        
        Private columnc_catalog As Global.System.Data.DataColumn
        
        Private columnc_dteadded As Global.System.Data.DataColumn
        
        Private columnc_dteupdated As Global.System.Data.DataColumn
        
        Private columnc_dtepoeta As Global.System.Data.DataColumn
        
        Private columnc_dtelstpo As Global.System.Data.DataColumn
        
        Private columnc_dteprcchg As Global.System.Data.DataColumn
        
        Private columnc_active As Global.System.Data.DataColumn
        
        Private columnc_price1 As Global.System.Data.DataColumn
        
        Private columnc_price2 As Global.System.Data.DataColumn
        
        Private columnc_price3 As Global.System.Data.DataColumn
        
        Private columnc_price4 As Global.System.Data.DataColumn
        
        Private columnc_price5 As Global.System.Data.DataColumn
        
        Private columnc_altprice1 As Global.System.Data.DataColumn
        
        Private columnc_altqty1 As Global.System.Data.DataColumn
        
        Private columnc_altuom1 As Global.System.Data.DataColumn
        
        Private columnc_altdisc1 As Global.System.Data.DataColumn
        
        Private columnc_altprice2 As Global.System.Data.DataColumn
        
        Private columnc_altqty2 As Global.System.Data.DataColumn
        
        Private columnc_altuom2 As Global.System.Data.DataColumn
        
        Private columnc_altdisc2 As Global.System.Data.DataColumn
        
        Private columnc_altprice3 As Global.System.Data.DataColumn
        
        Private columnc_altqty3 As Global.System.Data.DataColumn
        
        Private columnc_altuom3 As Global.System.Data.DataColumn
        
        Private columnc_altdisc3 As Global.System.Data.DataColumn
        
        Private columnc_altprice4 As Global.System.Data.DataColumn
        
        Private columnc_altqty4 As Global.System.Data.DataColumn
        
        Private columnc_altdisc4 As Global.System.Data.DataColumn
        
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
        
        Private columnc_curtq01 As Global.System.Data.DataColumn
        
        Private columnc_curtq02 As Global.System.Data.DataColumn
        
        Private columnc_curtq03 As Global.System.Data.DataColumn
        
        Private columnc_curtq04 As Global.System.Data.DataColumn
        
        Private columnc_curtq05 As Global.System.Data.DataColumn
        
        Private columnc_curtq06 As Global.System.Data.DataColumn
        
        Private columnc_curtq07 As Global.System.Data.DataColumn
        
        Private columnc_curtq08 As Global.System.Data.DataColumn
        
        Private columnc_curtq09 As Global.System.Data.DataColumn
        
        Private columnc_curtq10 As Global.System.Data.DataColumn
        
        Private columnc_curtq11 As Global.System.Data.DataColumn
        
        Private columnc_curtq12 As Global.System.Data.DataColumn
        
        Private columnc_curtq13 As Global.System.Data.DataColumn
        
        Private columnc_lastq01 As Global.System.Data.DataColumn
        
        Private columnc_lastq02 As Global.System.Data.DataColumn
        
        Private columnc_lastq03 As Global.System.Data.DataColumn
        
        Private columnc_lastq04 As Global.System.Data.DataColumn
        
        Private columnc_lastq05 As Global.System.Data.DataColumn
        
        Private columnc_lastq06 As Global.System.Data.DataColumn
        
        Private columnc_lastq07 As Global.System.Data.DataColumn
        
        Private columnc_lastq08 As Global.System.Data.DataColumn
        
        Private columnc_lastq09 As Global.System.Data.DataColumn
        
        Private columnc_lastq10 As Global.System.Data.DataColumn
        
        Private columnc_lastq11 As Global.System.Data.DataColumn
        
        Private columnc_lastq12 As Global.System.Data.DataColumn
        
        Private columnc_prevq01 As Global.System.Data.DataColumn
        
        Private columnc_prevq02 As Global.System.Data.DataColumn
        
        Private columnc_prevq03 As Global.System.Data.DataColumn
        
        Private columnc_prevq04 As Global.System.Data.DataColumn
        
        Private columnc_prevq05 As Global.System.Data.DataColumn
        
        Private columnc_prevq06 As Global.System.Data.DataColumn
        
        Private columnc_prevq07 As Global.System.Data.DataColumn
        
        Private columnc_prevq08 As Global.System.Data.DataColumn
        
        Private columnc_prevq09 As Global.System.Data.DataColumn
        
        Private columnc_prevq10 As Global.System.Data.DataColumn
        
        Private columnc_prevq11 As Global.System.Data.DataColumn
        
        Private columnc_prevq12 As Global.System.Data.DataColumn
        
        Private columnc_qty1 As Global.System.Data.DataColumn
        
        Private columnc_qty2 As Global.System.Data.DataColumn
        
        Private columnc_qty3 As Global.System.Data.DataColumn
        
        Private columnc_qty4 As Global.System.Data.DataColumn
        
        Private columnc_qty5 As Global.System.Data.DataColumn
        
        Private columnc_disc1 As Global.System.Data.DataColumn
        
        Private columnc_disc2 As Global.System.Data.DataColumn
        
        Private columnc_disc3 As Global.System.Data.DataColumn
        
        Private columnc_disc4 As Global.System.Data.DataColumn
        
        Private columnc_disc5 As Global.System.Data.DataColumn
        
        Private columnc_waste As Global.System.Data.DataColumn
        
        Private columnc_pointlock As Global.System.Data.DataColumn
        
        Private columnc_webtype As Global.System.Data.DataColumn
        
        Private columnc_taxable As Global.System.Data.DataColumn
        
        Private columnc_avgbox As Global.System.Data.DataColumn
        
        Private columnc_color As Global.System.Data.DataColumn
        
        Private columnc_website As Global.System.Data.DataColumn
        
        Private columnc_webimage As Global.System.Data.DataColumn
        
        Private columnc_altitems As Global.System.Data.DataColumn
        
        Private columnc_popcode As Global.System.Data.DataColumn
        
        Private columnc_mcwidth As Global.System.Data.DataColumn
        
        Private columnc_mcheight As Global.System.Data.DataColumn
        
        Private columnc_mcrabbet As Global.System.Data.DataColumn
        
        Private columnc_misc01 As Global.System.Data.DataColumn
        
        Private columnc_misc02 As Global.System.Data.DataColumn
        
        Private columnc_misc03 As Global.System.Data.DataColumn
        
        Private columnc_misc04 As Global.System.Data.DataColumn
        
        Private columnc_misc05 As Global.System.Data.DataColumn
        
        Private columnc_altvnd1 As Global.System.Data.DataColumn
        
        Private columnc_altvpn1 As Global.System.Data.DataColumn
        
        Private columnc_altcost1 As Global.System.Data.DataColumn
        
        Private columnc_altvnd2 As Global.System.Data.DataColumn
        
        Private columnc_altvpn2 As Global.System.Data.DataColumn
        
        Private columnc_altcost2 As Global.System.Data.DataColumn
        
        Private columnc_altvnd3 As Global.System.Data.DataColumn
        
        Private columnc_altvpn3 As Global.System.Data.DataColumn
        
        Private columnc_altcost3 As Global.System.Data.DataColumn
        
        Private columnc_frmtype As Global.System.Data.DataColumn
        
        Private columnc_ml1 As Global.System.Data.DataColumn
        
        Private columnc_ml2 As Global.System.Data.DataColumn
        
        Private columnc_ml3 As Global.System.Data.DataColumn
        
        Private columnc_lstsync As Global.System.Data.DataColumn
        
        Private columnc_notes As Global.System.Data.DataColumn
        
        Private columnc_discontinued As Global.System.Data.DataColumn
        
        Private columnc_pouom As Global.System.Data.DataColumn
        
        Private columnc_poaltqty As Global.System.Data.DataColumn
        
        Private columnc_spare1 As Global.System.Data.DataColumn
        
        Private columnc_spare2 As Global.System.Data.DataColumn
        
        Private columnc_spare3 As Global.System.Data.DataColumn
        
        Private columnc_spare4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Inventory"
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
        Public ReadOnly Property c_keyidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_keyid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_warehouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_warehouse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_itemnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_itemno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_descripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_descrip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_vpartnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_vpartno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_onhandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_onhand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_uomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_uom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_iwidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_iwidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_vendnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_vendno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_catalogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_catalog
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
        Public ReadOnly Property c_dteprcchgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_dteprcchg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_price1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_price1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_price2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_price2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_price3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_price3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_price4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_price4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_price5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_price5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altprice1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altprice1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altqty1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altqty1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altuom1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altuom1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altdisc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altdisc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altprice2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altprice2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altqty2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altqty2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altuom2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altuom2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altdisc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altdisc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altprice3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altprice3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altqty3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altqty3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altuom3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altuom3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altdisc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altdisc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altprice4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altprice4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altqty4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altqty4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altdisc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altdisc4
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prev10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prev10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prev11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prev11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prev12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prev12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curtq01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curtq01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curtq02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curtq02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curtq03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curtq03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curtq04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curtq04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curtq05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curtq05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curtq06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curtq06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curtq07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curtq07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curtq08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curtq08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curtq09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curtq09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curtq10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curtq10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curtq11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curtq11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curtq12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curtq12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_curtq13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_curtq13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_lastq01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_lastq01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_lastq02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_lastq02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_lastq03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_lastq03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_lastq04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_lastq04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_lastq05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_lastq05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_lastq06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_lastq06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_lastq07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_lastq07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_lastq08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_lastq08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_lastq09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_lastq09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_lastq10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_lastq10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_lastq11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_lastq11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_lastq12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_lastq12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prevq01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prevq01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prevq02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prevq02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prevq03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prevq03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prevq04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prevq04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prevq05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prevq05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prevq06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prevq06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prevq07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prevq07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prevq08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prevq08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prevq09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prevq09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prevq10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prevq10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prevq11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prevq11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_prevq12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_prevq12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_qty1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_qty1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_qty2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_qty2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_qty3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_qty3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_qty4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_qty4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_qty5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_qty5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_disc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_disc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_disc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_disc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_disc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_disc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_disc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_disc4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_disc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_disc5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_wasteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_waste
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_pointlockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_pointlock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_webtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_webtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_taxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_taxable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_avgboxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_avgbox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_colorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_color
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_websiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_website
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_webimageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_webimage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altitemsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altitems
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_popcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_popcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_mcwidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_mcwidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_mcheightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_mcheight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_mcrabbetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_mcrabbet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_misc01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_misc01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_misc02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_misc02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InventoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InventoryRow)
        End Function
    End Class
    
    Partial Public Class InventoryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInventory = CType(Me.Table,InventoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_keyid() As String
            Get
                Return CType(Me(Me.tableInventory.c_keyidColumn),String)
            End Get
            Set
                Me(Me.tableInventory.c_keyidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_warehouse() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_warehouseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_warehouse' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_warehouseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_itemno() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_itemnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_itemno' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_itemnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_descrip() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_descripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_descrip' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_descripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_vpartno() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_vpartnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_vpartno' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_vpartnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_onhand() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_onhandColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_onhand' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_onhandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_uom() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_uomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_uom' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_uomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_iwidth() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_iwidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_iwidth' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_iwidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_cost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_costColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_cost' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_vendno() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_vendnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_vendno' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_vendnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_catalog() As String
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_catalogColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_catalog' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_catalogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dteupdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_dteupdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dteupdated' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_dteupdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dteprcchg() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_dteprcchgColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dteprcchg' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_dteprcchgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_price1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_price1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_price1' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_price1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_price2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInventory.c_price2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_price2' in table 'Inventory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInventory.c_price2Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class InventoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InventoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As InventoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As InventoryRow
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
