Option Strict Off
Option Explicit On

Partial Public Class EvmeRelInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetailsRow)
        
        Private columnc_keyid As Global.System.Data.DataColumn
        
        Private columnc_invno As Global.System.Data.DataColumn
        
        Private columnc_warehouse As Global.System.Data.DataColumn
        
        Private columnc_custno As Global.System.Data.DataColumn
        
        Private columnc_shipno As Global.System.Data.DataColumn
        
        Private columnc_itemno As Global.System.Data.DataColumn
        
        Private columnc_descrip As Global.System.Data.DataColumn
        
        Private columnc_qtyord As Global.System.Data.DataColumn
        
        Private columnc_qtyship As Global.System.Data.DataColumn
        
        Private columnc_qtyback As Global.System.Data.DataColumn
        
        Private columnc_chopsize As Global.System.Data.DataColumn
        
        Private columnc_aloc As Global.System.Data.DataColumn
        
        Private columnc_aloc2 As Global.System.Data.DataColumn
        
        Private columnc_aloc3 As Global.System.Data.DataColumn
        
        Private columnc_location As Global.System.Data.DataColumn
        
        Private columnc_usage As Global.System.Data.DataColumn
        
        Private columnc_ship As Global.System.Data.DataColumn
        
        Private columnc_footage As Global.System.Data.DataColumn
        
        Private columnc_footage2 As Global.System.Data.DataColumn
        
        Private columnc_discamt As Global.System.Data.DataColumn
        
        Private columnc_disc As Global.System.Data.DataColumn
        
        Private columnc_uom As Global.System.Data.DataColumn
        
        Private columnc_class As Global.System.Data.DataColumn
        
        Private columnc_type As Global.System.Data.DataColumn
        
        Private columnc_typesale As Global.System.Data.DataColumn
        
        Private columnc_typeorder As Global.System.Data.DataColumn
        
        Private columnc_statcode As Global.System.Data.DataColumn
        
        Private columnc_left1 As Global.System.Data.DataColumn
        
        Private columnc_left2 As Global.System.Data.DataColumn
        
        Private columnc_left3 As Global.System.Data.DataColumn
        
        Private columnc_right1 As Global.System.Data.DataColumn
        
        Private columnc_right2 As Global.System.Data.DataColumn
        
        Private columnc_right3 As Global.System.Data.DataColumn
        
        Private columnc_runitprice As Global.System.Data.DataColumn
        
        Private columnc_funitprice As Global.System.Data.DataColumn
        
        Private columnc_totprice As Global.System.Data.DataColumn
        
        Private columnc_subtotal As Global.System.Data.DataColumn
        
        Private columnc_sltax As Global.System.Data.DataColumn
        
        Private columnc_totsale As Global.System.Data.DataColumn
        
        Private columnc_salestax As Global.System.Data.DataColumn
        
        Private columnc_sttax As Global.System.Data.DataColumn
        
        Private columnc_cttax As Global.System.Data.DataColumn
        
        Private columnc_cytax As Global.System.Data.DataColumn
        
        Private columnc_taxable As Global.System.Data.DataColumn
        
        Private columnc_wholesale As Global.System.Data.DataColumn
        
        Private columnc_dterequire As Global.System.Data.DataColumn
        
        Private columnc_dteship As Global.System.Data.DataColumn
        
        Private columnc_discdep As Global.System.Data.DataColumn
        
        Private columnc_comt1 As Global.System.Data.DataColumn
        
        Private columnc_comt2 As Global.System.Data.DataColumn
        
        Private columnc_comt3 As Global.System.Data.DataColumn
        
        Private columnc_shipfrom As Global.System.Data.DataColumn
        
        Private columnc_cost As Global.System.Data.DataColumn
        
        Private columnc_discounton As Global.System.Data.DataColumn
        
        Private columnc_discid1 As Global.System.Data.DataColumn
        
        Private columnc_discid2 As Global.System.Data.DataColumn
        
        Private columnc_discid3 As Global.System.Data.DataColumn
        
        Private columnc_discid4 As Global.System.Data.DataColumn
        
        Private columnc_discid5 As Global.System.Data.DataColumn
        
        Private columnc_discid6 As Global.System.Data.DataColumn
        
        Private columnc_aprice1 As Global.System.Data.DataColumn
        
        Private columnc_aprice2 As Global.System.Data.DataColumn
        
        Private columnc_aprice3 As Global.System.Data.DataColumn
        
        Private columnc_aprice4 As Global.System.Data.DataColumn
        
        Private columnc_aprice5 As Global.System.Data.DataColumn
        
        Private columnc_aqty1 As Global.System.Data.DataColumn
        
        Private columnc_aqty2 As Global.System.Data.DataColumn
        
        Private columnc_aqty3 As Global.System.Data.DataColumn
        
        Private columnc_aqty4 As Global.System.Data.DataColumn
        
        Private columnc_aqty5 As Global.System.Data.DataColumn
        
        Private columnc_altqty As Global.System.Data.DataColumn
        
        Private columnc_altid As Global.System.Data.DataColumn
        
        Private columnc_outsidecut As Global.System.Data.DataColumn
        
        Private columnc_sortlock As Global.System.Data.DataColumn
        
        Private columnc_sortkey As Global.System.Data.DataColumn
        
        Private columnc_itemkey As Global.System.Data.DataColumn
        
        Private columnc_done As Global.System.Data.DataColumn
        
        Private columnc_done2 As Global.System.Data.DataColumn
        
        Private columnc_addon As Global.System.Data.DataColumn
        
        Private columnc_invtkeyid As Global.System.Data.DataColumn
        
        Private columnc_spare1 As Global.System.Data.DataColumn
        
        Private columnc_spare2 As Global.System.Data.DataColumn
        
        Private columnc_spare3 As Global.System.Data.DataColumn
        
        Private columnc_spare4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DetailsRow
            Get
                Return CType(Me.Rows(index),DetailsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event DetailsRowChanging As DetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event DetailsRowChanged As DetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event DetailsRowDeleting As DetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event DetailsRowDeleted As DetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddDetailsRow(ByVal row As DetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddDetailsRow( _
                    ByVal c_keyid As String,  _
                    ByVal c_invno As String,  _
                    ByVal c_warehouse As String,  _
                    ByVal c_custno As String,  _
                    ByVal c_shipno As String,  _
                    ByVal c_itemno As String,  _
                    ByVal c_descrip As String,  _
                    ByVal c_qtyord As Decimal,  _
                    ByVal c_qtyship As Decimal,  _
                    ByVal c_qtyback As Decimal,  _
                    ByVal c_chopsize As String,  _
                    ByVal c_aloc As Decimal,  _
                    ByVal c_aloc2 As Decimal,  _
                    ByVal c_aloc3 As Decimal,  _
                    ByVal c_location As String,  _
                    ByVal c_usage As Decimal,  _
                    ByVal c_ship As Boolean,  _
                    ByVal c_footage As Decimal,  _
                    ByVal c_footage2 As Decimal,  _
                    ByVal c_discamt As Decimal,  _
                    ByVal c_disc As Decimal,  _
                    ByVal c_uom As String,  _
                    ByVal c_class As String,  _
                    ByVal c_type As String,  _
                    ByVal c_typesale As String,  _
                    ByVal c_typeorder As String,  _
                    ByVal c_statcode As String,  _
                    ByVal c_left1 As Short,  _
                    ByVal c_left2 As Short,  _
                    ByVal c_left3 As Short,  _
                    ByVal c_right1 As Short,  _
                    ByVal c_right2 As Short,  _
                    ByVal c_right3 As Short,  _
                    ByVal c_runitprice As Decimal,  _
                    ByVal c_funitprice As Decimal,  _
                    ByVal c_totprice As Decimal,  _
                    ByVal c_subtotal As Decimal,  _
                    ByVal c_sltax As Decimal,  _
                    ByVal c_totsale As Decimal,  _
                    ByVal c_salestax As Boolean,  _
                    ByVal c_sttax As Decimal,  _
                    ByVal c_cttax As Decimal,  _
                    ByVal c_cytax As Decimal,  _
                    ByVal c_taxable As Decimal,  _
                    ByVal c_wholesale As Decimal,  _
                    ByVal c_dterequire As Date,  _
                    ByVal c_dteship As Date,  _
                    ByVal c_discdep As String,  _
                    ByVal c_comt1 As String,  _
                    ByVal c_comt2 As String,  _
                    ByVal c_comt3 As String,  _
                    ByVal c_shipfrom As String,  _
                    ByVal c_cost As Decimal,  _
                    ByVal c_discounton As Boolean,  _
                    ByVal c_discid1 As String,  _
                    ByVal c_discid2 As String,  _
                    ByVal c_discid3 As String,  _
                    ByVal c_discid4 As String,  _
                    ByVal c_discid5 As Boolean,  _
                    ByVal c_discid6 As String,  _
                    ByVal c_aprice1 As Decimal,  _
                    ByVal c_aprice2 As Decimal,  _
                    ByVal c_aprice3 As Decimal,  _
                    ByVal c_aprice4 As Decimal,  _
                    ByVal c_aprice5 As Decimal,  _
                    ByVal c_aqty1 As Short,  _
                    ByVal c_aqty2 As Short,  _
                    ByVal c_aqty3 As Short,  _
                    ByVal c_aqty4 As Short,  _
                    ByVal c_aqty5 As Short,  _
                    ByVal c_altqty As Decimal,  _
                    ByVal c_altid As String,  _
                    ByVal c_outsidecut As Boolean,  _
                    ByVal c_sortlock As Boolean,  _
                    ByVal c_sortkey As String,  _
                    ByVal c_itemkey As String,  _
                    ByVal c_done As Boolean,  _
                    ByVal c_done2 As Boolean,  _
                    ByVal c_addon As String,  _
                    ByVal c_invtkeyid As String,  _
                    ByVal c_spare1 As String,  _
                    ByVal c_spare2 As Boolean,  _
                    ByVal c_spare3 As Decimal,  _
                    ByVal c_spare4 As Decimal) As DetailsRow
            Dim rowDetailsRow As DetailsRow = CType(Me.NewRow,DetailsRow)
            Dim columnValuesArray() As Object = New Object() {c_keyid, c_invno, c_warehouse, c_custno, c_shipno, c_itemno, c_descrip, c_qtyord, c_qtyship, c_qtyback, c_chopsize, c_aloc, c_aloc2, c_aloc3, c_location, c_usage, c_ship, c_footage, c_footage2, c_discamt, c_disc, c_uom, c_class, c_type, c_typesale, c_typeorder, c_statcode, c_left1, c_left2, c_left3, c_right1, c_right2, c_right3, c_runitprice, c_funitprice, c_totprice, c_subtotal, c_sltax, c_totsale, c_salestax, c_sttax, c_cttax, c_cytax, c_taxable, c_wholesale, c_dterequire, c_dteship, c_discdep, c_comt1, c_comt2, c_comt3, c_shipfrom, c_cost, c_discounton, c_discid1, c_discid2, c_discid3, c_discid4, c_discid5, c_discid6, c_aprice1, c_aprice2, c_aprice3, c_aprice4, c_aprice5, c_aqty1, c_aqty2, c_aqty3, c_aqty4, c_aqty5, c_altqty, c_altid, c_outsidecut, c_sortlock, c_sortkey, c_itemkey, c_done, c_done2, c_addon, c_invtkeyid, c_spare1, c_spare2, c_spare3, c_spare4}
            rowDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetailsRow)
            Return rowDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByc_keyid(ByVal c_keyid As String) As DetailsRow
            Return CType(Me.Rows.Find(New Object() {c_keyid}),DetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetailsDataTable = CType(MyBase.Clone,DetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnc_keyid = MyBase.Columns("c_keyid")
            Me.columnc_invno = MyBase.Columns("c_invno")
            Me.columnc_warehouse = MyBase.Columns("c_warehouse")
            Me.columnc_custno = MyBase.Columns("c_custno")
            Me.columnc_shipno = MyBase.Columns("c_shipno")
            Me.columnc_itemno = MyBase.Columns("c_itemno")
            Me.columnc_descrip = MyBase.Columns("c_descrip")
            Me.columnc_qtyord = MyBase.Columns("c_qtyord")
            Me.columnc_qtyship = MyBase.Columns("c_qtyship")
            Me.columnc_qtyback = MyBase.Columns("c_qtyback")
            Me.columnc_chopsize = MyBase.Columns("c_chopsize")
            Me.columnc_aloc = MyBase.Columns("c_aloc")
            Me.columnc_aloc2 = MyBase.Columns("c_aloc2")
            Me.columnc_aloc3 = MyBase.Columns("c_aloc3")
            Me.columnc_location = MyBase.Columns("c_location")
            Me.columnc_usage = MyBase.Columns("c_usage")
            Me.columnc_ship = MyBase.Columns("c_ship")
            Me.columnc_footage = MyBase.Columns("c_footage")
            Me.columnc_footage2 = MyBase.Columns("c_footage2")
            Me.columnc_discamt = MyBase.Columns("c_discamt")
            Me.columnc_disc = MyBase.Columns("c_disc")
            Me.columnc_uom = MyBase.Columns("c_uom")
            Me.columnc_class = MyBase.Columns("c_class")
            Me.columnc_type = MyBase.Columns("c_type")
            Me.columnc_typesale = MyBase.Columns("c_typesale")
            Me.columnc_typeorder = MyBase.Columns("c_typeorder")
            Me.columnc_statcode = MyBase.Columns("c_statcode")
            Me.columnc_left1 = MyBase.Columns("c_left1")
            Me.columnc_left2 = MyBase.Columns("c_left2")
            Me.columnc_left3 = MyBase.Columns("c_left3")
            Me.columnc_right1 = MyBase.Columns("c_right1")
            Me.columnc_right2 = MyBase.Columns("c_right2")
            Me.columnc_right3 = MyBase.Columns("c_right3")
            Me.columnc_runitprice = MyBase.Columns("c_runitprice")
            Me.columnc_funitprice = MyBase.Columns("c_funitprice")
            Me.columnc_totprice = MyBase.Columns("c_totprice")
            Me.columnc_subtotal = MyBase.Columns("c_subtotal")
            Me.columnc_sltax = MyBase.Columns("c_sltax")
            Me.columnc_totsale = MyBase.Columns("c_totsale")
            Me.columnc_salestax = MyBase.Columns("c_salestax")
            Me.columnc_sttax = MyBase.Columns("c_sttax")
            Me.columnc_cttax = MyBase.Columns("c_cttax")
            Me.columnc_cytax = MyBase.Columns("c_cytax")
            Me.columnc_taxable = MyBase.Columns("c_taxable")
            Me.columnc_wholesale = MyBase.Columns("c_wholesale")
            Me.columnc_dterequire = MyBase.Columns("c_dterequire")
            Me.columnc_dteship = MyBase.Columns("c_dteship")
            Me.columnc_discdep = MyBase.Columns("c_discdep")
            Me.columnc_comt1 = MyBase.Columns("c_comt1")
            Me.columnc_comt2 = MyBase.Columns("c_comt2")
            Me.columnc_comt3 = MyBase.Columns("c_comt3")
            Me.columnc_shipfrom = MyBase.Columns("c_shipfrom")
            Me.columnc_cost = MyBase.Columns("c_cost")
            Me.columnc_discounton = MyBase.Columns("c_discounton")
            Me.columnc_discid1 = MyBase.Columns("c_discid1")
            Me.columnc_discid2 = MyBase.Columns("c_discid2")
            Me.columnc_discid3 = MyBase.Columns("c_discid3")
            Me.columnc_discid4 = MyBase.Columns("c_discid4")
            Me.columnc_discid5 = MyBase.Columns("c_discid5")
            Me.columnc_discid6 = MyBase.Columns("c_discid6")
            Me.columnc_aprice1 = MyBase.Columns("c_aprice1")
            Me.columnc_aprice2 = MyBase.Columns("c_aprice2")
            Me.columnc_aprice3 = MyBase.Columns("c_aprice3")
            Me.columnc_aprice4 = MyBase.Columns("c_aprice4")
            Me.columnc_aprice5 = MyBase.Columns("c_aprice5")
            Me.columnc_aqty1 = MyBase.Columns("c_aqty1")
            Me.columnc_aqty2 = MyBase.Columns("c_aqty2")
            Me.columnc_aqty3 = MyBase.Columns("c_aqty3")
            Me.columnc_aqty4 = MyBase.Columns("c_aqty4")
            Me.columnc_aqty5 = MyBase.Columns("c_aqty5")
            Me.columnc_altqty = MyBase.Columns("c_altqty")
            Me.columnc_altid = MyBase.Columns("c_altid")
            Me.columnc_outsidecut = MyBase.Columns("c_outsidecut")
            Me.columnc_sortlock = MyBase.Columns("c_sortlock")
            Me.columnc_sortkey = MyBase.Columns("c_sortkey")
            Me.columnc_itemkey = MyBase.Columns("c_itemkey")
            Me.columnc_done = MyBase.Columns("c_done")
            Me.columnc_done2 = MyBase.Columns("c_done2")
            Me.columnc_addon = MyBase.Columns("c_addon")
            Me.columnc_invtkeyid = MyBase.Columns("c_invtkeyid")
            Me.columnc_spare1 = MyBase.Columns("c_spare1")
            Me.columnc_spare2 = MyBase.Columns("c_spare2")
            Me.columnc_spare3 = MyBase.Columns("c_spare3")
            Me.columnc_spare4 = MyBase.Columns("c_spare4")
        End Sub
        
    End Class
    
End Class
