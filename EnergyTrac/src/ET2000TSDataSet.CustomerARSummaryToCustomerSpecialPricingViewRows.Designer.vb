Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetCustomerARSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerARSummary As GetCustomerARSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerARSummary.chrLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrLabel' in table 'GetCustomerARSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerARSummary.chrLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerARSummary.chrValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrValue' in table 'GetCustomerARSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerARSummary.chrValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrLabelNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerARSummary.chrLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrLabelNull()
            Me(Me.tableGetCustomerARSummary.chrLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrValueNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerARSummary.chrValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrValueNull()
            Me(Me.tableGetCustomerARSummary.chrValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetCustomerBookingsViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerBookingsView As GetCustomerBookingsViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerBookingsView = CType(Me.Table,GetCustomerBookingsViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intkey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerBookingsView.intkeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intkey' in table 'GetCustomerBookingsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerBookingsView.intkeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Item____________Desc_________________Dpt_Trm___Bkd_Amt____Amt_Del____Ppd_Amt_______Used() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerBookingsView._Item____________Desc_________________Dpt_Trm___Bkd_Amt____Amt_Del____Ppd_Amt_______UsedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item #          Desc                 Dpt Trm   Bkd Amt    Amt Del    Ppd"& _ 
                            " Amt       Used' in table 'GetCustomerBookingsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerBookingsView._Item____________Desc_________________Dpt_Trm___Bkd_Amt____Amt_Del____Ppd_Amt_______UsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsintkeyNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerBookingsView.intkeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetintkeyNull()
            Me(Me.tableGetCustomerBookingsView.intkeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Item____________Desc_________________Dpt_Trm___Bkd_Amt____Amt_Del____Ppd_Amt_______UsedNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerBookingsView._Item____________Desc_________________Dpt_Trm___Bkd_Amt____Amt_Del____Ppd_Amt_______UsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Item____________Desc_________________Dpt_Trm___Bkd_Amt____Amt_Del____Ppd_Amt_______UsedNull()
            Me(Me.tableGetCustomerBookingsView._Item____________Desc_________________Dpt_Trm___Bkd_Amt____Amt_Del____Ppd_Amt_______UsedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetCustomerInquireARRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerInquireAR As GetCustomerInquireARDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerInquireAR = CType(Me.Table,GetCustomerInquireARDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerInquireAR.chrLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrLabel' in table 'GetCustomerInquireAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerInquireAR.chrLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerInquireAR.chrValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrValue' in table 'GetCustomerInquireAR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerInquireAR.chrValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrLabelNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerInquireAR.chrLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrLabelNull()
            Me(Me.tableGetCustomerInquireAR.chrLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrValueNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerInquireAR.chrValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrValueNull()
            Me(Me.tableGetCustomerInquireAR.chrValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetCustomerInquireMainRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerInquireMain As GetCustomerInquireMainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerInquireMain = CType(Me.Table,GetCustomerInquireMainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerInquireMain.chrLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrLabel' in table 'GetCustomerInquireMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerInquireMain.chrLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerInquireMain.chrValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrValue' in table 'GetCustomerInquireMain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerInquireMain.chrValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrLabelNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerInquireMain.chrLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrLabelNull()
            Me(Me.tableGetCustomerInquireMain.chrLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrValueNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerInquireMain.chrValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrValueNull()
            Me(Me.tableGetCustomerInquireMain.chrValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetCustomerInvoiceRouteViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerInvoiceRouteView As GetCustomerInvoiceRouteViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerInvoiceRouteView = CType(Me.Table,GetCustomerInvoiceRouteViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property __() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerInvoiceRouteView._Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ' ' in table 'GetCustomerInvoiceRouteView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerInvoiceRouteView._Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerInvoiceRouteView._1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ' 1' in table 'GetCustomerInvoiceRouteView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerInvoiceRouteView._1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is__Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerInvoiceRouteView._Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set__Null()
            Me(Me.tableGetCustomerInvoiceRouteView._Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_1Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerInvoiceRouteView._1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_1Null()
            Me(Me.tableGetCustomerInvoiceRouteView._1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetCustomerNotesRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerNotes As GetCustomerNotesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerNotes = CType(Me.Table,GetCustomerNotesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerNotes.commentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comment' in table 'GetCustomerNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerNotes.commentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscommentNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerNotes.commentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcommentNull()
            Me(Me.tableGetCustomerNotes.commentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetCustomerRouteViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerRouteView As GetCustomerRouteViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerRouteView = CType(Me.Table,GetCustomerRouteViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property __() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerRouteView._Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ' ' in table 'GetCustomerRouteView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerRouteView._Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerRouteView._1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ' 1' in table 'GetCustomerRouteView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerRouteView._1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is__Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerRouteView._Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set__Null()
            Me(Me.tableGetCustomerRouteView._Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_1Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerRouteView._1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_1Null()
            Me(Me.tableGetCustomerRouteView._1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetCustomerSalesViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerSalesView As GetCustomerSalesViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerSalesView = CType(Me.Table,GetCustomerSalesViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Item____________Desc_____________________Trm_Quantity____Price_________Amount_B_T() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSalesView._Item____________Desc_____________________Trm_Quantity____Price_________Amount_B_TColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item #          Desc                     Trm Quantity    Price      "& _ 
                            "   Amount B/T' in table 'GetCustomerSalesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSalesView._Item____________Desc_____________________Trm_Quantity____Price_________Amount_B_TColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_Item____________Desc_____________________Trm_Quantity____Price_________Amount_B_TNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerSalesView._Item____________Desc_____________________Trm_Quantity____Price_________Amount_B_TColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_Item____________Desc_____________________Trm_Quantity____Price_________Amount_B_TNull()
            Me(Me.tableGetCustomerSalesView._Item____________Desc_____________________Trm_Quantity____Price_________Amount_B_TColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetCustomerSpecialPricingViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerSpecialPricingView As GetCustomerSpecialPricingViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerSpecialPricingView = CType(Me.Table,GetCustomerSpecialPricingViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Cust__() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSpecialPricingView._Cust__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust #' in table 'GetCustomerSpecialPricingView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSpecialPricingView._Cust__Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cust_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSpecialPricingView.Cust_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust Name' in table 'GetCustomerSpecialPricingView' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSpecialPricingView.Cust_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Item__() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSpecialPricingView._Item__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item #' in table 'GetCustomerSpecialPricingView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSpecialPricingView._Item__Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Item_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSpecialPricingView.Item_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item Description' in table 'GetCustomerSpecialPricingView'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSpecialPricingView.Item_DescriptionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
