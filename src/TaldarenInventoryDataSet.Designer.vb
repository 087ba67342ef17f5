Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TaldarenInventoryDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class TaldarenInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableInventory As InventoryDataTable
    
    Private tableSalesCallTran As SalesCallTranDataTable
    
    Private tableBilling As BillingDataTable
    
    Private tableHistory As HistoryDataTable
    
    Private tableInvtImport As InvtImportDataTable
    
    Private tableShipTo As ShipToDataTable
    
    Private tableCustImport As CustImportDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Inventory")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryDataTable(ds.Tables("Inventory")))
            End If
            If (Not (ds.Tables("SalesCallTran")) Is Nothing) Then
                MyBase.Tables.Add(New SalesCallTranDataTable(ds.Tables("SalesCallTran")))
            End If
            If (Not (ds.Tables("Billing")) Is Nothing) Then
                MyBase.Tables.Add(New BillingDataTable(ds.Tables("Billing")))
            End If
            If (Not (ds.Tables("History")) Is Nothing) Then
                MyBase.Tables.Add(New HistoryDataTable(ds.Tables("History")))
            End If
            If (Not (ds.Tables("InvtImport")) Is Nothing) Then
                MyBase.Tables.Add(New InvtImportDataTable(ds.Tables("InvtImport")))
            End If
            If (Not (ds.Tables("ShipTo")) Is Nothing) Then
                MyBase.Tables.Add(New ShipToDataTable(ds.Tables("ShipTo")))
            End If
            If (Not (ds.Tables("CustImport")) Is Nothing) Then
                MyBase.Tables.Add(New CustImportDataTable(ds.Tables("CustImport")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Inventory() As InventoryDataTable
        Get
            Return Me.tableInventory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalesCallTran() As SalesCallTranDataTable
        Get
            Return Me.tableSalesCallTran
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Billing() As BillingDataTable
        Get
            Return Me.tableBilling
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property History() As HistoryDataTable
        Get
            Return Me.tableHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InvtImport() As InvtImportDataTable
        Get
            Return Me.tableInvtImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShipTo() As ShipToDataTable
        Get
            Return Me.tableShipTo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustImport() As CustImportDataTable
        Get
            Return Me.tableCustImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TaldarenInventoryDataSet = CType(MyBase.Clone,TaldarenInventoryDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Inventory")) Is Nothing) Then
                MyBase.Tables.Add(New InventoryDataTable(ds.Tables("Inventory")))
            End If
            If (Not (ds.Tables("SalesCallTran")) Is Nothing) Then
                MyBase.Tables.Add(New SalesCallTranDataTable(ds.Tables("SalesCallTran")))
            End If
            If (Not (ds.Tables("Billing")) Is Nothing) Then
                MyBase.Tables.Add(New BillingDataTable(ds.Tables("Billing")))
            End If
            If (Not (ds.Tables("History")) Is Nothing) Then
                MyBase.Tables.Add(New HistoryDataTable(ds.Tables("History")))
            End If
            If (Not (ds.Tables("InvtImport")) Is Nothing) Then
                MyBase.Tables.Add(New InvtImportDataTable(ds.Tables("InvtImport")))
            End If
            If (Not (ds.Tables("ShipTo")) Is Nothing) Then
                MyBase.Tables.Add(New ShipToDataTable(ds.Tables("ShipTo")))
            End If
            If (Not (ds.Tables("CustImport")) Is Nothing) Then
                MyBase.Tables.Add(New CustImportDataTable(ds.Tables("CustImport")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableInventory = CType(MyBase.Tables("Inventory"),InventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventory) Is Nothing) Then
                Me.tableInventory.InitVars
            End If
        End If
        Me.tableSalesCallTran = CType(MyBase.Tables("SalesCallTran"),SalesCallTranDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesCallTran) Is Nothing) Then
                Me.tableSalesCallTran.InitVars
            End If
        End If
        Me.tableBilling = CType(MyBase.Tables("Billing"),BillingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBilling) Is Nothing) Then
                Me.tableBilling.InitVars
            End If
        End If
        Me.tableHistory = CType(MyBase.Tables("History"),HistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHistory) Is Nothing) Then
                Me.tableHistory.InitVars
            End If
        End If
        Me.tableInvtImport = CType(MyBase.Tables("InvtImport"),InvtImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvtImport) Is Nothing) Then
                Me.tableInvtImport.InitVars
            End If
        End If
        Me.tableShipTo = CType(MyBase.Tables("ShipTo"),ShipToDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShipTo) Is Nothing) Then
                Me.tableShipTo.InitVars
            End If
        End If
        Me.tableCustImport = CType(MyBase.Tables("CustImport"),CustImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustImport) Is Nothing) Then
                Me.tableCustImport.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "TaldarenInventoryDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TaldarenInventoryDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableInventory = New InventoryDataTable()
        MyBase.Tables.Add(Me.tableInventory)
        Me.tableSalesCallTran = New SalesCallTranDataTable()
        MyBase.Tables.Add(Me.tableSalesCallTran)
        Me.tableBilling = New BillingDataTable()
        MyBase.Tables.Add(Me.tableBilling)
        Me.tableHistory = New HistoryDataTable()
        MyBase.Tables.Add(Me.tableHistory)
        Me.tableInvtImport = New InvtImportDataTable()
        MyBase.Tables.Add(Me.tableInvtImport)
        Me.tableShipTo = New ShipToDataTable()
        MyBase.Tables.Add(Me.tableShipTo)
        Me.tableCustImport = New CustImportDataTable()
        MyBase.Tables.Add(Me.tableCustImport)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeInventory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeSalesCallTran() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeBilling() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeInvtImport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeShipTo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeCustImport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As TaldarenInventoryDataSet = New TaldarenInventoryDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event InventoryRowChanging As InventoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event InventoryRowChanged As InventoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event InventoryRowDeleting As InventoryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event InventoryRowDeleted As InventoryRowChangeEventHandler
        
    End Class
    
End Class
