Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetReprintInvoiceDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetReprintInvoiceData As GetReprintInvoiceDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property quantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.quantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'quantity' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.quantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unit_price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.unit_priceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unit_price' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.unit_priceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property uom() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.uomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uom' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.uomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tankfull() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.tankfullColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tankfull' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.tankfullColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rec_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.rec_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rec_type' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.rec_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property loc_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.loc_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loc_no' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.loc_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pay_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.pay_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_type' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.pay_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property disc_pu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.disc_puColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disc_pu' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.disc_puColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property term_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.term_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'term_code' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.term_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sales_acct() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.sales_acctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales_acct' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.sales_acctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property item_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.item_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_no' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.item_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property card_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.card_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'card_no' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.card_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discdesc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.discdesc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discdesc1' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.discdesc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discpu1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.discpu1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discpu1' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.discpu1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discamt1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.discamt1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discamt1' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.discamt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discdesc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.discdesc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discdesc2' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.discdesc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discpu2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.discpu2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discpu2' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.discpu2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discamt2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.discamt2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discamt2' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.discamt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discdesc3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.discdesc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discdesc3' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.discdesc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discpu3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.discpu3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discpu3' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.discpu3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discamt3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.discamt3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discamt3' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.discamt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property discavail() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.discavailColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discavail' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.discavailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_loc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.s_locColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_loc' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.s_locColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_lot() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.s_lotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_lot' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.s_lotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property detlortax() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.detlortaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'detlortax' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.detlortaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property legend() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.legendColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'legend' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.legendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property trm_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.trm_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'trm_desc' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.trm_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ppdapplied() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.ppdappliedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ppdapplied' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.ppdappliedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property void() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.voidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'void' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.voidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transmitd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.transmitdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transmitd' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.transmitdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pb_key() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.pb_keyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pb_key' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.pb_keyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sales_tax_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.sales_tax_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sales_tax_id' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.sales_tax_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fuel_tax_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.fuel_tax_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fuel_tax_id' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.fuel_tax_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrStatusCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.chrStatusCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrStatusCode' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.chrStatusCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.chrCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrComment' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.chrCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrFullType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceData.chrFullTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrFullType' in table 'GetReprintInvoiceData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceData.chrFullTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
