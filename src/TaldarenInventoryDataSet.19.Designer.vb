Option Strict Off
Option Explicit On

Partial Public Class TaldarenInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CustImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustImportRow)
        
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
        
        Private columnc_misc1 As Global.System.Data.DataColumn
        
        Private columnc_misc2 As Global.System.Data.DataColumn
        
        Private columnc_misc3 As Global.System.Data.DataColumn
        
        Private columnc_misc4 As Global.System.Data.DataColumn
        
        Private columnc_misc5 As Global.System.Data.DataColumn
        
        Private columnc_updcode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CustImport"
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
            Me.columnc_misc1 = MyBase.Columns("c_misc1")
            Me.columnc_misc2 = MyBase.Columns("c_misc2")
            Me.columnc_misc3 = MyBase.Columns("c_misc3")
            Me.columnc_misc4 = MyBase.Columns("c_misc4")
            Me.columnc_misc5 = MyBase.Columns("c_misc5")
            Me.columnc_updcode = MyBase.Columns("c_updcode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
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
            Me.columnc_taxid = New Global.System.Data.DataColumn("c_taxid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_taxid)
            Me.columnc_terms = New Global.System.Data.DataColumn("c_terms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_terms)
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
            Me.columnc_updcode = New Global.System.Data.DataColumn("c_updcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_updcode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_custno}, true))
            Me.columnc_custno.AllowDBNull = false
            Me.columnc_custno.Unique = true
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
            Me.columnc_taxid.MaxLength = 20
            Me.columnc_terms.MaxLength = 30
            Me.columnc_misc1.MaxLength = 50
            Me.columnc_misc2.MaxLength = 50
            Me.columnc_misc3.MaxLength = 50
            Me.columnc_misc4.MaxLength = 50
            Me.columnc_misc5.MaxLength = 50
            Me.columnc_updcode.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustImportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustImportRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CustImportRow
        Inherits Global.System.Data.DataRow
        
        Private tableCustImport As CustImportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustImport = CType(Me.Table,CustImportDataTable)
        End Sub
    End Class
    
End Class
