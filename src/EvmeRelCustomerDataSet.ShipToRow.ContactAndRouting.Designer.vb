Option Strict Off
Option Explicit On

Partial Public Class EvmeRelCustomerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShipToRow
        Inherits Global.System.Data.DataRow
        
        Private tableShipTo As ShipToDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_city() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_city' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_state() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_state' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_zipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_zip' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_zipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_contactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_contact' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_contactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_locphone() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_locphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_locphone' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_locphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_tolphone() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_tolphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_tolphone' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_tolphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_locfaxphone() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_locfaxphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_locfaxphone' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_locfaxphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_mobilephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_mobilephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_mobilephone' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_mobilephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_website() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_websiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_website' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_websiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_email' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_comt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_comt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_comt1' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_comt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_comt2() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_comt2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_comt2' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_comt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_comt3() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_comt3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_comt3' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_comt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_class() As String
            Get
                Try 
                    Return CType(Me(Me.tableShipTo.c_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_class' in table 'ShipTo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableShipTo.c_classColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
