Option Strict Off
Option Explicit On

Partial Public Class EvmeRelInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VendorDataTable
        Inherits Global.System.Data.TypedTableBase(Of VendorRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event VendorRowChanged As VendorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event VendorRowDeleting As VendorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event VendorRowDeleted As VendorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddVendorRow(ByVal row As VendorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddVendorRow( _
                    ByVal c_vendno As String,  _
                    ByVal c_company As String,  _
                    ByVal c_addr1 As String,  _
                    ByVal c_addr2 As String,  _
                    ByVal c_addr3 As String,  _
                    ByVal c_addr4 As String,  _
                    ByVal c_city As String,  _
                    ByVal c_state As String,  _
                    ByVal c_zip As String,  _
                    ByVal c_contact As String,  _
                    ByVal c_locphone As String,  _
                    ByVal c_tolphone As String,  _
                    ByVal c_locfaxphone As String,  _
                    ByVal c_mobilephone As String,  _
                    ByVal c_website As String,  _
                    ByVal c_email As String,  _
                    ByVal c_acctnumber As String,  _
                    ByVal c_terms As String,  _
                    ByVal c_class As String,  _
                    ByVal c_balance As Decimal,  _
                    ByVal c_pbalance As Decimal,  _
                    ByVal c_cbalance As Decimal,  _
                    ByVal c_dteadded As Date,  _
                    ByVal c_dteupdated As Date,  _
                    ByVal c_note As String,  _
                    ByVal c_selname As String,  _
                    ByVal c_active As Boolean,  _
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
                    ByVal c_defacctno As String,  _
                    ByVal c_type1099 As String,  _
                    ByVal c_taxid As String) As VendorRow
            Dim rowVendorRow As VendorRow = CType(Me.NewRow,VendorRow)
            Dim columnValuesArray() As Object = New Object() {c_vendno, c_company, c_addr1, c_addr2, c_addr3, c_addr4, c_city, c_state, c_zip, c_contact, c_locphone, c_tolphone, c_locfaxphone, c_mobilephone, c_website, c_email, c_acctnumber, c_terms, c_class, c_balance, c_pbalance, c_cbalance, c_dteadded, c_dteupdated, c_note, c_selname, c_active, c_curt01, c_curt02, c_curt03, c_curt04, c_curt05, c_curt06, c_curt07, c_curt08, c_curt09, c_curt10, c_curt11, c_curt12, c_curt13, c_last01, c_last02, c_last03, c_last04, c_last05, c_last06, c_last07, c_last08, c_last09, c_last10, c_last11, c_last12, c_prev01, c_prev02, c_prev03, c_prev04, c_prev05, c_prev06, c_prev07, c_prev08, c_prev09, c_prev10, c_prev11, c_prev12, c_defacctno, c_type1099, c_taxid}
            rowVendorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVendorRow)
            Return rowVendorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByc_vendno(ByVal c_vendno As String) As VendorRow
            Return CType(Me.Rows.Find(New Object() {c_vendno}),VendorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VendorDataTable = CType(MyBase.Clone,VendorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VendorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnc_vendno = MyBase.Columns("c_vendno")
            Me.columnc_company = MyBase.Columns("c_company")
            Me.columnc_addr1 = MyBase.Columns("c_addr1")
            Me.columnc_addr2 = MyBase.Columns("c_addr2")
            Me.columnc_addr3 = MyBase.Columns("c_addr3")
            Me.columnc_addr4 = MyBase.Columns("c_addr4")
            Me.columnc_city = MyBase.Columns("c_city")
            Me.columnc_state = MyBase.Columns("c_state")
            Me.columnc_zip = MyBase.Columns("c_zip")
            Me.columnc_contact = MyBase.Columns("c_contact")
            Me.columnc_locphone = MyBase.Columns("c_locphone")
            Me.columnc_tolphone = MyBase.Columns("c_tolphone")
            Me.columnc_locfaxphone = MyBase.Columns("c_locfaxphone")
            Me.columnc_mobilephone = MyBase.Columns("c_mobilephone")
            Me.columnc_website = MyBase.Columns("c_website")
            Me.columnc_email = MyBase.Columns("c_email")
            Me.columnc_acctnumber = MyBase.Columns("c_acctnumber")
            Me.columnc_terms = MyBase.Columns("c_terms")
            Me.columnc_class = MyBase.Columns("c_class")
            Me.columnc_balance = MyBase.Columns("c_balance")
            Me.columnc_pbalance = MyBase.Columns("c_pbalance")
            Me.columnc_cbalance = MyBase.Columns("c_cbalance")
            Me.columnc_dteadded = MyBase.Columns("c_dteadded")
            Me.columnc_dteupdated = MyBase.Columns("c_dteupdated")
            Me.columnc_note = MyBase.Columns("c_note")
            Me.columnc_selname = MyBase.Columns("c_selname")
            Me.columnc_active = MyBase.Columns("c_active")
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
            Me.columnc_defacctno = MyBase.Columns("c_defacctno")
            Me.columnc_type1099 = MyBase.Columns("c_type1099")
            Me.columnc_taxid = MyBase.Columns("c_taxid")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnc_vendno = New Global.System.Data.DataColumn("c_vendno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_vendno)
            Me.columnc_company = New Global.System.Data.DataColumn("c_company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_company)
            Me.columnc_addr1 = New Global.System.Data.DataColumn("c_addr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_addr1)
            Me.columnc_addr2 = New Global.System.Data.DataColumn("c_addr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_addr2)
            Me.columnc_addr3 = New Global.System.Data.DataColumn("c_addr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_addr3)
            Me.columnc_addr4 = New Global.System.Data.DataColumn("c_addr4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_addr4)
            Me.columnc_city = New Global.System.Data.DataColumn("c_city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_city)
            Me.columnc_state = New Global.System.Data.DataColumn("c_state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_state)
            Me.columnc_zip = New Global.System.Data.DataColumn("c_zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_zip)
            Me.columnc_contact = New Global.System.Data.DataColumn("c_contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_contact)
            Me.columnc_locphone = New Global.System.Data.DataColumn("c_locphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_locphone)
            Me.columnc_tolphone = New Global.System.Data.DataColumn("c_tolphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_tolphone)
            Me.columnc_locfaxphone = New Global.System.Data.DataColumn("c_locfaxphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_locfaxphone)
            Me.columnc_mobilephone = New Global.System.Data.DataColumn("c_mobilephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_mobilephone)
            Me.columnc_website = New Global.System.Data.DataColumn("c_website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_website)
            Me.columnc_email = New Global.System.Data.DataColumn("c_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_email)
            Me.columnc_acctnumber = New Global.System.Data.DataColumn("c_acctnumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_acctnumber)
            Me.columnc_terms = New Global.System.Data.DataColumn("c_terms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_terms)
            Me.columnc_class = New Global.System.Data.DataColumn("c_class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_class)
            Me.columnc_balance = New Global.System.Data.DataColumn("c_balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_balance)
            Me.columnc_pbalance = New Global.System.Data.DataColumn("c_pbalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_pbalance)
            Me.columnc_cbalance = New Global.System.Data.DataColumn("c_cbalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cbalance)
            Me.columnc_dteadded = New Global.System.Data.DataColumn("c_dteadded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteadded)
            Me.columnc_dteupdated = New Global.System.Data.DataColumn("c_dteupdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteupdated)
            Me.columnc_note = New Global.System.Data.DataColumn("c_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_note)
            Me.columnc_selname = New Global.System.Data.DataColumn("c_selname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_selname)
            Me.columnc_active = New Global.System.Data.DataColumn("c_active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_active)
            Me.columnc_curt01 = New Global.System.Data.DataColumn("c_curt01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_curt01)
            Me.columnc_curt02 = New Global.System.Data.DataColumn("c_curt02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_curt02)
            Me.columnc_curt03 = New Global.System.Data.DataColumn("c_curt03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_curt03)
            Me.columnc_curt04 = New Global.System.Data.DataColumn("c_curt04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_curt04)
            Me.columnc_curt05 = New Global.System.Data.DataColumn("c_curt05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_curt05)
            Me.columnc_curt06 = New Global.System.Data.DataColumn("c_curt06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_curt06)
            Me.columnc_curt07 = New Global.System.Data.DataColumn("c_curt07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_curt07)
            Me.columnc_curt08 = New Global.System.Data.DataColumn("c_curt08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_curt08)
            Me.columnc_curt09 = New Global.System.Data.DataColumn("c_curt09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_curt09)
            Me.columnc_curt10 = New Global.System.Data.DataColumn("c_curt10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_curt10)
            Me.columnc_curt11 = New Global.System.Data.DataColumn("c_curt11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_curt11)
            Me.columnc_curt12 = New Global.System.Data.DataColumn("c_curt12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_curt12)
            Me.columnc_curt13 = New Global.System.Data.DataColumn("c_curt13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_curt13)
            Me.columnc_last01 = New Global.System.Data.DataColumn("c_last01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_last01)
            Me.columnc_last02 = New Global.System.Data.DataColumn("c_last02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_last02)
            Me.columnc_last03 = New Global.System.Data.DataColumn("c_last03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_last03)
            Me.columnc_last04 = New Global.System.Data.DataColumn("c_last04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_last04)
            Me.columnc_last05 = New Global.System.Data.DataColumn("c_last05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_last05)
            Me.columnc_last06 = New Global.System.Data.DataColumn("c_last06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_last06)
            Me.columnc_last07 = New Global.System.Data.DataColumn("c_last07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_last07)
            Me.columnc_last08 = New Global.System.Data.DataColumn("c_last08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_last08)
            Me.columnc_last09 = New Global.System.Data.DataColumn("c_last09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_last09)
            Me.columnc_last10 = New Global.System.Data.DataColumn("c_last10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_last10)
            Me.columnc_last11 = New Global.System.Data.DataColumn("c_last11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_last11)
            Me.columnc_last12 = New Global.System.Data.DataColumn("c_last12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_last12)
            Me.columnc_prev01 = New Global.System.Data.DataColumn("c_prev01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prev01)
            Me.columnc_prev02 = New Global.System.Data.DataColumn("c_prev02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prev02)
            Me.columnc_prev03 = New Global.System.Data.DataColumn("c_prev03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prev03)
            Me.columnc_prev04 = New Global.System.Data.DataColumn("c_prev04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prev04)
            Me.columnc_prev05 = New Global.System.Data.DataColumn("c_prev05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prev05)
            Me.columnc_prev06 = New Global.System.Data.DataColumn("c_prev06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prev06)
            Me.columnc_prev07 = New Global.System.Data.DataColumn("c_prev07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prev07)
            Me.columnc_prev08 = New Global.System.Data.DataColumn("c_prev08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prev08)
            Me.columnc_prev09 = New Global.System.Data.DataColumn("c_prev09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prev09)
            Me.columnc_prev10 = New Global.System.Data.DataColumn("c_prev10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prev10)
            Me.columnc_prev11 = New Global.System.Data.DataColumn("c_prev11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prev11)
            Me.columnc_prev12 = New Global.System.Data.DataColumn("c_prev12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_prev12)
            Me.columnc_defacctno = New Global.System.Data.DataColumn("c_defacctno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_defacctno)
            Me.columnc_type1099 = New Global.System.Data.DataColumn("c_type1099", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_type1099)
            Me.columnc_taxid = New Global.System.Data.DataColumn("c_taxid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_taxid)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_vendno}, true))
            Me.columnc_vendno.AllowDBNull = false
            Me.columnc_vendno.Unique = true
            Me.columnc_vendno.MaxLength = 6
            Me.columnc_company.MaxLength = 50
            Me.columnc_addr1.MaxLength = 50
            Me.columnc_addr2.MaxLength = 50
            Me.columnc_addr3.MaxLength = 50
            Me.columnc_addr4.MaxLength = 50
            Me.columnc_city.MaxLength = 50
            Me.columnc_state.MaxLength = 5
            Me.columnc_zip.MaxLength = 10
            Me.columnc_contact.MaxLength = 35
            Me.columnc_locphone.MaxLength = 20
            Me.columnc_tolphone.MaxLength = 20
            Me.columnc_locfaxphone.MaxLength = 20
            Me.columnc_mobilephone.MaxLength = 20
            Me.columnc_website.MaxLength = 75
            Me.columnc_email.MaxLength = 75
            Me.columnc_acctnumber.MaxLength = 20
            Me.columnc_terms.MaxLength = 30
            Me.columnc_class.MaxLength = 2
            Me.columnc_note.MaxLength = 2500
            Me.columnc_selname.MaxLength = 57
            Me.columnc_defacctno.MaxLength = 8
            Me.columnc_type1099.MaxLength = 1
            Me.columnc_taxid.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewVendorRow() As VendorRow
            Return CType(Me.NewRow,VendorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VendorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VendorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VendorRowChangedEvent) Is Nothing) Then
                RaiseEvent VendorRowChanged(Me, New VendorRowChangeEvent(CType(e.Row,VendorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VendorRowChangingEvent) Is Nothing) Then
                RaiseEvent VendorRowChanging(Me, New VendorRowChangeEvent(CType(e.Row,VendorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VendorRowDeletedEvent) Is Nothing) Then
                RaiseEvent VendorRowDeleted(Me, New VendorRowChangeEvent(CType(e.Row,VendorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VendorRowDeletingEvent) Is Nothing) Then
                RaiseEvent VendorRowDeleting(Me, New VendorRowChangeEvent(CType(e.Row,VendorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveVendorRow(ByVal row As VendorRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
