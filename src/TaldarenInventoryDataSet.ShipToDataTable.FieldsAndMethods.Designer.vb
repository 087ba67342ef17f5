Partial Public Class TaldarenInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShipToDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShipToRow)
        
        Private columnc_shipno As Global.System.Data.DataColumn
        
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
        
        Private columnc_comt1 As Global.System.Data.DataColumn
        
        Private columnc_comt2 As Global.System.Data.DataColumn
        
        Private columnc_comt3 As Global.System.Data.DataColumn
        
        Private columnc_class As Global.System.Data.DataColumn
        
        Private columnc_hotnotes As Global.System.Data.DataColumn
        
        Private columnc_dteadded As Global.System.Data.DataColumn
        
        Private columnc_dteupdated As Global.System.Data.DataColumn
        
        Private columnc_selname As Global.System.Data.DataColumn
        
        Private columnc_active As Global.System.Data.DataColumn
        
        Private columnc_route1 As Global.System.Data.DataColumn
        
        Private columnc_route2 As Global.System.Data.DataColumn
        
        Private columnc_route3 As Global.System.Data.DataColumn
        
        Private columnc_route4 As Global.System.Data.DataColumn
        
        Private columnc_route5 As Global.System.Data.DataColumn
        
        Private columnc_terrcode As Global.System.Data.DataColumn
        
        Private columnc_taxcode As Global.System.Data.DataColumn
        
        Private columnc_shipvia As Global.System.Data.DataColumn
        
        Private columnc_owner As Global.System.Data.DataColumn
        
        Private columnc_manager As Global.System.Data.DataColumn
        
        Private columnc_framer As Global.System.Data.DataColumn
        
        Private columnc_other As Global.System.Data.DataColumn
        
        Private columnc_bushours As Global.System.Data.DataColumn
        
        Private columnc_note As Global.System.Data.DataColumn
        
        Private columnc_weekinc As Global.System.Data.DataColumn
        
        Private columnc_ncdate As Global.System.Data.DataColumn
        
        Private columnc_lcdate As Global.System.Data.DataColumn
        
        Private columnc_mapcode As Global.System.Data.DataColumn
        
        Private columnc_misc1 As Global.System.Data.DataColumn
        
        Private columnc_misc2 As Global.System.Data.DataColumn
        
        Private columnc_misc3 As Global.System.Data.DataColumn
        
        Private columnc_misc4 As Global.System.Data.DataColumn
        
        Private columnc_misc5 As Global.System.Data.DataColumn
        
        Private columnc_maillist As Global.System.Data.DataColumn
        
        Private columnc_mailname As Global.System.Data.DataColumn
        
        Private columnc_emaillist As Global.System.Data.DataColumn
        
        Private columnc_mdvendor As Global.System.Data.DataColumn
        
        Private columnc_glvendor As Global.System.Data.DataColumn
        
        Private columnc_mbvendor As Global.System.Data.DataColumn
        
        Private columnc_fbvendor As Global.System.Data.DataColumn
        
        Private columnc_type1 As Global.System.Data.DataColumn
        
        Private columnc_type2 As Global.System.Data.DataColumn
        
        Private columnc_type3 As Global.System.Data.DataColumn
        
        Private columnc_type4 As Global.System.Data.DataColumn
        
        Private columnc_type5 As Global.System.Data.DataColumn
        
        Private columnc_type6 As Global.System.Data.DataColumn
        
        Private columnc_type7 As Global.System.Data.DataColumn
        
        Private columnc_type8 As Global.System.Data.DataColumn
        
        Private columnc_type9 As Global.System.Data.DataColumn
        
        Private columnc_type10 As Global.System.Data.DataColumn
        
        Private columnc_lstsync As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event ShipToRowDeleted As ShipToRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddShipToRow(ByVal row As ShipToRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddShipToRow( _
                    ByVal c_shipno As String,  _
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
                    ByVal c_comt1 As String,  _
                    ByVal c_comt2 As String,  _
                    ByVal c_comt3 As String,  _
                    ByVal c_class As String,  _
                    ByVal c_hotnotes As String,  _
                    ByVal c_dteadded As Date,  _
                    ByVal c_dteupdated As Date,  _
                    ByVal c_selname As String,  _
                    ByVal c_active As Boolean,  _
                    ByVal c_route1 As String,  _
                    ByVal c_route2 As String,  _
                    ByVal c_route3 As String,  _
                    ByVal c_route4 As String,  _
                    ByVal c_route5 As String,  _
                    ByVal c_terrcode As String,  _
                    ByVal c_taxcode As String,  _
                    ByVal c_shipvia As String,  _
                    ByVal c_owner As String,  _
                    ByVal c_manager As String,  _
                    ByVal c_framer As String,  _
                    ByVal c_other As String,  _
                    ByVal c_bushours As String,  _
                    ByVal c_note As String,  _
                    ByVal c_weekinc As Integer,  _
                    ByVal c_ncdate As Date,  _
                    ByVal c_lcdate As Date,  _
                    ByVal c_mapcode As String,  _
                    ByVal c_misc1 As String,  _
                    ByVal c_misc2 As String,  _
                    ByVal c_misc3 As String,  _
                    ByVal c_misc4 As String,  _
                    ByVal c_misc5 As String,  _
                    ByVal c_maillist As Boolean,  _
                    ByVal c_mailname As String,  _
                    ByVal c_emaillist As Boolean,  _
                    ByVal c_mdvendor As String,  _
                    ByVal c_glvendor As String,  _
                    ByVal c_mbvendor As String,  _
                    ByVal c_fbvendor As String,  _
                    ByVal c_type1 As Boolean,  _
                    ByVal c_type2 As Boolean,  _
                    ByVal c_type3 As Boolean,  _
                    ByVal c_type4 As Boolean,  _
                    ByVal c_type5 As Boolean,  _
                    ByVal c_type6 As Boolean,  _
                    ByVal c_type7 As Boolean,  _
                    ByVal c_type8 As Boolean,  _
                    ByVal c_type9 As Boolean,  _
                    ByVal c_type10 As Boolean,  _
                    ByVal c_lstsync As Date) As ShipToRow
            Dim rowShipToRow As ShipToRow = CType(Me.NewRow,ShipToRow)
            Dim columnValuesArray() As Object = New Object() {c_shipno, c_custno, c_company, c_addr1, c_addr2, c_addr3, c_addr4, c_city, c_state, c_zip, c_contact, c_locphone, c_tolphone, c_locfaxphone, c_mobilephone, c_website, c_email, c_comt1, c_comt2, c_comt3, c_class, c_hotnotes, c_dteadded, c_dteupdated, c_selname, c_active, c_route1, c_route2, c_route3, c_route4, c_route5, c_terrcode, c_taxcode, c_shipvia, c_owner, c_manager, c_framer, c_other, c_bushours, c_note, c_weekinc, c_ncdate, c_lcdate, c_mapcode, c_misc1, c_misc2, c_misc3, c_misc4, c_misc5, c_maillist, c_mailname, c_emaillist, c_mdvendor, c_glvendor, c_mbvendor, c_fbvendor, c_type1, c_type2, c_type3, c_type4, c_type5, c_type6, c_type7, c_type8, c_type9, c_type10, c_lstsync}
            rowShipToRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowShipToRow)
            Return rowShipToRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByc_shipno(ByVal c_shipno As String) As ShipToRow
            Return CType(Me.Rows.Find(New Object() {c_shipno}),ShipToRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShipToDataTable = CType(MyBase.Clone,ShipToDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShipToDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnc_shipno = MyBase.Columns("c_shipno")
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
            Me.columnc_comt1 = MyBase.Columns("c_comt1")
            Me.columnc_comt2 = MyBase.Columns("c_comt2")
            Me.columnc_comt3 = MyBase.Columns("c_comt3")
            Me.columnc_class = MyBase.Columns("c_class")
            Me.columnc_hotnotes = MyBase.Columns("c_hotnotes")
            Me.columnc_dteadded = MyBase.Columns("c_dteadded")
            Me.columnc_dteupdated = MyBase.Columns("c_dteupdated")
            Me.columnc_selname = MyBase.Columns("c_selname")
            Me.columnc_active = MyBase.Columns("c_active")
            Me.columnc_route1 = MyBase.Columns("c_route1")
            Me.columnc_route2 = MyBase.Columns("c_route2")
            Me.columnc_route3 = MyBase.Columns("c_route3")
            Me.columnc_route4 = MyBase.Columns("c_route4")
            Me.columnc_route5 = MyBase.Columns("c_route5")
            Me.columnc_terrcode = MyBase.Columns("c_terrcode")
            Me.columnc_taxcode = MyBase.Columns("c_taxcode")
            Me.columnc_shipvia = MyBase.Columns("c_shipvia")
            Me.columnc_owner = MyBase.Columns("c_owner")
            Me.columnc_manager = MyBase.Columns("c_manager")
            Me.columnc_framer = MyBase.Columns("c_framer")
            Me.columnc_other = MyBase.Columns("c_other")
            Me.columnc_bushours = MyBase.Columns("c_bushours")
            Me.columnc_note = MyBase.Columns("c_note")
            Me.columnc_weekinc = MyBase.Columns("c_weekinc")
            Me.columnc_ncdate = MyBase.Columns("c_ncdate")
            Me.columnc_lcdate = MyBase.Columns("c_lcdate")
            Me.columnc_mapcode = MyBase.Columns("c_mapcode")
            Me.columnc_misc1 = MyBase.Columns("c_misc1")
            Me.columnc_misc2 = MyBase.Columns("c_misc2")
            Me.columnc_misc3 = MyBase.Columns("c_misc3")
            Me.columnc_misc4 = MyBase.Columns("c_misc4")
            Me.columnc_misc5 = MyBase.Columns("c_misc5")
            Me.columnc_maillist = MyBase.Columns("c_maillist")
            Me.columnc_mailname = MyBase.Columns("c_mailname")
            Me.columnc_emaillist = MyBase.Columns("c_emaillist")
            Me.columnc_mdvendor = MyBase.Columns("c_mdvendor")
            Me.columnc_glvendor = MyBase.Columns("c_glvendor")
            Me.columnc_mbvendor = MyBase.Columns("c_mbvendor")
            Me.columnc_fbvendor = MyBase.Columns("c_fbvendor")
            Me.columnc_type1 = MyBase.Columns("c_type1")
            Me.columnc_type2 = MyBase.Columns("c_type2")
            Me.columnc_type3 = MyBase.Columns("c_type3")
            Me.columnc_type4 = MyBase.Columns("c_type4")
            Me.columnc_type5 = MyBase.Columns("c_type5")
            Me.columnc_type6 = MyBase.Columns("c_type6")
            Me.columnc_type7 = MyBase.Columns("c_type7")
            Me.columnc_type8 = MyBase.Columns("c_type8")
            Me.columnc_type9 = MyBase.Columns("c_type9")
            Me.columnc_type10 = MyBase.Columns("c_type10")
            Me.columnc_lstsync = MyBase.Columns("c_lstsync")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnc_shipno = New Global.System.Data.DataColumn("c_shipno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipno)
            Me.columnc_custno = New Global.System.Data.DataColumn("c_custno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_custno)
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
            Me.columnc_comt1 = New Global.System.Data.DataColumn("c_comt1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt1)
            Me.columnc_comt2 = New Global.System.Data.DataColumn("c_comt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt2)
            Me.columnc_comt3 = New Global.System.Data.DataColumn("c_comt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_comt3)
            Me.columnc_class = New Global.System.Data.DataColumn("c_class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_class)
            Me.columnc_hotnotes = New Global.System.Data.DataColumn("c_hotnotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_hotnotes)
            Me.columnc_dteadded = New Global.System.Data.DataColumn("c_dteadded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteadded)
            Me.columnc_dteupdated = New Global.System.Data.DataColumn("c_dteupdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteupdated)
            Me.columnc_selname = New Global.System.Data.DataColumn("c_selname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_selname)
            Me.columnc_active = New Global.System.Data.DataColumn("c_active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_active)
            Me.columnc_route1 = New Global.System.Data.DataColumn("c_route1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_route1)
            Me.columnc_route2 = New Global.System.Data.DataColumn("c_route2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_route2)
            Me.columnc_route3 = New Global.System.Data.DataColumn("c_route3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_route3)
            Me.columnc_route4 = New Global.System.Data.DataColumn("c_route4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_route4)
            Me.columnc_route5 = New Global.System.Data.DataColumn("c_route5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_route5)
            Me.columnc_terrcode = New Global.System.Data.DataColumn("c_terrcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_terrcode)
            Me.columnc_taxcode = New Global.System.Data.DataColumn("c_taxcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_taxcode)
            Me.columnc_shipvia = New Global.System.Data.DataColumn("c_shipvia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipvia)
            Me.columnc_owner = New Global.System.Data.DataColumn("c_owner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_owner)
            Me.columnc_manager = New Global.System.Data.DataColumn("c_manager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_manager)
            Me.columnc_framer = New Global.System.Data.DataColumn("c_framer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_framer)
            Me.columnc_other = New Global.System.Data.DataColumn("c_other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_other)
            Me.columnc_bushours = New Global.System.Data.DataColumn("c_bushours", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_bushours)
            Me.columnc_note = New Global.System.Data.DataColumn("c_note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_note)
            Me.columnc_weekinc = New Global.System.Data.DataColumn("c_weekinc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_weekinc)
            Me.columnc_ncdate = New Global.System.Data.DataColumn("c_ncdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ncdate)
            Me.columnc_lcdate = New Global.System.Data.DataColumn("c_lcdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_lcdate)
            Me.columnc_mapcode = New Global.System.Data.DataColumn("c_mapcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_mapcode)
            Me.columnc_misc1 = New Global.System.Data.DataColumn("c_misc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_misc1)
            Me.columnc_misc2 = New Global.System.Data.DataColumn("c_misc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_misc2)
            Me.columnc_misc3 = New Global.System.Data.DataColumn("c_misc3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_misc3)
            Me.columnc_misc4 = New Global.System.Data.DataColumn("c_misc4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_misc4)
            Me.columnc_misc5 = New Global.System.Data.DataColumn("c_misc5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_misc5)
            Me.columnc_maillist = New Global.System.Data.DataColumn("c_maillist", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_maillist)
            Me.columnc_mailname = New Global.System.Data.DataColumn("c_mailname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_mailname)
            Me.columnc_emaillist = New Global.System.Data.DataColumn("c_emaillist", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_emaillist)
            Me.columnc_mdvendor = New Global.System.Data.DataColumn("c_mdvendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_mdvendor)
            Me.columnc_glvendor = New Global.System.Data.DataColumn("c_glvendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_glvendor)
            Me.columnc_mbvendor = New Global.System.Data.DataColumn("c_mbvendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_mbvendor)
            Me.columnc_fbvendor = New Global.System.Data.DataColumn("c_fbvendor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_fbvendor)
            Me.columnc_type1 = New Global.System.Data.DataColumn("c_type1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_type1)
            Me.columnc_type2 = New Global.System.Data.DataColumn("c_type2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_type2)
            Me.columnc_type3 = New Global.System.Data.DataColumn("c_type3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_type3)
            Me.columnc_type4 = New Global.System.Data.DataColumn("c_type4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_type4)
            Me.columnc_type5 = New Global.System.Data.DataColumn("c_type5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_type5)
            Me.columnc_type6 = New Global.System.Data.DataColumn("c_type6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_type6)
            Me.columnc_type7 = New Global.System.Data.DataColumn("c_type7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_type7)
            Me.columnc_type8 = New Global.System.Data.DataColumn("c_type8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_type8)
            Me.columnc_type9 = New Global.System.Data.DataColumn("c_type9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_type9)
            Me.columnc_type10 = New Global.System.Data.DataColumn("c_type10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_type10)
            Me.columnc_lstsync = New Global.System.Data.DataColumn("c_lstsync", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_lstsync)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_shipno}, true))
            Me.columnc_shipno.AllowDBNull = false
            Me.columnc_shipno.Unique = true
            Me.columnc_shipno.MaxLength = 6
            Me.columnc_custno.AllowDBNull = false
            Me.columnc_custno.MaxLength = 6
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
            Me.columnc_comt1.MaxLength = 65
            Me.columnc_comt2.MaxLength = 65
            Me.columnc_comt3.MaxLength = 65
            Me.columnc_class.MaxLength = 2
            Me.columnc_hotnotes.MaxLength = 80
            Me.columnc_selname.MaxLength = 57
            Me.columnc_route1.MaxLength = 5
            Me.columnc_route2.MaxLength = 5
            Me.columnc_route3.MaxLength = 5
            Me.columnc_route4.MaxLength = 5
            Me.columnc_route5.MaxLength = 5
            Me.columnc_terrcode.MaxLength = 3
            Me.columnc_taxcode.MaxLength = 3
            Me.columnc_shipvia.MaxLength = 30
            Me.columnc_owner.MaxLength = 35
            Me.columnc_manager.MaxLength = 35
            Me.columnc_framer.MaxLength = 35
            Me.columnc_other.MaxLength = 35
            Me.columnc_bushours.MaxLength = 50
            Me.columnc_note.MaxLength = 100
            Me.columnc_mapcode.MaxLength = 10
            Me.columnc_misc1.MaxLength = 50
            Me.columnc_misc2.MaxLength = 50
            Me.columnc_misc3.MaxLength = 50
            Me.columnc_misc4.MaxLength = 50
            Me.columnc_misc5.MaxLength = 50
            Me.columnc_mailname.MaxLength = 35
            Me.columnc_mdvendor.MaxLength = 57
            Me.columnc_glvendor.MaxLength = 57
            Me.columnc_mbvendor.MaxLength = 57
            Me.columnc_fbvendor.MaxLength = 57
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewShipToRow() As ShipToRow
            Return CType(Me.NewRow,ShipToRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShipToRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShipToRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ShipToRowChanged(Me, New ShipToRowChangeEvent(CType(e.Row,ShipToRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ShipToRowChanging(Me, New ShipToRowChangeEvent(CType(e.Row,ShipToRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ShipToRowDeleted(Me, New ShipToRowChangeEvent(CType(e.Row,ShipToRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ShipToRowDeleting(Me, New ShipToRowChangeEvent(CType(e.Row,ShipToRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveShipToRow(ByVal row As ShipToRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
