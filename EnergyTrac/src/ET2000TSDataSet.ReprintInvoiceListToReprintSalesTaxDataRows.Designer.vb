Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetReprintInvoiceListRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetReprintInvoiceList As GetReprintInvoiceListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetReprintInvoiceList = CType(Me.Table,GetReprintInvoiceListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceList.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetReprintInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceList.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceList.sdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sdate' in table 'GetReprintInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceList.sdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintInvoiceList.TicketDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketDesc' in table 'GetReprintInvoiceList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintInvoiceList.TicketDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceList.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetReprintInvoiceList.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssdateNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceList.sdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsdateNull()
            Me(Me.tableGetReprintInvoiceList.sdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTicketDescNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintInvoiceList.TicketDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTicketDescNull()
            Me(Me.tableGetReprintInvoiceList.TicketDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GetReprintReceiptsDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetReprintReceiptsData As GetReprintReceiptsDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetReprintReceiptsData = CType(Me.Table,GetReprintReceiptsDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintReceiptsData.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetReprintReceiptsData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintReceiptsData.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patr_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintReceiptsData.patr_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'patr_no' in table 'GetReprintReceiptsData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintReceiptsData.patr_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintReceiptsData.sdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sdate' in table 'GetReprintReceiptsData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintReceiptsData.sdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintReceiptsData.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'GetReprintReceiptsData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintReceiptsData.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pay_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintReceiptsData.pay_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_type' in table 'GetReprintReceiptsData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintReceiptsData.pay_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintReceiptsData.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetReprintReceiptsData.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispatr_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintReceiptsData.patr_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpatr_noNull()
            Me(Me.tableGetReprintReceiptsData.patr_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssdateNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintReceiptsData.sdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsdateNull()
            Me(Me.tableGetReprintReceiptsData.sdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintReceiptsData.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescriptionNull()
            Me(Me.tableGetReprintReceiptsData.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ispay_typeNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintReceiptsData.pay_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setpay_typeNull()
            Me(Me.tableGetReprintReceiptsData.pay_typeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GetReprintReceiptsListRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetReprintReceiptsList As GetReprintReceiptsListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetReprintReceiptsList = CType(Me.Table,GetReprintReceiptsListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintReceiptsList.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetReprintReceiptsList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintReceiptsList.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintReceiptsList.sdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sdate' in table 'GetReprintReceiptsList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintReceiptsList.sdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintReceiptsList.TicketDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketDesc' in table 'GetReprintReceiptsList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintReceiptsList.TicketDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintReceiptsList.ticket_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setticket_noNull()
            Me(Me.tableGetReprintReceiptsList.ticket_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IssdateNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintReceiptsList.sdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetsdateNull()
            Me(Me.tableGetReprintReceiptsList.sdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTicketDescNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintReceiptsList.TicketDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTicketDescNull()
            Me(Me.tableGetReprintReceiptsList.TicketDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetReprintSalesTaxDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetReprintSalesTaxData As GetReprintSalesTaxDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetReprintSalesTaxData = CType(Me.Table,GetReprintSalesTaxDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ticket_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.ticket_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ticket_no' in table 'GetReprintSalesTaxData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.ticket_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patr_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.patr_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'patr_no' in table 'GetReprintSalesTaxData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.patr_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.sdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sdate' in table 'GetReprintSalesTaxData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.sdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amount' in table 'GetReprintSalesTaxData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'GetReprintSalesTaxData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rec_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.rec_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rec_type' in table 'GetReprintSalesTaxData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.rec_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property loc_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.loc_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loc_no' in table 'GetReprintSalesTaxData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.loc_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pay_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.pay_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pay_type' in table 'GetReprintSalesTaxData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.pay_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property term_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.term_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'term_code' in table 'GetReprintSalesTaxData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.term_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property stax_acct() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.stax_acctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stax_acct' in table 'GetReprintSalesTaxData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.stax_acctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property amt_taxed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.amt_taxedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amt_taxed' in table 'GetReprintSalesTaxData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.amt_taxedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transmitd() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.transmitdColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transmitd' in table 'GetReprintSalesTaxData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.transmitdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dblSalesTaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.dblSalesTaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dblSalesTaxRate' in table 'GetReprintSalesTaxData' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.dblSalesTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dblQuantity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetReprintSalesTaxData.dblQuantityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dblQuantity' in table 'GetReprintSalesTaxData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetReprintSalesTaxData.dblQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isticket_noNull() As Boolean
            Return Me.IsNull(Me.tableGetReprintSalesTaxData.ticket_noColumn)
        End Function
        
    End Class
    
End Class
