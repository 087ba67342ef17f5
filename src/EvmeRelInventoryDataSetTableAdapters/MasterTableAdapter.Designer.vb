Option Strict Off
Option Explicit On

Namespace EvmeRelInventoryDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class MasterTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Master"
            tableMapping.ColumnMappings.Add("c_invno", "c_invno")
            tableMapping.ColumnMappings.Add("c_company", "c_company")
            tableMapping.ColumnMappings.Add("c_address", "c_address")
            tableMapping.ColumnMappings.Add("c_warehouse", "c_warehouse")
            tableMapping.ColumnMappings.Add("c_custno", "c_custno")
            tableMapping.ColumnMappings.Add("c_shipno", "c_shipno")
            tableMapping.ColumnMappings.Add("c_terms", "c_terms")
            tableMapping.ColumnMappings.Add("c_totsale", "c_totsale")
            tableMapping.ColumnMappings.Add("c_ibal", "c_ibal")
            tableMapping.ColumnMappings.Add("c_colamt", "c_colamt")
            tableMapping.ColumnMappings.Add("c_discbal", "c_discbal")
            tableMapping.ColumnMappings.Add("c_discamt", "c_discamt")
            tableMapping.ColumnMappings.Add("c_sttax", "c_sttax")
            tableMapping.ColumnMappings.Add("c_cttax", "c_cttax")
            tableMapping.ColumnMappings.Add("c_cytax", "c_cytax")
            tableMapping.ColumnMappings.Add("c_subtotal", "c_subtotal")
            tableMapping.ColumnMappings.Add("c_shipamt", "c_shipamt")
            tableMapping.ColumnMappings.Add("c_sltax", "c_sltax")
            tableMapping.ColumnMappings.Add("c_ups1", "c_ups1")
            tableMapping.ColumnMappings.Add("c_ups2", "c_ups2")
            tableMapping.ColumnMappings.Add("c_ups3", "c_ups3")
            tableMapping.ColumnMappings.Add("c_ups4", "c_ups4")
            tableMapping.ColumnMappings.Add("c_ups5", "c_ups5")
            tableMapping.ColumnMappings.Add("c_taxable", "c_taxable")
            tableMapping.ColumnMappings.Add("c_wholesale", "c_wholesale")
            tableMapping.ColumnMappings.Add("c_terrcode", "c_terrcode")
            tableMapping.ColumnMappings.Add("c_taxcode", "c_taxcode")
            tableMapping.ColumnMappings.Add("c_shipvia", "c_shipvia")
            tableMapping.ColumnMappings.Add("c_dteadded", "c_dteadded")
            tableMapping.ColumnMappings.Add("c_dteupdated", "c_dteupdated")
            tableMapping.ColumnMappings.Add("c_dteclosed", "c_dteclosed")
            tableMapping.ColumnMappings.Add("c_dteconfirm", "c_dteconfirm")
            tableMapping.ColumnMappings.Add("c_dteship", "c_dteship")
            tableMapping.ColumnMappings.Add("c_dterequire", "c_dterequire")
            tableMapping.ColumnMappings.Add("c_dtedue", "c_dtedue")
            tableMapping.ColumnMappings.Add("c_ponum", "c_ponum")
            tableMapping.ColumnMappings.Add("c_addon", "c_addon")
            tableMapping.ColumnMappings.Add("c_cashdisc", "c_cashdisc")
            tableMapping.ColumnMappings.Add("c_shipping", "c_shipping")
            tableMapping.ColumnMappings.Add("c_salestax", "c_salestax")
            tableMapping.ColumnMappings.Add("c_taxitem", "c_taxitem")
            tableMapping.ColumnMappings.Add("c_typeorder", "c_typeorder")
            tableMapping.ColumnMappings.Add("c_statcode", "c_statcode")
            tableMapping.ColumnMappings.Add("c_cardid", "c_cardid")
            tableMapping.ColumnMappings.Add("c_convquote", "c_convquote")
            tableMapping.ColumnMappings.Add("c_comt1", "c_comt1")
            tableMapping.ColumnMappings.Add("c_comt2", "c_comt2")
            tableMapping.ColumnMappings.Add("c_comt3", "c_comt3")
            tableMapping.ColumnMappings.Add("c_orderfrom", "c_orderfrom")
            tableMapping.ColumnMappings.Add("c_route", "c_route")
            tableMapping.ColumnMappings.Add("c_arcode", "c_arcode")
            tableMapping.ColumnMappings.Add("c_discdays", "c_discdays")
            tableMapping.ColumnMappings.Add("c_closed", "c_closed")
            tableMapping.ColumnMappings.Add("c_userct", "c_userct")
            tableMapping.ColumnMappings.Add("c_usercf", "c_usercf")
            tableMapping.ColumnMappings.Add("c_usersp", "c_usersp")
            tableMapping.ColumnMappings.Add("c_usered", "c_usered")
            tableMapping.ColumnMappings.Add("c_deptcode", "c_deptcode")
            tableMapping.ColumnMappings.Add("c_mapcode", "c_mapcode")
            tableMapping.ColumnMappings.Add("c_cost", "c_cost")
            tableMapping.ColumnMappings.Add("c_commbase", "c_commbase")
            tableMapping.ColumnMappings.Add("c_commamt", "c_commamt")
            tableMapping.ColumnMappings.Add("c_inhouse", "c_inhouse")
            tableMapping.ColumnMappings.Add("c_totbalpluscol", "c_totbalpluscol")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.EvmeRelInventoryConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
