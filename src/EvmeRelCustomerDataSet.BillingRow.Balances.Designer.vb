Option Strict Off
Option Explicit On

Partial Public Class EvmeRelCustomerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BillingRow
        Inherits Global.System.Data.DataRow
        
        Private tableBilling As BillingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_mobilephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_mobilephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_mobilephone' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_mobilephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_website() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_websiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_website' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_websiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_email' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_taxid() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_taxidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_taxid' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_taxidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_terms() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_termsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_terms' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_termsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_class() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_classColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_class' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_classColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_balanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_balance' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_balanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_pbalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_pbalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_pbalance' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_pbalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_cbalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_cbalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_cbalance' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_cbalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dteadded() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_dteaddedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dteadded' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_dteaddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_dteupdated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_dteupdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_dteupdated' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_dteupdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_note() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_noteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_note' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_noteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_selname() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_selnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_selname' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_selnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_activeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_active' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_activeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_curt01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_curt01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_curt01' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_curt01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_curt02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_curt02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_curt02' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_curt02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_curt03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_curt03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_curt03' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_curt03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_curt04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_curt04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_curt04' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_curt04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_curt05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_curt05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_curt05' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_curt05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_curt06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_curt06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_curt06' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_curt06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_curt07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_curt07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_curt07' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_curt07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_curt08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_curt08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_curt08' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_curt08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_curt09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_curt09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_curt09' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_curt09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_curt10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_curt10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_curt10' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_curt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_curt11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_curt11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_curt11' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_curt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_curt12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_curt12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_curt12' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_curt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_curt13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_curt13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_curt13' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_curt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_last01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_last01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_last01' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_last01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_last02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_last02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_last02' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_last02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_last03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_last03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_last03' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_last03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_last04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_last04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_last04' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_last04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_last05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_last05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_last05' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_last05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_last06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_last06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_last06' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_last06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_last07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_last07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_last07' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_last07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_last08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_last08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_last08' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_last08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_last09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_last09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_last09' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_last09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_last10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_last10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_last10' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_last10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_last11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_last11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_last11' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_last11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property c_last12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBilling.c_last12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c_last12' in table 'Billing' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilling.c_last12Column) = value
            End Set
        End Property
        
    End Class
    
End Class
