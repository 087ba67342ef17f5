Option Strict Off
Option Explicit On

Namespace TaldarenInventoryDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class BillingTableAdapter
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
            tableMapping.DataSetTable = "Billing"
            tableMapping.ColumnMappings.Add("c_custno", "c_custno")
            tableMapping.ColumnMappings.Add("c_company", "c_company")
            tableMapping.ColumnMappings.Add("c_addr1", "c_addr1")
            tableMapping.ColumnMappings.Add("c_addr2", "c_addr2")
            tableMapping.ColumnMappings.Add("c_addr3", "c_addr3")
            tableMapping.ColumnMappings.Add("c_addr4", "c_addr4")
            tableMapping.ColumnMappings.Add("c_city", "c_city")
            tableMapping.ColumnMappings.Add("c_state", "c_state")
            tableMapping.ColumnMappings.Add("c_zip", "c_zip")
            tableMapping.ColumnMappings.Add("c_contact", "c_contact")
            tableMapping.ColumnMappings.Add("c_locphone", "c_locphone")
            tableMapping.ColumnMappings.Add("c_tolphone", "c_tolphone")
            tableMapping.ColumnMappings.Add("c_locfaxphone", "c_locfaxphone")
            tableMapping.ColumnMappings.Add("c_mobilephone", "c_mobilephone")
            tableMapping.ColumnMappings.Add("c_website", "c_website")
            tableMapping.ColumnMappings.Add("c_email", "c_email")
            tableMapping.ColumnMappings.Add("c_taxid", "c_taxid")
            tableMapping.ColumnMappings.Add("c_terms", "c_terms")
            tableMapping.ColumnMappings.Add("c_class", "c_class")
            tableMapping.ColumnMappings.Add("c_balance", "c_balance")
            tableMapping.ColumnMappings.Add("c_pbalance", "c_pbalance")
            tableMapping.ColumnMappings.Add("c_cbalance", "c_cbalance")
            tableMapping.ColumnMappings.Add("c_dteadded", "c_dteadded")
            tableMapping.ColumnMappings.Add("c_dteupdated", "c_dteupdated")
            tableMapping.ColumnMappings.Add("c_note", "c_note")
            tableMapping.ColumnMappings.Add("c_selname", "c_selname")
            tableMapping.ColumnMappings.Add("c_active", "c_active")
            tableMapping.ColumnMappings.Add("c_curt01", "c_curt01")
            tableMapping.ColumnMappings.Add("c_curt02", "c_curt02")
            tableMapping.ColumnMappings.Add("c_curt03", "c_curt03")
            tableMapping.ColumnMappings.Add("c_curt04", "c_curt04")
            tableMapping.ColumnMappings.Add("c_curt05", "c_curt05")
            tableMapping.ColumnMappings.Add("c_curt06", "c_curt06")
            tableMapping.ColumnMappings.Add("c_curt07", "c_curt07")
            tableMapping.ColumnMappings.Add("c_curt08", "c_curt08")
            tableMapping.ColumnMappings.Add("c_curt09", "c_curt09")
            tableMapping.ColumnMappings.Add("c_curt10", "c_curt10")
            tableMapping.ColumnMappings.Add("c_curt11", "c_curt11")
            tableMapping.ColumnMappings.Add("c_curt12", "c_curt12")
            tableMapping.ColumnMappings.Add("c_curt13", "c_curt13")
            tableMapping.ColumnMappings.Add("c_last01", "c_last01")
            tableMapping.ColumnMappings.Add("c_last02", "c_last02")
            tableMapping.ColumnMappings.Add("c_last03", "c_last03")
            tableMapping.ColumnMappings.Add("c_last04", "c_last04")
            tableMapping.ColumnMappings.Add("c_last05", "c_last05")
            tableMapping.ColumnMappings.Add("c_last06", "c_last06")
            tableMapping.ColumnMappings.Add("c_last07", "c_last07")
            tableMapping.ColumnMappings.Add("c_last08", "c_last08")
            tableMapping.ColumnMappings.Add("c_last09", "c_last09")
            tableMapping.ColumnMappings.Add("c_last10", "c_last10")
            tableMapping.ColumnMappings.Add("c_last11", "c_last11")
            tableMapping.ColumnMappings.Add("c_last12", "c_last12")
            tableMapping.ColumnMappings.Add("c_prev01", "c_prev01")
            tableMapping.ColumnMappings.Add("c_prev02", "c_prev02")
            tableMapping.ColumnMappings.Add("c_prev03", "c_prev03")
            tableMapping.ColumnMappings.Add("c_prev04", "c_prev04")
            tableMapping.ColumnMappings.Add("c_prev05", "c_prev05")
            tableMapping.ColumnMappings.Add("c_prev06", "c_prev06")
            tableMapping.ColumnMappings.Add("c_prev07", "c_prev07")
            tableMapping.ColumnMappings.Add("c_prev08", "c_prev08")
            tableMapping.ColumnMappings.Add("c_prev09", "c_prev09")
            tableMapping.ColumnMappings.Add("c_prev10", "c_prev10")
            tableMapping.ColumnMappings.Add("c_prev11", "c_prev11")
            tableMapping.ColumnMappings.Add("c_prev12", "c_prev12")
            tableMapping.ColumnMappings.Add("c_discclass", "c_discclass")
            tableMapping.ColumnMappings.Add("c_ctlock", "c_ctlock")
            tableMapping.ColumnMappings.Add("c_salestax", "c_salestax")
            tableMapping.ColumnMappings.Add("c_taxitem", "c_taxitem")
            tableMapping.ColumnMappings.Add("c_prtstate", "c_prtstate")
            tableMapping.ColumnMappings.Add("c_crdlimit", "c_crdlimit")
            tableMapping.ColumnMappings.Add("c_crdalert", "c_crdalert")
            tableMapping.ColumnMappings.Add("c_autoalert", "c_autoalert")
            tableMapping.ColumnMappings.Add("c_lockalert", "c_lockalert")
            tableMapping.ColumnMappings.Add("c_holddays", "c_holddays")
            tableMapping.ColumnMappings.Add("c_balalert", "c_balalert")
            tableMapping.ColumnMappings.Add("c_baldays", "c_baldays")
            tableMapping.ColumnMappings.Add("c_colnotice", "c_colnotice")
            tableMapping.ColumnMappings.Add("c_colamt", "c_colamt")
            tableMapping.ColumnMappings.Add("c_source", "c_source")
            tableMapping.ColumnMappings.Add("c_title", "c_title")
            tableMapping.ColumnMappings.Add("c_misc1", "c_misc1")
            tableMapping.ColumnMappings.Add("c_misc2", "c_misc2")
            tableMapping.ColumnMappings.Add("c_misc3", "c_misc3")
            tableMapping.ColumnMappings.Add("c_misc4", "c_misc4")
            tableMapping.ColumnMappings.Add("c_misc5", "c_misc5")
            tableMapping.ColumnMappings.Add("c_maillist", "c_maillist")
            tableMapping.ColumnMappings.Add("c_mailname", "c_mailname")
            tableMapping.ColumnMappings.Add("c_mailinv", "c_mailinv")
            tableMapping.ColumnMappings.Add("c_faxinv", "c_faxinv")
            tableMapping.ColumnMappings.Add("c_emailstm", "c_emailstm")
            tableMapping.ColumnMappings.Add("c_emailinv", "c_emailinv")
            tableMapping.ColumnMappings.Add("c_emaillist", "c_emaillist")
            tableMapping.ColumnMappings.Add("c_lstsync", "c_lstsync")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TaldarenInventoryConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
