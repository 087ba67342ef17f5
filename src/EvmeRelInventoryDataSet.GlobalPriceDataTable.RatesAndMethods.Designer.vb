Option Strict Off
Option Explicit On

Partial Public Class EvmeRelInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GlobalPriceDataTable
        Inherits Global.System.Data.TypedTableBase(Of GlobalPriceRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_ratecostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_ratecost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_rate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_rate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_rate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_rate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_rate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_rate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_rate4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_rate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_rate5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_rate5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altrate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altrate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altrate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altrate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altrate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altrate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_altrate4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_altrate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_baseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_base
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_roundupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_roundup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_upvalueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_upvalue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_updcountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_updcount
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GlobalPriceRow
            Get
                Return CType(Me.Rows(index),GlobalPriceRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddGlobalPriceRow(ByVal row As GlobalPriceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddGlobalPriceRow( _
                    ByVal c_keyid As String,  _
                    ByVal c_descrip As String,  _
                    ByVal c_vendno As String,  _
                    ByVal c_vendname As String,  _
                    ByVal c_catalog1 As String,  _
                    ByVal c_catalog2 As String,  _
                    ByVal c_catname1 As String,  _
                    ByVal c_catname2 As String,  _
                    ByVal c_updtype As String,  _
                    ByVal c_dteadded As Date,  _
                    ByVal c_dteupdated As Date,  _
                    ByVal c_ratecost As Decimal,  _
                    ByVal c_rate1 As Decimal,  _
                    ByVal c_rate2 As Decimal,  _
                    ByVal c_rate3 As Decimal,  _
                    ByVal c_rate4 As Decimal,  _
                    ByVal c_rate5 As Decimal,  _
                    ByVal c_altrate1 As Decimal,  _
                    ByVal c_altrate2 As Decimal,  _
                    ByVal c_altrate3 As Decimal,  _
                    ByVal c_altrate4 As Decimal,  _
                    ByVal c_base As String,  _
                    ByVal c_roundup As Boolean,  _
                    ByVal c_upvalue As Decimal,  _
                    ByVal c_updcount As Short) As GlobalPriceRow
            Dim rowGlobalPriceRow As GlobalPriceRow = CType(Me.NewRow,GlobalPriceRow)
            Dim columnValuesArray() As Object = New Object() {c_keyid, c_descrip, c_vendno, c_vendname, c_catalog1, c_catalog2, c_catname1, c_catname2, c_updtype, c_dteadded, c_dteupdated, c_ratecost, c_rate1, c_rate2, c_rate3, c_rate4, c_rate5, c_altrate1, c_altrate2, c_altrate3, c_altrate4, c_base, c_roundup, c_upvalue, c_updcount}
            rowGlobalPriceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGlobalPriceRow)
            Return rowGlobalPriceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByc_keyid(ByVal c_keyid As String) As GlobalPriceRow
            Return CType(Me.Rows.Find(New Object() {c_keyid}),GlobalPriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GlobalPriceDataTable = CType(MyBase.Clone,GlobalPriceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GlobalPriceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnc_keyid = MyBase.Columns("c_keyid")
            Me.columnc_descrip = MyBase.Columns("c_descrip")
            Me.columnc_vendno = MyBase.Columns("c_vendno")
            Me.columnc_vendname = MyBase.Columns("c_vendname")
            Me.columnc_catalog1 = MyBase.Columns("c_catalog1")
            Me.columnc_catalog2 = MyBase.Columns("c_catalog2")
            Me.columnc_catname1 = MyBase.Columns("c_catname1")
            Me.columnc_catname2 = MyBase.Columns("c_catname2")
            Me.columnc_updtype = MyBase.Columns("c_updtype")
            Me.columnc_dteadded = MyBase.Columns("c_dteadded")
            Me.columnc_dteupdated = MyBase.Columns("c_dteupdated")
            Me.columnc_ratecost = MyBase.Columns("c_ratecost")
            Me.columnc_rate1 = MyBase.Columns("c_rate1")
            Me.columnc_rate2 = MyBase.Columns("c_rate2")
            Me.columnc_rate3 = MyBase.Columns("c_rate3")
            Me.columnc_rate4 = MyBase.Columns("c_rate4")
            Me.columnc_rate5 = MyBase.Columns("c_rate5")
            Me.columnc_altrate1 = MyBase.Columns("c_altrate1")
            Me.columnc_altrate2 = MyBase.Columns("c_altrate2")
            Me.columnc_altrate3 = MyBase.Columns("c_altrate3")
            Me.columnc_altrate4 = MyBase.Columns("c_altrate4")
            Me.columnc_base = MyBase.Columns("c_base")
            Me.columnc_roundup = MyBase.Columns("c_roundup")
            Me.columnc_upvalue = MyBase.Columns("c_upvalue")
            Me.columnc_updcount = MyBase.Columns("c_updcount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnc_keyid = New Global.System.Data.DataColumn("c_keyid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_keyid)
            Me.columnc_descrip = New Global.System.Data.DataColumn("c_descrip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_descrip)
            Me.columnc_vendno = New Global.System.Data.DataColumn("c_vendno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_vendno)
            Me.columnc_vendname = New Global.System.Data.DataColumn("c_vendname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_vendname)
            Me.columnc_catalog1 = New Global.System.Data.DataColumn("c_catalog1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_catalog1)
            Me.columnc_catalog2 = New Global.System.Data.DataColumn("c_catalog2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_catalog2)
            Me.columnc_catname1 = New Global.System.Data.DataColumn("c_catname1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_catname1)
            Me.columnc_catname2 = New Global.System.Data.DataColumn("c_catname2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_catname2)
            Me.columnc_updtype = New Global.System.Data.DataColumn("c_updtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_updtype)
            Me.columnc_dteadded = New Global.System.Data.DataColumn("c_dteadded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteadded)
            Me.columnc_dteupdated = New Global.System.Data.DataColumn("c_dteupdated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteupdated)
            Me.columnc_ratecost = New Global.System.Data.DataColumn("c_ratecost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_ratecost)
            Me.columnc_rate1 = New Global.System.Data.DataColumn("c_rate1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_rate1)
            Me.columnc_rate2 = New Global.System.Data.DataColumn("c_rate2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_rate2)
            Me.columnc_rate3 = New Global.System.Data.DataColumn("c_rate3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_rate3)
            Me.columnc_rate4 = New Global.System.Data.DataColumn("c_rate4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_rate4)
            Me.columnc_rate5 = New Global.System.Data.DataColumn("c_rate5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_rate5)
            Me.columnc_altrate1 = New Global.System.Data.DataColumn("c_altrate1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_altrate1)
            Me.columnc_altrate2 = New Global.System.Data.DataColumn("c_altrate2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_altrate2)
            Me.columnc_altrate3 = New Global.System.Data.DataColumn("c_altrate3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_altrate3)
            Me.columnc_altrate4 = New Global.System.Data.DataColumn("c_altrate4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_altrate4)
            Me.columnc_base = New Global.System.Data.DataColumn("c_base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_base)
            Me.columnc_roundup = New Global.System.Data.DataColumn("c_roundup", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_roundup)
            Me.columnc_upvalue = New Global.System.Data.DataColumn("c_upvalue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_upvalue)
            Me.columnc_updcount = New Global.System.Data.DataColumn("c_updcount", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_updcount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_keyid}, true))
            Me.columnc_keyid.AllowDBNull = false
            Me.columnc_keyid.Unique = true
            Me.columnc_keyid.MaxLength = 5
            Me.columnc_descrip.MaxLength = 50
            Me.columnc_vendno.MaxLength = 6
            Me.columnc_vendname.MaxLength = 50
            Me.columnc_catalog1.MaxLength = 3
            Me.columnc_catalog2.MaxLength = 3
            Me.columnc_catname1.MaxLength = 20
            Me.columnc_catname2.MaxLength = 20
            Me.columnc_updtype.MaxLength = 1
            Me.columnc_base.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewGlobalPriceRow() As GlobalPriceRow
            Return CType(Me.NewRow,GlobalPriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GlobalPriceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GlobalPriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GlobalPriceRowChangedEvent) Is Nothing) Then
                RaiseEvent GlobalPriceRowChanged(Me, New GlobalPriceRowChangeEvent(CType(e.Row,GlobalPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GlobalPriceRowChangingEvent) Is Nothing) Then
                RaiseEvent GlobalPriceRowChanging(Me, New GlobalPriceRowChangeEvent(CType(e.Row,GlobalPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GlobalPriceRowDeletedEvent) Is Nothing) Then
                RaiseEvent GlobalPriceRowDeleted(Me, New GlobalPriceRowChangeEvent(CType(e.Row,GlobalPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GlobalPriceRowDeletingEvent) Is Nothing) Then
                RaiseEvent GlobalPriceRowDeleting(Me, New GlobalPriceRowChangeEvent(CType(e.Row,GlobalPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveGlobalPriceRow(ByVal row As GlobalPriceRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EvmeRelInventoryDataSet = New EvmeRelInventoryDataSet()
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
            attribute2.FixedValue = "GlobalPriceDataTable"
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
