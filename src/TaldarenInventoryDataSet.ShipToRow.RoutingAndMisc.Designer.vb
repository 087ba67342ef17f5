Partial Public Class TaldarenInventoryDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShipToRow
        Inherits Global.System.Data.DataRow
        
        Private tableShipTo As ShipToDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_hotnotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_hotnotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_hotnotes' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_hotnotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dteadded() As Date
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_dteaddedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dteadded' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_dteaddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dteupdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_dteupdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dteupdated' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_dteupdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_selname() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_selnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_selname' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_selnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_activeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_active' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_activeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_route1() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_route1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_route1' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_route1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_route2() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_route2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_route2' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_route2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_route3() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_route3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_route3' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_route3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_route4() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_route4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_route4' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_route4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_route5() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_route5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_route5' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_route5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_terrcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_terrcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_terrcode' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_terrcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_taxcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_taxcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_taxcode' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_taxcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_shipvia() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_shipviaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_shipvia' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_shipviaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_owner() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_ownerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_owner' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_ownerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_manager() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_managerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_manager' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_managerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_framer() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_framerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_framer' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_framerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_other() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_otherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_other' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_otherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_bushours() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_bushoursColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_bushours' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_bushoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_note() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_note' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_weekinc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_weekincColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_weekinc' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_weekincColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_ncdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_ncdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_ncdate' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_ncdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_lcdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_lcdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_lcdate' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_lcdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_mapcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_mapcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_mapcode' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_mapcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_misc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_misc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_misc1' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_misc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_misc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_misc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_misc2' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_misc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_misc3() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_misc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_misc3' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_misc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_misc4() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_misc4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_misc4' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_misc4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_misc5() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_misc5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_misc5' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_misc5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_maillist() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_maillistColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_maillist' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_maillistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_mailname() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_mailnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_mailname' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_mailnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_emaillist() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_emaillistColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_emaillist' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_emaillistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_mdvendor() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_mdvendorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_mdvendor' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_mdvendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_glvendor() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_glvendorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_glvendor' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_glvendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_mbvendor() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_mbvendorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_mbvendor' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_mbvendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_fbvendor() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_fbvendorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_fbvendor' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_fbvendorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_type1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_type1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_type1' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_type1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_type2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_type2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_type2' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_type2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_type3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_type3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_type3' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_type3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_type4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_type4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_type4' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_type4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
