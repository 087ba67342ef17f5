Partial Public Class TaldarenInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalesCallTranDataTable
        Inherits Global.System.Data.TypedTableBase(Of SalesCallTranRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event SalesCallTranRowDeleted As SalesCallTranRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddSalesCallTranRow(ByVal row As SalesCallTranRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddSalesCallTranRow( _
                    ByVal c_keyid As String,  _
                    ByVal c_warehouse As String,  _
                    ByVal c_custno As String,  _
                    ByVal c_shipno As String,  _
                    ByVal c_dteposted As Date,  _
                    ByVal c_salesman As String,  _
                    ByVal c_terrcode As String,  _
                    ByVal c_note1 As String,  _
                    ByVal c_note2 As String,  _
                    ByVal c_note3 As String,  _
                    ByVal c_note4 As String,  _
                    ByVal c_donea0 As Boolean,  _
                    ByVal c_donea1 As Boolean,  _
                    ByVal c_donea2 As Boolean,  _
                    ByVal c_donea3 As Boolean,  _
                    ByVal c_donea4 As Boolean,  _
                    ByVal c_donea5 As Boolean,  _
                    ByVal c_donea6 As Boolean,  _
                    ByVal c_donea7 As Boolean,  _
                    ByVal c_donea8 As Boolean,  _
                    ByVal c_donea9 As Boolean,  _
                    ByVal c_doneb0 As Boolean,  _
                    ByVal c_doneb1 As Boolean,  _
                    ByVal c_doneb2 As Boolean,  _
                    ByVal c_doneb3 As Boolean,  _
                    ByVal c_doneb4 As Boolean,  _
                    ByVal c_doneb5 As Boolean,  _
                    ByVal c_doneb6 As Boolean,  _
                    ByVal c_doneb7 As Boolean,  _
                    ByVal c_doneb8 As Boolean,  _
                    ByVal c_doneb9 As Boolean,  _
                    ByVal c_donec0 As Boolean,  _
                    ByVal c_donec1 As Boolean,  _
                    ByVal c_donec2 As Boolean,  _
                    ByVal c_donec3 As Boolean,  _
                    ByVal c_donec4 As Boolean,  _
                    ByVal c_donec5 As Boolean,  _
                    ByVal c_donec6 As Boolean,  _
                    ByVal c_donec7 As Boolean,  _
                    ByVal c_donec8 As Boolean,  _
                    ByVal c_donec9 As Boolean) As SalesCallTranRow
            Dim rowSalesCallTranRow As SalesCallTranRow = CType(Me.NewRow,SalesCallTranRow)
            Dim columnValuesArray() As Object = New Object() {c_keyid, c_warehouse, c_custno, c_shipno, c_dteposted, c_salesman, c_terrcode, c_note1, c_note2, c_note3, c_note4, c_donea0, c_donea1, c_donea2, c_donea3, c_donea4, c_donea5, c_donea6, c_donea7, c_donea8, c_donea9, c_doneb0, c_doneb1, c_doneb2, c_doneb3, c_doneb4, c_doneb5, c_doneb6, c_doneb7, c_doneb8, c_doneb9, c_donec0, c_donec1, c_donec2, c_donec3, c_donec4, c_donec5, c_donec6, c_donec7, c_donec8, c_donec9}
            rowSalesCallTranRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSalesCallTranRow)
            Return rowSalesCallTranRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByc_keyid(ByVal c_keyid As String) As SalesCallTranRow
            Return CType(Me.Rows.Find(New Object() {c_keyid}),SalesCallTranRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SalesCallTranDataTable = CType(MyBase.Clone,SalesCallTranDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalesCallTranDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnc_keyid = MyBase.Columns("c_keyid")
            Me.columnc_warehouse = MyBase.Columns("c_warehouse")
            Me.columnc_custno = MyBase.Columns("c_custno")
            Me.columnc_shipno = MyBase.Columns("c_shipno")
            Me.columnc_dteposted = MyBase.Columns("c_dteposted")
            Me.columnc_salesman = MyBase.Columns("c_salesman")
            Me.columnc_terrcode = MyBase.Columns("c_terrcode")
            Me.columnc_note1 = MyBase.Columns("c_note1")
            Me.columnc_note2 = MyBase.Columns("c_note2")
            Me.columnc_note3 = MyBase.Columns("c_note3")
            Me.columnc_note4 = MyBase.Columns("c_note4")
            Me.columnc_donea0 = MyBase.Columns("c_donea0")
            Me.columnc_donea1 = MyBase.Columns("c_donea1")
            Me.columnc_donea2 = MyBase.Columns("c_donea2")
            Me.columnc_donea3 = MyBase.Columns("c_donea3")
            Me.columnc_donea4 = MyBase.Columns("c_donea4")
            Me.columnc_donea5 = MyBase.Columns("c_donea5")
            Me.columnc_donea6 = MyBase.Columns("c_donea6")
            Me.columnc_donea7 = MyBase.Columns("c_donea7")
            Me.columnc_donea8 = MyBase.Columns("c_donea8")
            Me.columnc_donea9 = MyBase.Columns("c_donea9")
            Me.columnc_doneb0 = MyBase.Columns("c_doneb0")
            Me.columnc_doneb1 = MyBase.Columns("c_doneb1")
            Me.columnc_doneb2 = MyBase.Columns("c_doneb2")
            Me.columnc_doneb3 = MyBase.Columns("c_doneb3")
            Me.columnc_doneb4 = MyBase.Columns("c_doneb4")
            Me.columnc_doneb5 = MyBase.Columns("c_doneb5")
            Me.columnc_doneb6 = MyBase.Columns("c_doneb6")
            Me.columnc_doneb7 = MyBase.Columns("c_doneb7")
            Me.columnc_doneb8 = MyBase.Columns("c_doneb8")
            Me.columnc_doneb9 = MyBase.Columns("c_doneb9")
            Me.columnc_donec0 = MyBase.Columns("c_donec0")
            Me.columnc_donec1 = MyBase.Columns("c_donec1")
            Me.columnc_donec2 = MyBase.Columns("c_donec2")
            Me.columnc_donec3 = MyBase.Columns("c_donec3")
            Me.columnc_donec4 = MyBase.Columns("c_donec4")
            Me.columnc_donec5 = MyBase.Columns("c_donec5")
            Me.columnc_donec6 = MyBase.Columns("c_donec6")
            Me.columnc_donec7 = MyBase.Columns("c_donec7")
            Me.columnc_donec8 = MyBase.Columns("c_donec8")
            Me.columnc_donec9 = MyBase.Columns("c_donec9")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnc_keyid = New Global.System.Data.DataColumn("c_keyid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_keyid)
            Me.columnc_warehouse = New Global.System.Data.DataColumn("c_warehouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_warehouse)
            Me.columnc_custno = New Global.System.Data.DataColumn("c_custno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_custno)
            Me.columnc_shipno = New Global.System.Data.DataColumn("c_shipno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_shipno)
            Me.columnc_dteposted = New Global.System.Data.DataColumn("c_dteposted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_dteposted)
            Me.columnc_salesman = New Global.System.Data.DataColumn("c_salesman", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_salesman)
            Me.columnc_terrcode = New Global.System.Data.DataColumn("c_terrcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_terrcode)
            Me.columnc_note1 = New Global.System.Data.DataColumn("c_note1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_note1)
            Me.columnc_note2 = New Global.System.Data.DataColumn("c_note2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_note2)
            Me.columnc_note3 = New Global.System.Data.DataColumn("c_note3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_note3)
            Me.columnc_note4 = New Global.System.Data.DataColumn("c_note4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_note4)
            Me.columnc_donea0 = New Global.System.Data.DataColumn("c_donea0", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donea0)
            Me.columnc_donea1 = New Global.System.Data.DataColumn("c_donea1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donea1)
            Me.columnc_donea2 = New Global.System.Data.DataColumn("c_donea2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donea2)
            Me.columnc_donea3 = New Global.System.Data.DataColumn("c_donea3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donea3)
            Me.columnc_donea4 = New Global.System.Data.DataColumn("c_donea4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donea4)
            Me.columnc_donea5 = New Global.System.Data.DataColumn("c_donea5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donea5)
            Me.columnc_donea6 = New Global.System.Data.DataColumn("c_donea6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donea6)
            Me.columnc_donea7 = New Global.System.Data.DataColumn("c_donea7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donea7)
            Me.columnc_donea8 = New Global.System.Data.DataColumn("c_donea8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donea8)
            Me.columnc_donea9 = New Global.System.Data.DataColumn("c_donea9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donea9)
            Me.columnc_doneb0 = New Global.System.Data.DataColumn("c_doneb0", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_doneb0)
            Me.columnc_doneb1 = New Global.System.Data.DataColumn("c_doneb1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_doneb1)
            Me.columnc_doneb2 = New Global.System.Data.DataColumn("c_doneb2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_doneb2)
            Me.columnc_doneb3 = New Global.System.Data.DataColumn("c_doneb3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_doneb3)
            Me.columnc_doneb4 = New Global.System.Data.DataColumn("c_doneb4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_doneb4)
            Me.columnc_doneb5 = New Global.System.Data.DataColumn("c_doneb5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_doneb5)
            Me.columnc_doneb6 = New Global.System.Data.DataColumn("c_doneb6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_doneb6)
            Me.columnc_doneb7 = New Global.System.Data.DataColumn("c_doneb7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_doneb7)
            Me.columnc_doneb8 = New Global.System.Data.DataColumn("c_doneb8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_doneb8)
            Me.columnc_doneb9 = New Global.System.Data.DataColumn("c_doneb9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_doneb9)
            Me.columnc_donec0 = New Global.System.Data.DataColumn("c_donec0", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donec0)
            Me.columnc_donec1 = New Global.System.Data.DataColumn("c_donec1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donec1)
            Me.columnc_donec2 = New Global.System.Data.DataColumn("c_donec2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donec2)
            Me.columnc_donec3 = New Global.System.Data.DataColumn("c_donec3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donec3)
            Me.columnc_donec4 = New Global.System.Data.DataColumn("c_donec4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donec4)
            Me.columnc_donec5 = New Global.System.Data.DataColumn("c_donec5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donec5)
            Me.columnc_donec6 = New Global.System.Data.DataColumn("c_donec6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donec6)
            Me.columnc_donec7 = New Global.System.Data.DataColumn("c_donec7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donec7)
            Me.columnc_donec8 = New Global.System.Data.DataColumn("c_donec8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donec8)
            Me.columnc_donec9 = New Global.System.Data.DataColumn("c_donec9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc_donec9)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnc_keyid}, true))
            Me.columnc_keyid.AllowDBNull = false
            Me.columnc_keyid.Unique = true
            Me.columnc_keyid.MaxLength = 10
            Me.columnc_warehouse.MaxLength = 3
            Me.columnc_custno.MaxLength = 6
            Me.columnc_shipno.MaxLength = 6
            Me.columnc_salesman.MaxLength = 3
            Me.columnc_terrcode.MaxLength = 3
            Me.columnc_note1.MaxLength = 100
            Me.columnc_note2.MaxLength = 100
            Me.columnc_note3.MaxLength = 100
            Me.columnc_note4.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewSalesCallTranRow() As SalesCallTranRow
            Return CType(Me.NewRow,SalesCallTranRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalesCallTranRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SalesCallTranRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SalesCallTranRowChangedEvent) Is Nothing) Then
                RaiseEvent SalesCallTranRowChanged(Me, New SalesCallTranRowChangeEvent(CType(e.Row,SalesCallTranRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SalesCallTranRowChangingEvent) Is Nothing) Then
                RaiseEvent SalesCallTranRowChanging(Me, New SalesCallTranRowChangeEvent(CType(e.Row,SalesCallTranRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SalesCallTranRowDeletedEvent) Is Nothing) Then
                RaiseEvent SalesCallTranRowDeleted(Me, New SalesCallTranRowChangeEvent(CType(e.Row,SalesCallTranRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SalesCallTranRowDeletingEvent) Is Nothing) Then
                RaiseEvent SalesCallTranRowDeleting(Me, New SalesCallTranRowChangeEvent(CType(e.Row,SalesCallTranRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveSalesCallTranRow(ByVal row As SalesCallTranRow)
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
            attribute2.FixedValue = "SalesCallTranDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BillingDataTable
        Inherits Global.System.Data.TypedTableBase(Of BillingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Billing"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property c_custnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc_custno
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event BillingRowChanging As BillingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event BillingRowChanged As BillingRowChangeEventHandler
        
    End Class
    
End Class
