Partial Public Class EvmeRelInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of MasterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_commamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_commamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_inhouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_inhouse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_totbalpluscolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_totbalpluscol
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MasterRow
            Get
                Return CType(Me.Rows(index),MasterRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MasterRowChanging As MasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MasterRowChanged As MasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MasterRowDeleting As MasterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MasterRowDeleted As MasterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddMasterRow(ByVal row As MasterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddMasterRow( _
                    ByVal c_invno As String,  _
                    ByVal c_company As String,  _
                    ByVal c_address As String,  _
                    ByVal c_warehouse As String,  _
                    ByVal c_custno As String,  _
                    ByVal c_shipno As String,  _
                    ByVal c_terms As String,  _
                    ByVal c_totsale As Decimal,  _
                    ByVal c_ibal As Decimal,  _
                    ByVal c_colamt As Decimal,  _
                    ByVal c_discbal As Decimal,  _
                    ByVal c_discamt As Decimal,  _
                    ByVal c_sttax As Decimal,  _
                    ByVal c_cttax As Decimal,  _
                    ByVal c_cytax As Decimal,  _
                    ByVal c_subtotal As Decimal,  _
                    ByVal c_shipamt As Decimal,  _
                    ByVal c_sltax As Decimal,  _
                    ByVal c_ups1 As Decimal,  _
                    ByVal c_ups2 As Decimal,  _
                    ByVal c_ups3 As Decimal,  _
                    ByVal c_ups4 As Decimal,  _
                    ByVal c_ups5 As Decimal,  _
                    ByVal c_taxable As Decimal,  _
                    ByVal c_wholesale As Decimal,  _
                    ByVal c_terrcode As String,  _
                    ByVal c_taxcode As String,  _
                    ByVal c_shipvia As String,  _
                    ByVal c_dteadded As Date,  _
                    ByVal c_dteupdated As Date,  _
                    ByVal c_dteclosed As Date,  _
                    ByVal c_dteconfirm As Date,  _
                    ByVal c_dteship As Date,  _
                    ByVal c_dterequire As Date,  _
                    ByVal c_dtedue As Date,  _
                    ByVal c_ponum As String,  _
                    ByVal c_addon As String,  _
                    ByVal c_cashdisc As Boolean,  _
                    ByVal c_shipping As Boolean,  _
                    ByVal c_salestax As Boolean,  _
                    ByVal c_taxitem As Boolean,  _
                    ByVal c_typeorder As String,  _
                    ByVal c_statcode As String,  _
                    ByVal c_cardid As String,  _
                    ByVal c_convquote As Boolean,  _
                    ByVal c_comt1 As String,  _
                    ByVal c_comt2 As String,  _
                    ByVal c_comt3 As String,  _
                    ByVal c_orderfrom As String,  _
                    ByVal c_route As String,  _
                    ByVal c_arcode As String,  _
                    ByVal c_discdays As Short,  _
                    ByVal c_closed As String,  _
                    ByVal c_userct As String,  _
                    ByVal c_usercf As String,  _
                    ByVal c_usersp As String,  _
                    ByVal c_usered As String,  _
                    ByVal c_deptcode As String,  _
                    ByVal c_mapcode As String,  _
                    ByVal c_cost As Decimal,  _
                    ByVal c_commbase As Decimal,  _
                    ByVal c_commamt As Decimal,  _
                    ByVal c_inhouse As Boolean,  _
                    ByVal c_totbalpluscol As Decimal) As MasterRow
            Dim rowMasterRow As MasterRow = CType(Me.NewRow,MasterRow)
            Dim columnValuesArray() As Object = New Object() {c_invno, c_company, c_address, c_warehouse, c_custno, c_shipno, c_terms, c_totsale, c_ibal, c_colamt, c_discbal, c_discamt, c_sttax, c_cttax, c_cytax, c_subtotal, c_shipamt, c_sltax, c_ups1, c_ups2, c_ups3, c_ups4, c_ups5, c_taxable, c_wholesale, c_terrcode, c_taxcode, c_shipvia, c_dteadded, c_dteupdated, c_dteclosed, c_dteconfirm, c_dteship, c_dterequire, c_dtedue, c_ponum, c_addon, c_cashdisc, c_shipping, c_salestax, c_taxitem, c_typeorder, c_statcode, c_cardid, c_convquote, c_comt1, c_comt2, c_comt3, c_orderfrom, c_route, c_arcode, c_discdays, c_closed, c_userct, c_usercf, c_usersp, c_usered, c_deptcode, c_mapcode, c_cost, c_commbase, c_commamt, c_inhouse, c_totbalpluscol}
            rowMasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMasterRow)
            Return rowMasterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByc_invno(ByVal c_invno As String) As MasterRow
            Return CType(Me.Rows.Find(New Object() {c_invno}),MasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MasterDataTable = CType(MyBase.Clone,MasterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MasterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnc_invno = MyBase.Columns("c_invno")
            Me.columnc_company = MyBase.Columns("c_company")
            Me.columnc_address = MyBase.Columns("c_address")
            Me.columnc_warehouse = MyBase.Columns("c_warehouse")
            Me.columnc_custno = MyBase.Columns("c_custno")
            Me.columnc_shipno = MyBase.Columns("c_shipno")
            Me.columnc_terms = MyBase.Columns("c_terms")
            Me.columnc_totsale = MyBase.Columns("c_totsale")
            Me.columnc_ibal = MyBase.Columns("c_ibal")
            Me.columnc_colamt = MyBase.Columns("c_colamt")
            Me.columnc_discbal = MyBase.Columns("c_discbal")
            Me.columnc_discamt = MyBase.Columns("c_discamt")
            Me.columnc_sttax = MyBase.Columns("c_sttax")
            Me.columnc_cttax = MyBase.Columns("c_cttax")
            Me.columnc_cytax = MyBase.Columns("c_cytax")
            Me.columnc_subtotal = MyBase.Columns("c_subtotal")
            Me.columnc_shipamt = MyBase.Columns("c_shipamt")
            Me.columnc_sltax = MyBase.Columns("c_sltax")
            Me.columnc_ups1 = MyBase.Columns("c_ups1")
            Me.columnc_ups2 = MyBase.Columns("c_ups2")
            Me.columnc_ups3 = MyBase.Columns("c_ups3")
            Me.columnc_ups4 = MyBase.Columns("c_ups4")
            Me.columnc_ups5 = MyBase.Columns("c_ups5")
            Me.columnc_taxable = MyBase.Columns("c_taxable")
            Me.columnc_wholesale = MyBase.Columns("c_wholesale")
            Me.columnc_terrcode = MyBase.Columns("c_terrcode")
            Me.columnc_taxcode = MyBase.Columns("c_taxcode")
            Me.columnc_shipvia = MyBase.Columns("c_shipvia")
            Me.columnc_dteadded = MyBase.Columns("c_dteadded")
            Me.columnc_dteupdated = MyBase.Columns("c_dteupdated")
            Me.columnc_dteclosed = MyBase.Columns("c_dteclosed")
            Me.columnc_dteconfirm = MyBase.Columns("c_dteconfirm")
            Me.columnc_dteship = MyBase.Columns("c_dteship")
            Me.columnc_dterequire = MyBase.Columns("c_dterequire")
            Me.columnc_dtedue = MyBase.Columns("c_dtedue")
            Me.columnc_ponum = MyBase.Columns("c_ponum")
            Me.columnc_addon = MyBase.Columns("c_addon")
            Me.columnc_cashdisc = MyBase.Columns("c_cashdisc")
            Me.columnc_shipping = MyBase.Columns("c_shipping")
            Me.columnc_salestax = MyBase.Columns("c_salestax")
            Me.columnc_taxitem = MyBase.Columns("c_taxitem")
            Me.columnc_typeorder = MyBase.Columns("c_typeorder")
            Me.columnc_statcode = MyBase.Columns("c_statcode")
            Me.columnc_cardid = MyBase.Columns("c_cardid")
            Me.columnc_convquote = MyBase.Columns("c_convquote")
            Me.columnc_comt1 = MyBase.Columns("c_comt1")
            Me.columnc_comt2 = MyBase.Columns("c_comt2")
            Me.columnc_comt3 = MyBase.Columns("c_comt3")
            Me.columnc_orderfrom = MyBase.Columns("c_orderfrom")
            Me.columnc_route = MyBase.Columns("c_route")
            Me.columnc_arcode = MyBase.Columns("c_arcode")
            Me.columnc_discdays = MyBase.Columns("c_discdays")
            Me.columnc_closed = MyBase.Columns("c_closed")
            Me.columnc_userct = MyBase.Columns("c_userct")
            Me.columnc_usercf = MyBase.Columns("c_usercf")
            Me.columnc_usersp = MyBase.Columns("c_usersp")
            Me.columnc_usered = MyBase.Columns("c_usered")
            Me.columnc_deptcode = MyBase.Columns("c_deptcode")
            Me.columnc_mapcode = MyBase.Columns("c_mapcode")
            Me.columnc_cost = MyBase.Columns("c_cost")
            Me.columnc_commbase = MyBase.Columns("c_commbase")
            Me.columnc_commamt = MyBase.Columns("c_commamt")
            Me.columnc_inhouse = MyBase.Columns("c_inhouse")
            Me.columnc_totbalpluscol = MyBase.Columns("c_totbalpluscol")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnc_invno = New Global.System.Data.DataColumn("c_invno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_invno)
            Me.columnc_company = New Global.System.Data.DataColumn("c_company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_company)
            Me.columnc_address = New Global.System.Data.DataColumn("c_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_address)
            Me.columnc_warehouse = New Global.System.Data.DataColumn("c_warehouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_warehouse)
            Me.columnc_custno = New Global.System.Data.DataColumn("c_custno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_custno)
            Me.columnc_shipno = New Global.System.Data.DataColumn("c_shipno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipno)
            Me.columnc_terms = New Global.System.Data.DataColumn("c_terms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_terms)
            Me.columnc_totsale = New Global.System.Data.DataColumn("c_totsale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_totsale)
            Me.columnc_ibal = New Global.System.Data.DataColumn("c_ibal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ibal)
            Me.columnc_colamt = New Global.System.Data.DataColumn("c_colamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_colamt)
            Me.columnc_discbal = New Global.System.Data.DataColumn("c_discbal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discbal)
            Me.columnc_discamt = New Global.System.Data.DataColumn("c_discamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discamt)
            Me.columnc_sttax = New Global.System.Data.DataColumn("c_sttax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sttax)
            Me.columnc_cttax = New Global.System.Data.DataColumn("c_cttax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cttax)
            Me.columnc_cytax = New Global.System.Data.DataColumn("c_cytax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cytax)
            Me.columnc_subtotal = New Global.System.Data.DataColumn("c_subtotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_subtotal)
            Me.columnc_shipamt = New Global.System.Data.DataColumn("c_shipamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipamt)
            Me.columnc_sltax = New Global.System.Data.DataColumn("c_sltax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_sltax)
            Me.columnc_ups1 = New Global.System.Data.DataColumn("c_ups1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ups1)
            Me.columnc_ups2 = New Global.System.Data.DataColumn("c_ups2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ups2)
            Me.columnc_ups3 = New Global.System.Data.DataColumn("c_ups3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ups3)
            Me.columnc_ups4 = New Global.System.Data.DataColumn("c_ups4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ups4)
            Me.columnc_ups5 = New Global.System.Data.DataColumn("c_ups5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ups5)
            Me.columnc_taxable = New Global.System.Data.DataColumn("c_taxable", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_taxable)
            Me.columnc_wholesale = New Global.System.Data.DataColumn("c_wholesale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_wholesale)
            Me.columnc_terrcode = New Global.System.Data.DataColumn("c_terrcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_terrcode)
            Me.columnc_taxcode = New Global.System.Data.DataColumn("c_taxcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_taxcode)
            Me.columnc_shipvia = New Global.System.Data.DataColumn("c_shipvia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipvia)
            Me.columnc_dteadded = New Global.System.Data.DataColumn("c_dteadded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteadded)
            Me.columnc_dteupdated = New Global.System.Data.DataColumn("c_dteupdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteupdated)
            Me.columnc_dteclosed = New Global.System.Data.DataColumn("c_dteclosed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteclosed)
            Me.columnc_dteconfirm = New Global.System.Data.DataColumn("c_dteconfirm", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteconfirm)
            Me.columnc_dteship = New Global.System.Data.DataColumn("c_dteship", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteship)
            Me.columnc_dterequire = New Global.System.Data.DataColumn("c_dterequire", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dterequire)
            Me.columnc_dtedue = New Global.System.Data.DataColumn("c_dtedue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dtedue)
            Me.columnc_ponum = New Global.System.Data.DataColumn("c_ponum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ponum)
            Me.columnc_addon = New Global.System.Data.DataColumn("c_addon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_addon)
            Me.columnc_cashdisc = New Global.System.Data.DataColumn("c_cashdisc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cashdisc)
            Me.columnc_shipping = New Global.System.Data.DataColumn("c_shipping", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipping)
            Me.columnc_salestax = New Global.System.Data.DataColumn("c_salestax", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_salestax)
            Me.columnc_taxitem = New Global.System.Data.DataColumn("c_taxitem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_taxitem)
            Me.columnc_typeorder = New Global.System.Data.DataColumn("c_typeorder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_typeorder)
            Me.columnc_statcode = New Global.System.Data.DataColumn("c_statcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_statcode)
            Me.columnc_cardid = New Global.System.Data.DataColumn("c_cardid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cardid)
            Me.columnc_convquote = New Global.System.Data.DataColumn("c_convquote", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_convquote)
            Me.columnc_comt1 = New Global.System.Data.DataColumn("c_comt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt1)
            Me.columnc_comt2 = New Global.System.Data.DataColumn("c_comt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt2)
            Me.columnc_comt3 = New Global.System.Data.DataColumn("c_comt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt3)
            Me.columnc_orderfrom = New Global.System.Data.DataColumn("c_orderfrom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_orderfrom)
            Me.columnc_route = New Global.System.Data.DataColumn("c_route", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_route)
            Me.columnc_arcode = New Global.System.Data.DataColumn("c_arcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_arcode)
            Me.columnc_discdays = New Global.System.Data.DataColumn("c_discdays", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_discdays)
            Me.columnc_closed = New Global.System.Data.DataColumn("c_closed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_closed)
            Me.columnc_userct = New Global.System.Data.DataColumn("c_userct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_userct)
            Me.columnc_usercf = New Global.System.Data.DataColumn("c_usercf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_usercf)
            Me.columnc_usersp = New Global.System.Data.DataColumn("c_usersp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_usersp)
            Me.columnc_usered = New Global.System.Data.DataColumn("c_usered", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_usered)
            Me.columnc_deptcode = New Global.System.Data.DataColumn("c_deptcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_deptcode)
            Me.columnc_mapcode = New Global.System.Data.DataColumn("c_mapcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_mapcode)
            Me.columnc_cost = New Global.System.Data.DataColumn("c_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cost)
            Me.columnc_commbase = New Global.System.Data.DataColumn("c_commbase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_commbase)
            Me.columnc_commamt = New Global.System.Data.DataColumn("c_commamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_commamt)
            Me.columnc_inhouse = New Global.System.Data.DataColumn("c_inhouse", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_inhouse)
            Me.columnc_totbalpluscol = New Global.System.Data.DataColumn("c_totbalpluscol", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_totbalpluscol)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_invno}, true))
            Me.columnc_invno.AllowDBNull = false
            Me.columnc_invno.Unique = true
            Me.columnc_invno.MaxLength = 8
            Me.columnc_company.MaxLength = 50
            Me.columnc_address.MaxLength = 100
            Me.columnc_warehouse.MaxLength = 3
            Me.columnc_custno.MaxLength = 6
            Me.columnc_shipno.MaxLength = 6
            Me.columnc_terms.MaxLength = 30
            Me.columnc_terrcode.MaxLength = 3
            Me.columnc_taxcode.MaxLength = 3
            Me.columnc_shipvia.MaxLength = 30
            Me.columnc_ponum.MaxLength = 20
            Me.columnc_addon.MaxLength = 1
            Me.columnc_typeorder.MaxLength = 1
            Me.columnc_statcode.MaxLength = 1
            Me.columnc_cardid.MaxLength = 9
            Me.columnc_comt1.MaxLength = 65
            Me.columnc_comt2.MaxLength = 65
            Me.columnc_comt3.MaxLength = 65
            Me.columnc_orderfrom.MaxLength = 65
            Me.columnc_route.MaxLength = 5
            Me.columnc_arcode.MaxLength = 1
            Me.columnc_closed.MaxLength = 1
            Me.columnc_userct.MaxLength = 3
            Me.columnc_usercf.MaxLength = 3
            Me.columnc_usersp.MaxLength = 3
            Me.columnc_usered.MaxLength = 3
            Me.columnc_deptcode.MaxLength = 3
            Me.columnc_mapcode.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewMasterRow() As MasterRow
            Return CType(Me.NewRow,MasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MasterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MasterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MasterRowChanged(Me, New MasterRowChangeEvent(CType(e.Row,MasterRow), e.Action))
        End Sub
        
    End Class
    
End Class
