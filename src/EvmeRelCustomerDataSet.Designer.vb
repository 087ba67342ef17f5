'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EvmeRelCustomerDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class EvmeRelCustomerDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableBilling As BillingDataTable
    
    Private tableCreditCard As CreditCardDataTable
    
    Private tableDiscount As DiscountDataTable
    
    Private tableHistory As HistoryDataTable
    
    Private tablePrdBalFwd As PrdBalFwdDataTable
    
    Private tableSalesCallTran As SalesCallTranDataTable
    
    Private tableShipTo As ShipToDataTable
    
    Private tableSubCustList As SubCustListDataTable
    
    Private tableSysDisc As SysDiscDataTable
    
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
            If (Not (ds.Tables("Billing")) Is Nothing) Then
                MyBase.Tables.Add(New BillingDataTable(ds.Tables("Billing")))
            End If
            If (Not (ds.Tables("CreditCard")) Is Nothing) Then
                MyBase.Tables.Add(New CreditCardDataTable(ds.Tables("CreditCard")))
            End If
            If (Not (ds.Tables("Discount")) Is Nothing) Then
                MyBase.Tables.Add(New DiscountDataTable(ds.Tables("Discount")))
            End If
            If (Not (ds.Tables("History")) Is Nothing) Then
                MyBase.Tables.Add(New HistoryDataTable(ds.Tables("History")))
            End If
            If (Not (ds.Tables("PrdBalFwd")) Is Nothing) Then
                MyBase.Tables.Add(New PrdBalFwdDataTable(ds.Tables("PrdBalFwd")))
            End If
            If (Not (ds.Tables("SalesCallTran")) Is Nothing) Then
                MyBase.Tables.Add(New SalesCallTranDataTable(ds.Tables("SalesCallTran")))
            End If
            If (Not (ds.Tables("ShipTo")) Is Nothing) Then
                MyBase.Tables.Add(New ShipToDataTable(ds.Tables("ShipTo")))
            End If
            If (Not (ds.Tables("SubCustList")) Is Nothing) Then
                MyBase.Tables.Add(New SubCustListDataTable(ds.Tables("SubCustList")))
            End If
            If (Not (ds.Tables("SysDisc")) Is Nothing) Then
                MyBase.Tables.Add(New SysDiscDataTable(ds.Tables("SysDisc")))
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
    Public ReadOnly Property Billing() As BillingDataTable
        Get
            Return Me.tableBilling
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CreditCard() As CreditCardDataTable
        Get
            Return Me.tableCreditCard
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Discount() As DiscountDataTable
        Get
            Return Me.tableDiscount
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
    Public ReadOnly Property PrdBalFwd() As PrdBalFwdDataTable
        Get
            Return Me.tablePrdBalFwd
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
    Public ReadOnly Property ShipTo() As ShipToDataTable
        Get
            Return Me.tableShipTo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SubCustList() As SubCustListDataTable
        Get
            Return Me.tableSubCustList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SysDisc() As SysDiscDataTable
        Get
            Return Me.tableSysDisc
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
        Dim cln As EvmeRelCustomerDataSet = CType(MyBase.Clone,EvmeRelCustomerDataSet)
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
            If (Not (ds.Tables("Billing")) Is Nothing) Then
                MyBase.Tables.Add(New BillingDataTable(ds.Tables("Billing")))
            End If
            If (Not (ds.Tables("CreditCard")) Is Nothing) Then
                MyBase.Tables.Add(New CreditCardDataTable(ds.Tables("CreditCard")))
            End If
            If (Not (ds.Tables("Discount")) Is Nothing) Then
                MyBase.Tables.Add(New DiscountDataTable(ds.Tables("Discount")))
            End If
            If (Not (ds.Tables("History")) Is Nothing) Then
                MyBase.Tables.Add(New HistoryDataTable(ds.Tables("History")))
            End If
            If (Not (ds.Tables("PrdBalFwd")) Is Nothing) Then
                MyBase.Tables.Add(New PrdBalFwdDataTable(ds.Tables("PrdBalFwd")))
            End If
            If (Not (ds.Tables("SalesCallTran")) Is Nothing) Then
                MyBase.Tables.Add(New SalesCallTranDataTable(ds.Tables("SalesCallTran")))
            End If
            If (Not (ds.Tables("ShipTo")) Is Nothing) Then
                MyBase.Tables.Add(New ShipToDataTable(ds.Tables("ShipTo")))
            End If
            If (Not (ds.Tables("SubCustList")) Is Nothing) Then
                MyBase.Tables.Add(New SubCustListDataTable(ds.Tables("SubCustList")))
            End If
            If (Not (ds.Tables("SysDisc")) Is Nothing) Then
                MyBase.Tables.Add(New SysDiscDataTable(ds.Tables("SysDisc")))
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
        Me.tableBilling = CType(MyBase.Tables("Billing"),BillingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBilling) Is Nothing) Then
                Me.tableBilling.InitVars
            End If
        End If
        Me.tableCreditCard = CType(MyBase.Tables("CreditCard"),CreditCardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCreditCard) Is Nothing) Then
                Me.tableCreditCard.InitVars
            End If
        End If
        Me.tableDiscount = CType(MyBase.Tables("Discount"),DiscountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDiscount) Is Nothing) Then
                Me.tableDiscount.InitVars
            End If
        End If
        Me.tableHistory = CType(MyBase.Tables("History"),HistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHistory) Is Nothing) Then
                Me.tableHistory.InitVars
            End If
        End If
        Me.tablePrdBalFwd = CType(MyBase.Tables("PrdBalFwd"),PrdBalFwdDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrdBalFwd) Is Nothing) Then
                Me.tablePrdBalFwd.InitVars
            End If
        End If
        Me.tableSalesCallTran = CType(MyBase.Tables("SalesCallTran"),SalesCallTranDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesCallTran) Is Nothing) Then
                Me.tableSalesCallTran.InitVars
            End If
        End If
        Me.tableShipTo = CType(MyBase.Tables("ShipTo"),ShipToDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShipTo) Is Nothing) Then
                Me.tableShipTo.InitVars
            End If
        End If
        Me.tableSubCustList = CType(MyBase.Tables("SubCustList"),SubCustListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubCustList) Is Nothing) Then
                Me.tableSubCustList.InitVars
            End If
        End If
        Me.tableSysDisc = CType(MyBase.Tables("SysDisc"),SysDiscDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSysDisc) Is Nothing) Then
                Me.tableSysDisc.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "EvmeRelCustomerDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EvmeRelCustomerDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBilling = New BillingDataTable()
        MyBase.Tables.Add(Me.tableBilling)
        Me.tableCreditCard = New CreditCardDataTable()
        MyBase.Tables.Add(Me.tableCreditCard)
        Me.tableDiscount = New DiscountDataTable()
        MyBase.Tables.Add(Me.tableDiscount)
        Me.tableHistory = New HistoryDataTable()
        MyBase.Tables.Add(Me.tableHistory)
        Me.tablePrdBalFwd = New PrdBalFwdDataTable()
        MyBase.Tables.Add(Me.tablePrdBalFwd)
        Me.tableSalesCallTran = New SalesCallTranDataTable()
        MyBase.Tables.Add(Me.tableSalesCallTran)
        Me.tableShipTo = New ShipToDataTable()
        MyBase.Tables.Add(Me.tableShipTo)
        Me.tableSubCustList = New SubCustListDataTable()
        MyBase.Tables.Add(Me.tableSubCustList)
        Me.tableSysDisc = New SysDiscDataTable()
        MyBase.Tables.Add(Me.tableSysDisc)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeBilling() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeCreditCard() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeDiscount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeHistory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializePrdBalFwd() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeSalesCallTran() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeShipTo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeSubCustList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeSysDisc() As Boolean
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
        Dim ds As EvmeRelCustomerDataSet = New EvmeRelCustomerDataSet()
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Billing"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event BillingRowChanging As BillingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event BillingRowChanged As BillingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event BillingRowDeleting As BillingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event BillingRowDeleted As BillingRowChangeEventHandler
        
    End Class
    
End Class
