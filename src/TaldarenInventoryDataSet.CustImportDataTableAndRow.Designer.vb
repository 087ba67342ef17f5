Option Strict Off
Option Explicit On

Partial Public Class TaldarenInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Delegate Sub CustImportRowChangeEventHandler(ByVal sender As Object, ByVal e As CustImportRowChangeEvent)
    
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
        Public ReadOnly Property c_custnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_custno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_companyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_company
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_addr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_addr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_addr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_addr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_addr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_addr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_addr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_addr4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_cityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_city
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_stateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_state
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_zipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_zip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_contactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_contact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_locphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_locphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_tolphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_tolphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_locfaxphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_locfaxphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_mobilephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_mobilephone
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
        Public ReadOnly Property c_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_taxidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_taxid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_termsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_terms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_misc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_misc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_misc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_misc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_misc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_misc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_misc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_misc4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_misc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_misc5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_updcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_updcode
            End Get
        End Property
        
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
            Me.columnc_taxid.MaxLength = 1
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_custno() As String
            Get
                Return CType(Me(Me.tableCustImport.c_custnoColumn),String)
            End Get
            Set
                Me(Me.tableCustImport.c_custnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_company() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_companyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_company' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_companyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_addr1' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_addr2' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_addr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_addr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_addr3' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_addr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_addr4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_addr4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_addr4' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_addr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_city() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_city' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_state() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_state' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_zipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_zip' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_zipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_contactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_contact' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_contactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_locphone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_locphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_locphone' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_locphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_tolphone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_tolphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_tolphone' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_tolphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_locfaxphone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_locfaxphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_locfaxphone' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_locfaxphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_mobilephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_mobilephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_mobilephone' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_mobilephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_website() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_websiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_website' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_websiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_email' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_taxid() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_taxidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_taxid' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_taxidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_terms() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_termsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_terms' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_termsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_misc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_misc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_misc1' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_misc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_misc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_misc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_misc2' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_misc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_misc3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_misc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_misc3' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_misc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_misc4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_misc4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_misc4' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_misc4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_misc5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_misc5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_misc5' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_misc5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_updcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustImport.c_updcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_updcode' in table 'CustImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustImport.c_updcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_companyNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_companyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_companyNull()
            Me(Me.tableCustImport.c_companyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_addr1Null() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_addr1Null()
            Me(Me.tableCustImport.c_addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_addr2Null() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_addr2Null()
            Me(Me.tableCustImport.c_addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_addr3Null() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_addr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_addr3Null()
            Me(Me.tableCustImport.c_addr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_addr4Null() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_addr4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_addr4Null()
            Me(Me.tableCustImport.c_addr4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_cityNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_cityNull()
            Me(Me.tableCustImport.c_cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_stateNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_stateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_stateNull()
            Me(Me.tableCustImport.c_stateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_zipNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_zipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_zipNull()
            Me(Me.tableCustImport.c_zipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_contactNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_contactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_contactNull()
            Me(Me.tableCustImport.c_contactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_locphoneNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_locphoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_locphoneNull()
            Me(Me.tableCustImport.c_locphoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_tolphoneNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_tolphoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_tolphoneNull()
            Me(Me.tableCustImport.c_tolphoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_locfaxphoneNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_locfaxphoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_locfaxphoneNull()
            Me(Me.tableCustImport.c_locfaxphoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_mobilephoneNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_mobilephoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_mobilephoneNull()
            Me(Me.tableCustImport.c_mobilephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_websiteNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_websiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_websiteNull()
            Me(Me.tableCustImport.c_websiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_emailNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_emailNull()
            Me(Me.tableCustImport.c_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_taxidNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_taxidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_taxidNull()
            Me(Me.tableCustImport.c_taxidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_termsNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_termsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_termsNull()
            Me(Me.tableCustImport.c_termsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_misc1Null() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_misc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_misc1Null()
            Me(Me.tableCustImport.c_misc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_misc2Null() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_misc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_misc2Null()
            Me(Me.tableCustImport.c_misc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_misc3Null() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_misc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_misc3Null()
            Me(Me.tableCustImport.c_misc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_misc4Null() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_misc4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_misc4Null()
            Me(Me.tableCustImport.c_misc4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_misc5Null() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_misc5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_misc5Null()
            Me(Me.tableCustImport.c_misc5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function Isc_updcodeNull() As Boolean
            Return Me.IsNull(Me.tableCustImport.c_updcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub Setc_updcodeNull()
            Me(Me.tableCustImport.c_updcodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Class CustImportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CustImportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New(ByVal row As CustImportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Row() As CustImportRow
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
