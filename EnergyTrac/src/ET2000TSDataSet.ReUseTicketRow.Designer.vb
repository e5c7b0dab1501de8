Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetReUseTicketRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetReUseTicket As GetReUseTicketDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.sdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sdate' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.sdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amount' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.quantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quantity' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unit_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.unit_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_price' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.unit_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uom() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.uomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uom' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.uomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tankfull() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.tankfullColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tankfull' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.tankfullColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rec_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.rec_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rec_type' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.rec_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property loc_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.loc_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loc_no' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.loc_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pay_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.pay_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_type' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.pay_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property disc_pu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.disc_puColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disc_pu' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.disc_puColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property term_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.term_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'term_code' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.term_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sales_acct() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.sales_acctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales_acct' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.sales_acctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property item_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.item_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_no' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.item_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property card_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.card_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'card_no' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.card_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discdesc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.discdesc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discdesc1' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.discdesc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discpu1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.discpu1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discpu1' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.discpu1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discamt1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.discamt1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discamt1' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.discamt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discdesc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.discdesc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discdesc2' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.discdesc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discpu2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.discpu2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discpu2' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.discpu2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discamt2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.discamt2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discamt2' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.discamt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discdesc3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.discdesc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discdesc3' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.discdesc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discpu3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.discpu3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discpu3' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.discpu3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discamt3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.discamt3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discamt3' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.discamt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discavail() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.discavailColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discavail' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.discavailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_loc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.s_locColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_loc' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.s_locColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_lot() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.s_lotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_lot' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.s_lotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property detlortax() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.detlortaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detlortax' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.detlortaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property legend() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.legendColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'legend' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.legendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trm_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.trm_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trm_desc' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.trm_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ppdapplied() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.ppdappliedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ppdapplied' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.ppdappliedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [void]() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.voidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'void' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.voidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transmitd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.transmitdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transmitd' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.transmitdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pb_key() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.pb_keyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pb_key' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.pb_keyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sales_tax_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.sales_tax_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales_tax_id' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.sales_tax_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fuel_tax_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.fuel_tax_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fuel_tax_id' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.fuel_tax_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrStatusCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.chrStatusCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrStatusCode' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.chrStatusCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReUseTicket.chrCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrComment' in table 'GetReUseTicket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReUseTicket.chrCommentColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
