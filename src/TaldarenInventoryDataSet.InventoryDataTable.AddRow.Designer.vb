Option Strict Off
Option Explicit On

Partial Public Class TaldarenInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InventoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of InventoryRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddInventoryRow( _
                    ByVal c_keyid As String,  _
                    ByVal c_warehouse As String,  _
                    ByVal c_itemno As String,  _
                    ByVal c_descrip As String,  _
                    ByVal c_vpartno As String,  _
                    ByVal c_auxitemno As String,  _
                    ByVal c_class As String,  _
                    ByVal c_location As String,  _
                    ByVal c_nonstock As Boolean,  _
                    ByVal c_reorder As Decimal,  _
                    ByVal c_onorder As Decimal,  _
                    ByVal c_onhand As Decimal,  _
                    ByVal c_aloc As Decimal,  _
                    ByVal c_uom As String,  _
                    ByVal c_eoq As Integer,  _
                    ByVal c_iwidth As String,  _
                    ByVal c_type As String,  _
                    ByVal c_type2 As String,  _
                    ByVal c_cost As Decimal,  _
                    ByVal c_costshp As Decimal,  _
                    ByVal c_vendno As String,  _
                    ByVal c_catalog As String,  _
                    ByVal c_dteadded As Date,  _
                    ByVal c_dteupdated As Date,  _
                    ByVal c_dtepoeta As Date,  _
                    ByVal c_dtelstpo As Date,  _
                    ByVal c_dteprcchg As Date,  _
                    ByVal c_active As Boolean,  _
                    ByVal c_price1 As Decimal,  _
                    ByVal c_price2 As Decimal,  _
                    ByVal c_price3 As Decimal,  _
                    ByVal c_price4 As Decimal,  _
                    ByVal c_price5 As Decimal,  _
                    ByVal c_altprice1 As Decimal,  _
                    ByVal c_altqty1 As Integer,  _
                    ByVal c_altuom1 As String,  _
                    ByVal c_altdisc1 As Boolean,  _
                    ByVal c_altprice2 As Decimal,  _
                    ByVal c_altqty2 As Integer,  _
                    ByVal c_altuom2 As String,  _
                    ByVal c_altdisc2 As Boolean,  _
                    ByVal c_altprice3 As Decimal,  _
                    ByVal c_altqty3 As Integer,  _
                    ByVal c_altuom3 As String,  _
                    ByVal c_altdisc3 As Boolean,  _
                    ByVal c_altprice4 As Decimal,  _
                    ByVal c_altqty4 As Integer,  _
                    ByVal c_altdisc4 As Boolean,  _
                    ByVal c_curt01 As Decimal,  _
                    ByVal c_curt02 As Decimal,  _
                    ByVal c_curt03 As Decimal,  _
                    ByVal c_curt04 As Decimal,  _
                    ByVal c_curt05 As Decimal,  _
                    ByVal c_curt06 As Decimal,  _
                    ByVal c_curt07 As Decimal,  _
                    ByVal c_curt08 As Decimal,  _
                    ByVal c_curt09 As Decimal,  _
                    ByVal c_curt10 As Decimal,  _
                    ByVal c_curt11 As Decimal,  _
                    ByVal c_curt12 As Decimal,  _
                    ByVal c_curt13 As Decimal,  _
                    ByVal c_last01 As Decimal,  _
                    ByVal c_last02 As Decimal,  _
                    ByVal c_last03 As Decimal,  _
                    ByVal c_last04 As Decimal,  _
                    ByVal c_last05 As Decimal,  _
                    ByVal c_last06 As Decimal,  _
                    ByVal c_last07 As Decimal,  _
                    ByVal c_last08 As Decimal,  _
                    ByVal c_last09 As Decimal,  _
                    ByVal c_last10 As Decimal,  _
                    ByVal c_last11 As Decimal,  _
                    ByVal c_last12 As Decimal,  _
                    ByVal c_prev01 As Decimal,  _
                    ByVal c_prev02 As Decimal,  _
                    ByVal c_prev03 As Decimal,  _
                    ByVal c_prev04 As Decimal,  _
                    ByVal c_prev05 As Decimal,  _
                    ByVal c_prev06 As Decimal,  _
                    ByVal c_prev07 As Decimal,  _
                    ByVal c_prev08 As Decimal,  _
                    ByVal c_prev09 As Decimal,  _
                    ByVal c_prev10 As Decimal,  _
                    ByVal c_prev11 As Decimal,  _
                    ByVal c_prev12 As Decimal,  _
                    ByVal c_curtq01 As Decimal,  _
                    ByVal c_curtq02 As Decimal,  _
                    ByVal c_curtq03 As Decimal,  _
                    ByVal c_curtq04 As Decimal,  _
                    ByVal c_curtq05 As Decimal,  _
                    ByVal c_curtq06 As Decimal,  _
                    ByVal c_curtq07 As Decimal,  _
                    ByVal c_curtq08 As Decimal,  _
                    ByVal c_curtq09 As Decimal,  _
                    ByVal c_curtq10 As Decimal,  _
                    ByVal c_curtq11 As Decimal,  _
                    ByVal c_curtq12 As Decimal,  _
                    ByVal c_curtq13 As Decimal,  _
                    ByVal c_lastq01 As Decimal,  _
                    ByVal c_lastq02 As Decimal,  _
                    ByVal c_lastq03 As Decimal,  _
                    ByVal c_lastq04 As Decimal,  _
                    ByVal c_lastq05 As Decimal,  _
                    ByVal c_lastq06 As Decimal,  _
                    ByVal c_lastq07 As Decimal,  _
                    ByVal c_lastq08 As Decimal,  _
                    ByVal c_lastq09 As Decimal,  _
                    ByVal c_lastq10 As Decimal,  _
                    ByVal c_lastq11 As Decimal,  _
                    ByVal c_lastq12 As Decimal,  _
                    ByVal c_prevq01 As Decimal,  _
                    ByVal c_prevq02 As Decimal,  _
                    ByVal c_prevq03 As Decimal,  _
                    ByVal c_prevq04 As Decimal,  _
                    ByVal c_prevq05 As Decimal,  _
                    ByVal c_prevq06 As Decimal,  _
                    ByVal c_prevq07 As Decimal,  _
                    ByVal c_prevq08 As Decimal,  _
                    ByVal c_prevq09 As Decimal,  _
                    ByVal c_prevq10 As Decimal,  _
                    ByVal c_prevq11 As Decimal,  _
                    ByVal c_prevq12 As Decimal,  _
                    ByVal c_qty1 As Short,  _
                    ByVal c_qty2 As Short,  _
                    ByVal c_qty3 As Short,  _
                    ByVal c_qty4 As Short,  _
                    ByVal c_qty5 As Short,  _
                    ByVal c_disc1 As Decimal,  _
                    ByVal c_disc2 As Decimal,  _
                    ByVal c_disc3 As Decimal,  _
                    ByVal c_disc4 As Decimal,  _
                    ByVal c_disc5 As Decimal,  _
                    ByVal c_waste As Decimal,  _
                    ByVal c_pointlock As Boolean,  _
                    ByVal c_webtype As String,  _
                    ByVal c_taxable As Boolean,  _
                    ByVal c_avgbox As Decimal,  _
                    ByVal c_color As String,  _
                    ByVal c_website As Boolean,  _
                    ByVal c_webimage As String,  _
                    ByVal c_altitems As String,  _
                    ByVal c_popcode As String,  _
                    ByVal c_mcwidth As String,  _
                    ByVal c_mcheight As String,  _
                    ByVal c_mcrabbet As String,  _
                    ByVal c_misc01 As String,  _
                    ByVal c_misc02 As String,  _
                    ByVal c_misc03 As String,  _
                    ByVal c_misc04 As String,  _
                    ByVal c_misc05 As String,  _
                    ByVal c_altvnd1 As String,  _
                    ByVal c_altvpn1 As String,  _
                    ByVal c_altcost1 As Decimal,  _
                    ByVal c_altvnd2 As String,  _
                    ByVal c_altvpn2 As String,  _
                    ByVal c_altcost2 As Decimal,  _
                    ByVal c_altvnd3 As String,  _
                    ByVal c_altvpn3 As String,  _
                    ByVal c_altcost3 As Decimal,  _
                    ByVal c_frmtype As String,  _
                    ByVal c_ml1 As Short,  _
                    ByVal c_ml2 As Short,  _
                    ByVal c_ml3 As Short,  _
                    ByVal c_lstsync As Date,  _
                    ByVal c_notes As String,  _
                    ByVal c_discontinued As Boolean,  _
                    ByVal c_pouom As String,  _
                    ByVal c_poaltqty As Short,  _
                    ByVal c_spare1 As Decimal,  _
                    ByVal c_spare2 As String,  _
                    ByVal c_spare3 As Boolean,  _
                    ByVal c_spare4 As Integer) As InventoryRow
            Dim rowInventoryRow As InventoryRow = CType(Me.NewRow,InventoryRow)
            Dim columnValuesArray() As Object = New Object() {c_keyid, c_warehouse, c_itemno, c_descrip, c_vpartno, c_auxitemno, c_class, c_location, c_nonstock, c_reorder, c_onorder, c_onhand, c_aloc, c_uom, c_eoq, c_iwidth, c_type, c_type2, c_cost, c_costshp, c_vendno, c_catalog, c_dteadded, c_dteupdated, c_dtepoeta, c_dtelstpo, c_dteprcchg, c_active, c_price1, c_price2, c_price3, c_price4, c_price5, c_altprice1, c_altqty1, c_altuom1, c_altdisc1, c_altprice2, c_altqty2, c_altuom2, c_altdisc2, c_altprice3, c_altqty3, c_altuom3, c_altdisc3, c_altprice4, c_altqty4, c_altdisc4, c_curt01, c_curt02, c_curt03, c_curt04, c_curt05, c_curt06, c_curt07, c_curt08, c_curt09, c_curt10, c_curt11, c_curt12, c_curt13, c_last01, c_last02, c_last03, c_last04, c_last05, c_last06, c_last07, c_last08, c_last09, c_last10, c_last11, c_last12, c_prev01, c_prev02, c_prev03, c_prev04, c_prev05, c_prev06, c_prev07, c_prev08, c_prev09, c_prev10, c_prev11, c_prev12, c_curtq01, c_curtq02, c_curtq03, c_curtq04, c_curtq05, c_curtq06, c_curtq07, c_curtq08, c_curtq09, c_curtq10, c_curtq11, c_curtq12, c_curtq13, c_lastq01, c_lastq02, c_lastq03, c_lastq04, c_lastq05, c_lastq06, c_lastq07, c_lastq08, c_lastq09, c_lastq10, c_lastq11, c_lastq12, c_prevq01, c_prevq02, c_prevq03, c_prevq04, c_prevq05, c_prevq06, c_prevq07, c_prevq08, c_prevq09, c_prevq10, c_prevq11, c_prevq12, c_qty1, c_qty2, c_qty3, c_qty4, c_qty5, c_disc1, c_disc2, c_disc3, c_disc4, c_disc5, c_waste, c_pointlock, c_webtype, c_taxable, c_avgbox, c_color, c_website, c_webimage, c_altitems, c_popcode, c_mcwidth, c_mcheight, c_mcrabbet, c_misc01, c_misc02, c_misc03, c_misc04, c_misc05, c_altvnd1, c_altvpn1, c_altcost1, c_altvnd2, c_altvpn2, c_altcost2, c_altvnd3, c_altvpn3, c_altcost3, c_frmtype, c_ml1, c_ml2, c_ml3, c_lstsync, c_notes, c_discontinued, c_pouom, c_poaltqty, c_spare1, c_spare2, c_spare3, c_spare4}
            rowInventoryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInventoryRow)
            Return rowInventoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByc_keyid(ByVal c_keyid As String) As InventoryRow
            Return CType(Me.Rows.Find(New Object() {c_keyid}),InventoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InventoryDataTable = CType(MyBase.Clone,InventoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InventoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnc_keyid = MyBase.Columns("c_keyid")
            Me.columnc_warehouse = MyBase.Columns("c_warehouse")
            Me.columnc_itemno = MyBase.Columns("c_itemno")
            Me.columnc_descrip = MyBase.Columns("c_descrip")
            Me.columnc_vpartno = MyBase.Columns("c_vpartno")
            Me.columnc_auxitemno = MyBase.Columns("c_auxitemno")
            Me.columnc_class = MyBase.Columns("c_class")
            Me.columnc_location = MyBase.Columns("c_location")
            Me.columnc_nonstock = MyBase.Columns("c_nonstock")
            Me.columnc_reorder = MyBase.Columns("c_reorder")
            Me.columnc_onorder = MyBase.Columns("c_onorder")
            Me.columnc_onhand = MyBase.Columns("c_onhand")
            Me.columnc_aloc = MyBase.Columns("c_aloc")
            Me.columnc_uom = MyBase.Columns("c_uom")
            Me.columnc_eoq = MyBase.Columns("c_eoq")
            Me.columnc_iwidth = MyBase.Columns("c_iwidth")
            Me.columnc_type = MyBase.Columns("c_type")
            Me.columnc_type2 = MyBase.Columns("c_type2")
            Me.columnc_cost = MyBase.Columns("c_cost")
            Me.columnc_costshp = MyBase.Columns("c_costshp")
            Me.columnc_vendno = MyBase.Columns("c_vendno")
            Me.columnc_catalog = MyBase.Columns("c_catalog")
            Me.columnc_dteadded = MyBase.Columns("c_dteadded")
            Me.columnc_dteupdated = MyBase.Columns("c_dteupdated")
            Me.columnc_dtepoeta = MyBase.Columns("c_dtepoeta")
            Me.columnc_dtelstpo = MyBase.Columns("c_dtelstpo")
            Me.columnc_dteprcchg = MyBase.Columns("c_dteprcchg")
            Me.columnc_active = MyBase.Columns("c_active")
            Me.columnc_price1 = MyBase.Columns("c_price1")
            Me.columnc_price2 = MyBase.Columns("c_price2")
            Me.columnc_price3 = MyBase.Columns("c_price3")
            Me.columnc_price4 = MyBase.Columns("c_price4")
            Me.columnc_price5 = MyBase.Columns("c_price5")
            Me.columnc_altprice1 = MyBase.Columns("c_altprice1")
            Me.columnc_altqty1 = MyBase.Columns("c_altqty1")
            Me.columnc_altuom1 = MyBase.Columns("c_altuom1")
            Me.columnc_altdisc1 = MyBase.Columns("c_altdisc1")
            Me.columnc_altprice2 = MyBase.Columns("c_altprice2")
            Me.columnc_altqty2 = MyBase.Columns("c_altqty2")
            Me.columnc_altuom2 = MyBase.Columns("c_altuom2")
            Me.columnc_altdisc2 = MyBase.Columns("c_altdisc2")
            Me.columnc_altprice3 = MyBase.Columns("c_altprice3")
            Me.columnc_altqty3 = MyBase.Columns("c_altqty3")
            Me.columnc_altuom3 = MyBase.Columns("c_altuom3")
            Me.columnc_altdisc3 = MyBase.Columns("c_altdisc3")
            Me.columnc_altprice4 = MyBase.Columns("c_altprice4")
            Me.columnc_altqty4 = MyBase.Columns("c_altqty4")
            Me.columnc_altdisc4 = MyBase.Columns("c_altdisc4")
            Me.columnc_curt01 = MyBase.Columns("c_curt01")
            Me.columnc_curt02 = MyBase.Columns("c_curt02")
            Me.columnc_curt03 = MyBase.Columns("c_curt03")
            Me.columnc_curt04 = MyBase.Columns("c_curt04")
            Me.columnc_curt05 = MyBase.Columns("c_curt05")
            Me.columnc_curt06 = MyBase.Columns("c_curt06")
            Me.columnc_curt07 = MyBase.Columns("c_curt07")
            Me.columnc_curt08 = MyBase.Columns("c_curt08")
            Me.columnc_curt09 = MyBase.Columns("c_curt09")
            Me.columnc_curt10 = MyBase.Columns("c_curt10")
            Me.columnc_curt11 = MyBase.Columns("c_curt11")
            Me.columnc_curt12 = MyBase.Columns("c_curt12")
            Me.columnc_curt13 = MyBase.Columns("c_curt13")
            Me.columnc_last01 = MyBase.Columns("c_last01")
            Me.columnc_last02 = MyBase.Columns("c_last02")
            Me.columnc_last03 = MyBase.Columns("c_last03")
            Me.columnc_last04 = MyBase.Columns("c_last04")
            Me.columnc_last05 = MyBase.Columns("c_last05")
            Me.columnc_last06 = MyBase.Columns("c_last06")
            Me.columnc_last07 = MyBase.Columns("c_last07")
            Me.columnc_last08 = MyBase.Columns("c_last08")
            Me.columnc_last09 = MyBase.Columns("c_last09")
            Me.columnc_last10 = MyBase.Columns("c_last10")
            Me.columnc_last11 = MyBase.Columns("c_last11")
            Me.columnc_last12 = MyBase.Columns("c_last12")
            Me.columnc_prev01 = MyBase.Columns("c_prev01")
            Me.columnc_prev02 = MyBase.Columns("c_prev02")
            Me.columnc_prev03 = MyBase.Columns("c_prev03")
            Me.columnc_prev04 = MyBase.Columns("c_prev04")
            Me.columnc_prev05 = MyBase.Columns("c_prev05")
            Me.columnc_prev06 = MyBase.Columns("c_prev06")
            Me.columnc_prev07 = MyBase.Columns("c_prev07")
            Me.columnc_prev08 = MyBase.Columns("c_prev08")
            Me.columnc_prev09 = MyBase.Columns("c_prev09")
            Me.columnc_prev10 = MyBase.Columns("c_prev10")
            Me.columnc_prev11 = MyBase.Columns("c_prev11")
            Me.columnc_prev12 = MyBase.Columns("c_prev12")
            Me.columnc_curtq01 = MyBase.Columns("c_curtq01")
            Me.columnc_curtq02 = MyBase.Columns("c_curtq02")
            Me.columnc_curtq03 = MyBase.Columns("c_curtq03")
            Me.columnc_curtq04 = MyBase.Columns("c_curtq04")
            Me.columnc_curtq05 = MyBase.Columns("c_curtq05")
            Me.columnc_curtq06 = MyBase.Columns("c_curtq06")
            Me.columnc_curtq07 = MyBase.Columns("c_curtq07")
            Me.columnc_curtq08 = MyBase.Columns("c_curtq08")
            Me.columnc_curtq09 = MyBase.Columns("c_curtq09")
            Me.columnc_curtq10 = MyBase.Columns("c_curtq10")
            Me.columnc_curtq11 = MyBase.Columns("c_curtq11")
            Me.columnc_curtq12 = MyBase.Columns("c_curtq12")
            Me.columnc_curtq13 = MyBase.Columns("c_curtq13")
            Me.columnc_lastq01 = MyBase.Columns("c_lastq01")
            Me.columnc_lastq02 = MyBase.Columns("c_lastq02")
            Me.columnc_lastq03 = MyBase.Columns("c_lastq03")
            Me.columnc_lastq04 = MyBase.Columns("c_lastq04")
            Me.columnc_lastq05 = MyBase.Columns("c_lastq05")
            Me.columnc_lastq06 = MyBase.Columns("c_lastq06")
            Me.columnc_lastq07 = MyBase.Columns("c_lastq07")
            Me.columnc_lastq08 = MyBase.Columns("c_lastq08")
            Me.columnc_lastq09 = MyBase.Columns("c_lastq09")
            Me.columnc_lastq10 = MyBase.Columns("c_lastq10")
            Me.columnc_lastq11 = MyBase.Columns("c_lastq11")
            Me.columnc_lastq12 = MyBase.Columns("c_lastq12")
            Me.columnc_prevq01 = MyBase.Columns("c_prevq01")
            Me.columnc_prevq02 = MyBase.Columns("c_prevq02")
            Me.columnc_prevq03 = MyBase.Columns("c_prevq03")
            Me.columnc_prevq04 = MyBase.Columns("c_prevq04")
            Me.columnc_prevq05 = MyBase.Columns("c_prevq05")
            Me.columnc_prevq06 = MyBase.Columns("c_prevq06")
            Me.columnc_prevq07 = MyBase.Columns("c_prevq07")
            Me.columnc_prevq08 = MyBase.Columns("c_prevq08")
            Me.columnc_prevq09 = MyBase.Columns("c_prevq09")
            Me.columnc_prevq10 = MyBase.Columns("c_prevq10")
            Me.columnc_prevq11 = MyBase.Columns("c_prevq11")
            Me.columnc_prevq12 = MyBase.Columns("c_prevq12")
            Me.columnc_qty1 = MyBase.Columns("c_qty1")
            Me.columnc_qty2 = MyBase.Columns("c_qty2")
            Me.columnc_qty3 = MyBase.Columns("c_qty3")
            Me.columnc_qty4 = MyBase.Columns("c_qty4")
            Me.columnc_qty5 = MyBase.Columns("c_qty5")
            Me.columnc_disc1 = MyBase.Columns("c_disc1")
            Me.columnc_disc2 = MyBase.Columns("c_disc2")
            Me.columnc_disc3 = MyBase.Columns("c_disc3")
            Me.columnc_disc4 = MyBase.Columns("c_disc4")
            Me.columnc_disc5 = MyBase.Columns("c_disc5")
            Me.columnc_waste = MyBase.Columns("c_waste")
            Me.columnc_pointlock = MyBase.Columns("c_pointlock")
            Me.columnc_webtype = MyBase.Columns("c_webtype")
            Me.columnc_taxable = MyBase.Columns("c_taxable")
            Me.columnc_avgbox = MyBase.Columns("c_avgbox")
            Me.columnc_color = MyBase.Columns("c_color")
            Me.columnc_website = MyBase.Columns("c_website")
            Me.columnc_webimage = MyBase.Columns("c_webimage")
            Me.columnc_altitems = MyBase.Columns("c_altitems")
            Me.columnc_popcode = MyBase.Columns("c_popcode")
            Me.columnc_mcwidth = MyBase.Columns("c_mcwidth")
            Me.columnc_mcheight = MyBase.Columns("c_mcheight")
            Me.columnc_mcrabbet = MyBase.Columns("c_mcrabbet")
            Me.columnc_misc01 = MyBase.Columns("c_misc01")
            Me.columnc_misc02 = MyBase.Columns("c_misc02")
            Me.columnc_misc03 = MyBase.Columns("c_misc03")
            Me.columnc_misc04 = MyBase.Columns("c_misc04")
            Me.columnc_misc05 = MyBase.Columns("c_misc05")
            Me.columnc_altvnd1 = MyBase.Columns("c_altvnd1")
            Me.columnc_altvpn1 = MyBase.Columns("c_altvpn1")
            Me.columnc_altcost1 = MyBase.Columns("c_altcost1")
            Me.columnc_altvnd2 = MyBase.Columns("c_altvnd2")
            Me.columnc_altvpn2 = MyBase.Columns("c_altvpn2")
            Me.columnc_altcost2 = MyBase.Columns("c_altcost2")
            Me.columnc_altvnd3 = MyBase.Columns("c_altvnd3")
            Me.columnc_altvpn3 = MyBase.Columns("c_altvpn3")
            Me.columnc_altcost3 = MyBase.Columns("c_altcost3")
            Me.columnc_frmtype = MyBase.Columns("c_frmtype")
            Me.columnc_ml1 = MyBase.Columns("c_ml1")
            Me.columnc_ml2 = MyBase.Columns("c_ml2")
            Me.columnc_ml3 = MyBase.Columns("c_ml3")
            Me.columnc_lstsync = MyBase.Columns("c_lstsync")
            Me.columnc_notes = MyBase.Columns("c_notes")
            Me.columnc_discontinued = MyBase.Columns("c_discontinued")
            Me.columnc_pouom = MyBase.Columns("c_pouom")
            Me.columnc_poaltqty = MyBase.Columns("c_poaltqty")
            Me.columnc_spare1 = MyBase.Columns("c_spare1")
            Me.columnc_spare2 = MyBase.Columns("c_spare2")
            Me.columnc_spare3 = MyBase.Columns("c_spare3")
            Me.columnc_spare4 = MyBase.Columns("c_spare4")
        End Sub
        
    End Class
    
End Class
