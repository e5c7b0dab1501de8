Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetReUseFuelTaxesRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetReUseFuelTaxes As GetReUseFuelTaxesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property loc_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.loc_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loc_no' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.loc_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pay_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.pay_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_type' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.pay_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property disc_pu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.disc_puColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disc_pu' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.disc_puColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property term_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.term_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'term_code' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.term_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sales_acct() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.sales_acctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales_acct' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.sales_acctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property item_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.item_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_no' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.item_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property card_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.card_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'card_no' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.card_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discdesc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.discdesc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discdesc1' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.discdesc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discpu1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.discpu1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discpu1' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.discpu1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discamt1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.discamt1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discamt1' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.discamt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discdesc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.discdesc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discdesc2' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.discdesc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discpu2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.discpu2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discpu2' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.discpu2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discamt2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.discamt2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discamt2' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.discamt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discdesc3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.discdesc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discdesc3' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.discdesc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discpu3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.discpu3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discpu3' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.discpu3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discamt3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.discamt3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discamt3' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.discamt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discavail() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.discavailColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discavail' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.discavailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_loc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.s_locColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_loc' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.s_locColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_lot() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.s_lotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_lot' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.s_lotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property detlortax() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.detlortaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detlortax' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.detlortaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property legend() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.legendColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'legend' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.legendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trm_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.trm_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trm_desc' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.trm_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ppdapplied() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.ppdappliedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ppdapplied' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.ppdappliedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property void() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.voidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'void' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.voidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transmitd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.transmitdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transmitd' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.transmitdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pb_key() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.pb_keyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pb_key' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.pb_keyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sales_tax_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.sales_tax_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales_tax_id' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.sales_tax_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fuel_tax_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.fuel_tax_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fuel_tax_id' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.fuel_tax_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrStatusCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.chrStatusCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrStatusCode' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.chrStatusCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.chrCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrComment' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.chrCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrFullType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.chrFullTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrFullType' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.chrFullTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dblSalesTaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.dblSalesTaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dblSalesTaxRate' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.dblSalesTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseFuelTaxes.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'GetReUseFuelTaxes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseFuelTaxes.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetReUseFuelTaxes.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispatr_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.patr_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpatr_noNull()
            Me(Me.tableGetReUseFuelTaxes.patr_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Istank_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.tank_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Settank_noNull()
            Me(Me.tableGetReUseFuelTaxes.tank_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssdateNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.sdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsdateNull()
            Me(Me.tableGetReUseFuelTaxes.sdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsamountNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseFuelTaxes.amountColumn)
        End Function
        
    End Class
    
End Class
