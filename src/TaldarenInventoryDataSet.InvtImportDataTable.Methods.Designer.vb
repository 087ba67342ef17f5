Option Strict Off
Option Explicit On

Partial Public Class TaldarenInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvtImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of InvtImportRow)
        
        Private columnc_keyid As Global.System.Data.DataColumn
        
        Private columnc_itemno As Global.System.Data.DataColumn
        
        Private columnc_descrip As Global.System.Data.DataColumn
        
        Private columnc_cost As Global.System.Data.DataColumn
        
        Private columnc_price1 As Global.System.Data.DataColumn
        
        Private columnc_price2 As Global.System.Data.DataColumn
        
        Private columnc_price3 As Global.System.Data.DataColumn
        
        Private columnc_price4 As Global.System.Data.DataColumn
        
        Private columnc_price5 As Global.System.Data.DataColumn
        
        Private columnc_altprice1 As Global.System.Data.DataColumn
        
        Private columnc_altprice2 As Global.System.Data.DataColumn
        
        Private columnc_altprice3 As Global.System.Data.DataColumn
        
        Private columnc_altprice4 As Global.System.Data.DataColumn
        
        Private columnc_mcwidth As Global.System.Data.DataColumn
        
        Private columnc_mcheight As Global.System.Data.DataColumn
        
        Private columnc_mcrabbet As Global.System.Data.DataColumn
        
        Private columnc_updcode As Global.System.Data.DataColumn
        
        Private columnc_spare1 As Global.System.Data.DataColumn
        
        Private columnc_iwidth As Global.System.Data.DataColumn
        
        Private columnc_itemtype As Global.System.Data.DataColumn
        
        Private columnc_color As Global.System.Data.DataColumn
        
        Private columnc_waste As Global.System.Data.DataColumn
        
        Private columnc_onhand As Global.System.Data.DataColumn
        
        Private columnc_avgbox As Global.System.Data.DataColumn
        
        Private columnc_catalog As Global.System.Data.DataColumn
        
        Private columnc_vendno As Global.System.Data.DataColumn
        
        Private columnc_vendpartno As Global.System.Data.DataColumn
        
        Private columnc_uom As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_itemtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_itemtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_colorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_color
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_wasteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_waste
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_onhandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_onhand
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_avgboxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_avgbox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_catalogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_catalog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_vendnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_vendno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_vendpartnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_vendpartno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_uomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_uom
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As InvtImportRow
            Get
                Return CType(Me.Rows(index),InvtImportRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event InvtImportRowChanging As InvtImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event InvtImportRowChanged As InvtImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event InvtImportRowDeleting As InvtImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event InvtImportRowDeleted As InvtImportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddInvtImportRow(ByVal row As InvtImportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddInvtImportRow( _
                    ByVal c_keyid As String,  _
                    ByVal c_itemno As String,  _
                    ByVal c_descrip As String,  _
                    ByVal c_cost As Decimal,  _
                    ByVal c_price1 As Decimal,  _
                    ByVal c_price2 As Decimal,  _
                    ByVal c_price3 As Decimal,  _
                    ByVal c_price4 As Decimal,  _
                    ByVal c_price5 As Decimal,  _
                    ByVal c_altprice1 As Decimal,  _
                    ByVal c_altprice2 As Decimal,  _
                    ByVal c_altprice3 As Decimal,  _
                    ByVal c_altprice4 As Decimal,  _
                    ByVal c_mcwidth As String,  _
                    ByVal c_mcheight As String,  _
                    ByVal c_mcrabbet As String,  _
                    ByVal c_updcode As String,  _
                    ByVal c_spare1 As String,  _
                    ByVal c_iwidth As String,  _
                    ByVal c_itemtype As String,  _
                    ByVal c_color As String,  _
                    ByVal c_waste As Decimal,  _
                    ByVal c_onhand As Decimal,  _
                    ByVal c_avgbox As Decimal,  _
                    ByVal c_catalog As String,  _
                    ByVal c_vendno As String,  _
                    ByVal c_vendpartno As String,  _
                    ByVal c_uom As String) As InvtImportRow
            Dim rowInvtImportRow As InvtImportRow = CType(Me.NewRow,InvtImportRow)
            Dim columnValuesArray() As Object = New Object() {c_keyid, c_itemno, c_descrip, c_cost, c_price1, c_price2, c_price3, c_price4, c_price5, c_altprice1, c_altprice2, c_altprice3, c_altprice4, c_mcwidth, c_mcheight, c_mcrabbet, c_updcode, c_spare1, c_iwidth, c_itemtype, c_color, c_waste, c_onhand, c_avgbox, c_catalog, c_vendno, c_vendpartno, c_uom}
            rowInvtImportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInvtImportRow)
            Return rowInvtImportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByc_keyid(ByVal c_keyid As String) As InvtImportRow
            Return CType(Me.Rows.Find(New Object() {c_keyid}),InvtImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvtImportDataTable = CType(MyBase.Clone,InvtImportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvtImportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnc_keyid = MyBase.Columns("c_keyid")
            Me.columnc_itemno = MyBase.Columns("c_itemno")
            Me.columnc_descrip = MyBase.Columns("c_descrip")
            Me.columnc_cost = MyBase.Columns("c_cost")
            Me.columnc_price1 = MyBase.Columns("c_price1")
            Me.columnc_price2 = MyBase.Columns("c_price2")
            Me.columnc_price3 = MyBase.Columns("c_price3")
            Me.columnc_price4 = MyBase.Columns("c_price4")
            Me.columnc_price5 = MyBase.Columns("c_price5")
            Me.columnc_altprice1 = MyBase.Columns("c_altprice1")
            Me.columnc_altprice2 = MyBase.Columns("c_altprice2")
            Me.columnc_altprice3 = MyBase.Columns("c_altprice3")
            Me.columnc_altprice4 = MyBase.Columns("c_altprice4")
            Me.columnc_mcwidth = MyBase.Columns("c_mcwidth")
            Me.columnc_mcheight = MyBase.Columns("c_mcheight")
            Me.columnc_mcrabbet = MyBase.Columns("c_mcrabbet")
            Me.columnc_updcode = MyBase.Columns("c_updcode")
            Me.columnc_spare1 = MyBase.Columns("c_spare1")
            Me.columnc_iwidth = MyBase.Columns("c_iwidth")
            Me.columnc_itemtype = MyBase.Columns("c_itemtype")
            Me.columnc_color = MyBase.Columns("c_color")
            Me.columnc_waste = MyBase.Columns("c_waste")
            Me.columnc_onhand = MyBase.Columns("c_onhand")
            Me.columnc_avgbox = MyBase.Columns("c_avgbox")
            Me.columnc_catalog = MyBase.Columns("c_catalog")
            Me.columnc_vendno = MyBase.Columns("c_vendno")
            Me.columnc_vendpartno = MyBase.Columns("c_vendpartno")
            Me.columnc_uom = MyBase.Columns("c_uom")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnc_keyid = New Global.System.Data.DataColumn("c_keyid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_keyid)
            Me.columnc_itemno = New Global.System.Data.DataColumn("c_itemno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_itemno)
            Me.columnc_descrip = New Global.System.Data.DataColumn("c_descrip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_descrip)
            Me.columnc_cost = New Global.System.Data.DataColumn("c_cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_cost)
            Me.columnc_price1 = New Global.System.Data.DataColumn("c_price1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_price1)
            Me.columnc_price2 = New Global.System.Data.DataColumn("c_price2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_price2)
            Me.columnc_price3 = New Global.System.Data.DataColumn("c_price3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_price3)
            Me.columnc_price4 = New Global.System.Data.DataColumn("c_price4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_price4)
            Me.columnc_price5 = New Global.System.Data.DataColumn("c_price5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_price5)
            Me.columnc_altprice1 = New Global.System.Data.DataColumn("c_altprice1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_altprice1)
            Me.columnc_altprice2 = New Global.System.Data.DataColumn("c_altprice2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_altprice2)
            Me.columnc_altprice3 = New Global.System.Data.DataColumn("c_altprice3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_altprice3)
            Me.columnc_altprice4 = New Global.System.Data.DataColumn("c_altprice4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_altprice4)
            Me.columnc_mcwidth = New Global.System.Data.DataColumn("c_mcwidth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_mcwidth)
            Me.columnc_mcheight = New Global.System.Data.DataColumn("c_mcheight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_mcheight)
            Me.columnc_mcrabbet = New Global.System.Data.DataColumn("c_mcrabbet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_mcrabbet)
            Me.columnc_updcode = New Global.System.Data.DataColumn("c_updcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_updcode)
            Me.columnc_spare1 = New Global.System.Data.DataColumn("c_spare1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_spare1)
            Me.columnc_iwidth = New Global.System.Data.DataColumn("c_iwidth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_iwidth)
            Me.columnc_itemtype = New Global.System.Data.DataColumn("c_itemtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_itemtype)
            Me.columnc_color = New Global.System.Data.DataColumn("c_color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_color)
            Me.columnc_waste = New Global.System.Data.DataColumn("c_waste", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_waste)
            Me.columnc_onhand = New Global.System.Data.DataColumn("c_onhand", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_onhand)
            Me.columnc_avgbox = New Global.System.Data.DataColumn("c_avgbox", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_avgbox)
            Me.columnc_catalog = New Global.System.Data.DataColumn("c_catalog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_catalog)
            Me.columnc_vendno = New Global.System.Data.DataColumn("c_vendno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_vendno)
            Me.columnc_vendpartno = New Global.System.Data.DataColumn("c_vendpartno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_vendpartno)
            Me.columnc_uom = New Global.System.Data.DataColumn("c_uom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_uom)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_keyid}, true))
            Me.columnc_keyid.AllowDBNull = false
            Me.columnc_keyid.Unique = true
            Me.columnc_keyid.MaxLength = 30
            Me.columnc_itemno.MaxLength = 15
            Me.columnc_descrip.MaxLength = 50
            Me.columnc_mcwidth.MaxLength = 10
            Me.columnc_mcheight.MaxLength = 10
            Me.columnc_mcrabbet.MaxLength = 10
            Me.columnc_updcode.MaxLength = 1
            Me.columnc_spare1.MaxLength = 1
            Me.columnc_iwidth.MaxLength = 10
            Me.columnc_itemtype.MaxLength = 30
            Me.columnc_color.MaxLength = 30
            Me.columnc_catalog.MaxLength = 50
            Me.columnc_vendno.MaxLength = 50
            Me.columnc_vendpartno.MaxLength = 15
            Me.columnc_uom.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewInvtImportRow() As InvtImportRow
            Return CType(Me.NewRow,InvtImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvtImportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvtImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvtImportRowChangedEvent) Is Nothing) Then
                RaiseEvent InvtImportRowChanged(Me, New InvtImportRowChangeEvent(CType(e.Row,InvtImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvtImportRowChangingEvent) Is Nothing) Then
                RaiseEvent InvtImportRowChanging(Me, New InvtImportRowChangeEvent(CType(e.Row,InvtImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvtImportRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvtImportRowDeleted(Me, New InvtImportRowChangeEvent(CType(e.Row,InvtImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvtImportRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvtImportRowDeleting(Me, New InvtImportRowChangeEvent(CType(e.Row,InvtImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveInvtImportRow(ByVal row As InvtImportRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TaldarenInventoryDataSet = New TaldarenInventoryDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "InvtImportDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
End Class
