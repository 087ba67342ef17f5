Partial Public Class TaldarenInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BillingDataTable
        Inherits Global.System.Data.TypedTableBase(Of BillingRow)
        
        Private columnc_custno As Global.System.Data.DataColumn
        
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
        
        Private columnc_taxid As Global.System.Data.DataColumn
        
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
        
        Private columnc_discclass As Global.System.Data.DataColumn
        
        Private columnc_ctlock As Global.System.Data.DataColumn
        
        Private columnc_salestax As Global.System.Data.DataColumn
        
        Private columnc_taxitem As Global.System.Data.DataColumn
        
        Private columnc_prtstate As Global.System.Data.DataColumn
        
        Private columnc_crdlimit As Global.System.Data.DataColumn
        
        Private columnc_crdalert As Global.System.Data.DataColumn
        
        Private columnc_autoalert As Global.System.Data.DataColumn
        
        Private columnc_lockalert As Global.System.Data.DataColumn
        
        Private columnc_holddays As Global.System.Data.DataColumn
        
        Private columnc_balalert As Global.System.Data.DataColumn
        
        Private columnc_baldays As Global.System.Data.DataColumn
        
        Private columnc_colnotice As Global.System.Data.DataColumn
        
        Private columnc_colamt As Global.System.Data.DataColumn
        
        Private columnc_source As Global.System.Data.DataColumn
        
        Private columnc_title As Global.System.Data.DataColumn
        
        Private columnc_misc1 As Global.System.Data.DataColumn
        
        Private columnc_misc2 As Global.System.Data.DataColumn
        
        Private columnc_misc3 As Global.System.Data.DataColumn
        
        Private columnc_misc4 As Global.System.Data.DataColumn
        
        Private columnc_misc5 As Global.System.Data.DataColumn
        
        Private columnc_maillist As Global.System.Data.DataColumn
        
        Private columnc_mailname As Global.System.Data.DataColumn
        
        Private columnc_mailinv As Global.System.Data.DataColumn
        
        Private columnc_faxinv As Global.System.Data.DataColumn
        
        Private columnc_emailstm As Global.System.Data.DataColumn
        
        Private columnc_emailinv As Global.System.Data.DataColumn
        
        Private columnc_emaillist As Global.System.Data.DataColumn
        
        Private columnc_lstsync As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event BillingRowDeleting As BillingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event BillingRowDeleted As BillingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddBillingRow(ByVal row As BillingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddBillingRow( _
                    ByVal c_custno As String,  _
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
                    ByVal c_taxid As String,  _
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
                    ByVal c_discclass As String,  _
                    ByVal c_ctlock As String,  _
                    ByVal c_salestax As Boolean,  _
                    ByVal c_taxitem As Boolean,  _
                    ByVal c_prtstate As Boolean,  _
                    ByVal c_crdlimit As Decimal,  _
                    ByVal c_crdalert As Boolean,  _
                    ByVal c_autoalert As Boolean,  _
                    ByVal c_lockalert As Boolean,  _
                    ByVal c_holddays As Integer,  _
                    ByVal c_balalert As Decimal,  _
                    ByVal c_baldays As Integer,  _
                    ByVal c_colnotice As Boolean,  _
                    ByVal c_colamt As Decimal,  _
                    ByVal c_source As String,  _
                    ByVal c_title As String,  _
                    ByVal c_misc1 As String,  _
                    ByVal c_misc2 As String,  _
                    ByVal c_misc3 As String,  _
                    ByVal c_misc4 As String,  _
                    ByVal c_misc5 As String,  _
                    ByVal c_maillist As Boolean,  _
                    ByVal c_mailname As String,  _
                    ByVal c_mailinv As Boolean,  _
                    ByVal c_faxinv As Boolean,  _
                    ByVal c_emailstm As Boolean,  _
                    ByVal c_emailinv As Boolean,  _
                    ByVal c_emaillist As Boolean,  _
                    ByVal c_lstsync As Date) As BillingRow
            Dim rowBillingRow As BillingRow = CType(Me.NewRow,BillingRow)
            Dim columnValuesArray() As Object = New Object() {c_custno, c_company, c_addr1, c_addr2, c_addr3, c_addr4, c_city, c_state, c_zip, c_contact, c_locphone, c_tolphone, c_locfaxphone, c_mobilephone, c_website, c_email, c_taxid, c_terms, c_class, c_balance, c_pbalance, c_cbalance, c_dteadded, c_dteupdated, c_note, c_selname, c_active, c_curt01, c_curt02, c_curt03, c_curt04, c_curt05, c_curt06, c_curt07, c_curt08, c_curt09, c_curt10, c_curt11, c_curt12, c_curt13, c_last01, c_last02, c_last03, c_last04, c_last05, c_last06, c_last07, c_last08, c_last09, c_last10, c_last11, c_last12, c_prev01, c_prev02, c_prev03, c_prev04, c_prev05, c_prev06, c_prev07, c_prev08, c_prev09, c_prev10, c_prev11, c_prev12, c_discclass, c_ctlock, c_salestax, c_taxitem, c_prtstate, c_crdlimit, c_crdalert, c_autoalert, c_lockalert, c_holddays, c_balalert, c_baldays, c_colnotice, c_colamt, c_source, c_title, c_misc1, c_misc2, c_misc3, c_misc4, c_misc5, c_maillist, c_mailname, c_mailinv, c_faxinv, c_emailstm, c_emailinv, c_emaillist, c_lstsync}
            rowBillingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBillingRow)
            Return rowBillingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByc_custno(ByVal c_custno As String) As BillingRow
            Return CType(Me.Rows.Find(New Object() {c_custno}),BillingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BillingDataTable = CType(MyBase.Clone,BillingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BillingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnc_custno = MyBase.Columns("c_custno")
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
            Me.columnc_taxid = MyBase.Columns("c_taxid")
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
            Me.columnc_discclass = MyBase.Columns("c_discclass")
            Me.columnc_ctlock = MyBase.Columns("c_ctlock")
            Me.columnc_salestax = MyBase.Columns("c_salestax")
            Me.columnc_taxitem = MyBase.Columns("c_taxitem")
            Me.columnc_prtstate = MyBase.Columns("c_prtstate")
            Me.columnc_crdlimit = MyBase.Columns("c_crdlimit")
            Me.columnc_crdalert = MyBase.Columns("c_crdalert")
            Me.columnc_autoalert = MyBase.Columns("c_autoalert")
            Me.columnc_lockalert = MyBase.Columns("c_lockalert")
            Me.columnc_holddays = MyBase.Columns("c_holddays")
            Me.columnc_balalert = MyBase.Columns("c_balalert")
            Me.columnc_baldays = MyBase.Columns("c_baldays")
            Me.columnc_colnotice = MyBase.Columns("c_colnotice")
            Me.columnc_colamt = MyBase.Columns("c_colamt")
            Me.columnc_source = MyBase.Columns("c_source")
            Me.columnc_title = MyBase.Columns("c_title")
            Me.columnc_misc1 = MyBase.Columns("c_misc1")
            Me.columnc_misc2 = MyBase.Columns("c_misc2")
            Me.columnc_misc3 = MyBase.Columns("c_misc3")
            Me.columnc_misc4 = MyBase.Columns("c_misc4")
            Me.columnc_misc5 = MyBase.Columns("c_misc5")
            Me.columnc_maillist = MyBase.Columns("c_maillist")
            Me.columnc_mailname = MyBase.Columns("c_mailname")
            Me.columnc_mailinv = MyBase.Columns("c_mailinv")
            Me.columnc_faxinv = MyBase.Columns("c_faxinv")
            Me.columnc_emailstm = MyBase.Columns("c_emailstm")
            Me.columnc_emailinv = MyBase.Columns("c_emailinv")
            Me.columnc_emaillist = MyBase.Columns("c_emaillist")
            Me.columnc_lstsync = MyBase.Columns("c_lstsync")
        End Sub
        
    End Class
    
End Class
