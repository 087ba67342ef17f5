Option Strict Off
Option Explicit On

Partial Public Class EvmeRelInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SubInvtListDataTable
        Inherits Global.System.Data.TypedTableBase(Of SubInvtListRow)
        
        Private columnc_keyid As Global.System.Data.DataColumn
        
        Private columnc_warehouse As Global.System.Data.DataColumn
        
        Private columnc_itemno As Global.System.Data.DataColumn
        
        Private columnc_descrip As Global.System.Data.DataColumn
        
        Private columnc_vpartno As Global.System.Data.DataColumn
        
        Private columnc_auxitemno As Global.System.Data.DataColumn
        
        Private columnc_location As Global.System.Data.DataColumn
        
        Private columnc_iwidth As Global.System.Data.DataColumn
        
        Private columnc_type As Global.System.Data.DataColumn
        
        Private columnc_vendno As Global.System.Data.DataColumn
        
        Private columnc_catalog As Global.System.Data.DataColumn
        
        Private columnc_active As Global.System.Data.DataColumn
        
        Private columnc_spare1 As Global.System.Data.DataColumn
        
        Private columnc_spare2 As Global.System.Data.DataColumn
        
        Private columnc_spare3 As Global.System.Data.DataColumn
        
        Private columnc_spare4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SubInvtList"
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
            Me.columnc_keyid = MyBase.Columns("c_keyid")
            Me.columnc_warehouse = MyBase.Columns("c_warehouse")
            Me.columnc_itemno = MyBase.Columns("c_itemno")
            Me.columnc_descrip = MyBase.Columns("c_descrip")
            Me.columnc_vpartno = MyBase.Columns("c_vpartno")
            Me.columnc_auxitemno = MyBase.Columns("c_auxitemno")
            Me.columnc_location = MyBase.Columns("c_location")
            Me.columnc_iwidth = MyBase.Columns("c_iwidth")
            Me.columnc_type = MyBase.Columns("c_type")
            Me.columnc_vendno = MyBase.Columns("c_vendno")
            Me.columnc_catalog = MyBase.Columns("c_catalog")
            Me.columnc_active = MyBase.Columns("c_active")
            Me.columnc_spare1 = MyBase.Columns("c_spare1")
            Me.columnc_spare2 = MyBase.Columns("c_spare2")
            Me.columnc_spare3 = MyBase.Columns("c_spare3")
            Me.columnc_spare4 = MyBase.Columns("c_spare4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnc_keyid = New Global.System.Data.DataColumn("c_keyid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_keyid)
            Me.columnc_warehouse = New Global.System.Data.DataColumn("c_warehouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_warehouse)
            Me.columnc_itemno = New Global.System.Data.DataColumn("c_itemno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_itemno)
            Me.columnc_descrip = New Global.System.Data.DataColumn("c_descrip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_descrip)
            Me.columnc_vpartno = New Global.System.Data.DataColumn("c_vpartno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_vpartno)
            Me.columnc_auxitemno = New Global.System.Data.DataColumn("c_auxitemno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_auxitemno)
            Me.columnc_location = New Global.System.Data.DataColumn("c_location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_location)
            Me.columnc_iwidth = New Global.System.Data.DataColumn("c_iwidth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_iwidth)
            Me.columnc_type = New Global.System.Data.DataColumn("c_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_type)
            Me.columnc_vendno = New Global.System.Data.DataColumn("c_vendno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_vendno)
            Me.columnc_catalog = New Global.System.Data.DataColumn("c_catalog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_catalog)
            Me.columnc_active = New Global.System.Data.DataColumn("c_active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_active)
            Me.columnc_spare1 = New Global.System.Data.DataColumn("c_spare1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare1)
            Me.columnc_spare2 = New Global.System.Data.DataColumn("c_spare2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare2)
            Me.columnc_spare3 = New Global.System.Data.DataColumn("c_spare3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare3)
            Me.columnc_spare4 = New Global.System.Data.DataColumn("c_spare4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_keyid}, true))
            Me.columnc_keyid.AllowDBNull = false
            Me.columnc_keyid.Unique = true
            Me.columnc_keyid.MaxLength = 30
            Me.columnc_warehouse.MaxLength = 3
            Me.columnc_itemno.MaxLength = 15
            Me.columnc_descrip.MaxLength = 50
            Me.columnc_vpartno.MaxLength = 15
            Me.columnc_auxitemno.MaxLength = 15
            Me.columnc_location.MaxLength = 5
            Me.columnc_iwidth.MaxLength = 30
            Me.columnc_type.MaxLength = 30
            Me.columnc_vendno.MaxLength = 57
            Me.columnc_catalog.MaxLength = 50
            Me.columnc_spare2.MaxLength = 35
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SubInvtListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SubInvtListRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SubInvtListRow
        Inherits Global.System.Data.DataRow
        
        Private tableSubInvtList As SubInvtListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSubInvtList = CType(Me.Table,SubInvtListDataTable)
        End Sub
    End Class
    
End Class
