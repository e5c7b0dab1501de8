Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetRouteSelectListRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetRouteSelectList As GetRouteSelectListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlnameNull()
            Me(Me.tableGetRouteSelectList.lnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfnameNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteSelectList.fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetfnameNull()
            Me(Me.tableGetRouteSelectList.fnameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetRoutesLocationsRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetRoutesLocations As GetRoutesLocationsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetRoutesLocations = CType(Me.Table,GetRoutesLocationsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bpname() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutesLocations.bpnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bpname' in table 'GetRoutesLocations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutesLocations.bpnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bp_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutesLocations.bp_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bp_no' in table 'GetRoutesLocations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutesLocations.bp_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbpnameNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutesLocations.bpnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbpnameNull()
            Me(Me.tableGetRoutesLocations.bpnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isbp_noNull() As Boolean
            Return Me.IsNull(Me.tableGetRoutesLocations.bp_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setbp_noNull()
            Me(Me.tableGetRoutesLocations.bp_noColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetRouteViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetRouteView As GetRouteViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetRouteView = CType(Me.Table,GetRouteViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay____Gal_Date_______Credit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteView.Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay____Gal_Date_______CreditColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Route           Cust ID    Name                      Tank  Size  Comm "& _ 
                            "  DDay    Gal Date       Credit' in table 'GetRouteView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteView.Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay____Gal_Date_______CreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRoute___________Cust_ID____Name______________________Tank__Size__Comm___DDay____Gal_Date_______CreditNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteView.Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay____Gal_Date_______CreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRoute___________Cust_ID____Name______________________Tank__Size__Comm___DDay____Gal_Date_______CreditNull()
            Me(Me.tableGetRouteView.Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay____Gal_Date_______CreditColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetRouteViewDSRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetRouteViewDS As GetRouteViewDSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetRouteViewDS = CType(Me.Table,GetRouteViewDSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac___Co__Credit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteViewDS.Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac___Co__CreditColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Route           Cust ID    Name                      Tank  Size  Comm "& _ 
                            "  DDay W     Gal Date        KFac   Co  Credit' in table 'GetRouteView"& _ 
                            "DS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteViewDS.Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac___Co__CreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRoute___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac___Co__CreditNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDS.Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac___Co__CreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRoute___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac___Co__CreditNull()
            Me(Me.tableGetRouteViewDS.Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac___Co__CreditColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetRouteViewNoDSRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetRouteViewNoDS As GetRouteViewNoDSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetRouteViewNoDS = CType(Me.Table,GetRouteViewNoDSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac_Co__Credit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteViewNoDS.Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac_Co__CreditColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Route           Cust ID    Name                      Tank  Size  Comm "& _ 
                            "  DDay W     Gal Date        KFac Co  Credit' in table 'GetRouteViewNo"& _ 
                            "DS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteViewNoDS.Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac_Co__CreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRoute___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac_Co__CreditNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewNoDS.Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac_Co__CreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRoute___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac_Co__CreditNull()
            Me(Me.tableGetRouteViewNoDS.Route___________Cust_ID____Name______________________Tank__Size__Comm___DDay_W_____Gal_Date________KFac_Co__CreditColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetSaleItemExclusionRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSaleItemExclusion As GetSaleItemExclusionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSaleItemExclusion = CType(Me.Table,GetSaleItemExclusionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrSaleItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSaleItemExclusion.chrSaleItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrSaleItem' in table 'GetSaleItemExclusion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSaleItemExclusion.chrSaleItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrSaleItemNull() As Boolean
            Return Me.IsNull(Me.tableGetSaleItemExclusion.chrSaleItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrSaleItemNull()
            Me(Me.tableGetSaleItemExclusion.chrSaleItemColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetSalesJournalGalPrintDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSalesJournalGalPrintDetail As GetSalesJournalGalPrintDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSalesJournalGalPrintDetail = CType(Me.Table,GetSalesJournalGalPrintDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.intKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intKey' in table 'GetSalesJournalGalPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.intKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GetSalesJournalGalPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.CoopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GetSalesJournalGalPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.CoopAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GetSalesJournalGalPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.CoopAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.BillingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingDate' in table 'GetSalesJournalGalPrintDetail' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.BillingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.BillingTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTime' in table 'GetSalesJournalGalPrintDetail' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.BillingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver' in table 'GetSalesJournalGalPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GetSalesJournalGalPrintDetail' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.DetailLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BalYesterday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.BalYesterdayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalYesterday' in table 'GetSalesJournalGalPrintDetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.BalYesterdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalReturned() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.TotalReturnedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalReturned' in table 'GetSalesJournalGalPrintDetail' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.TotalReturnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.TotalSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSales' in table 'GetSalesJournalGalPrintDetail' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.TotalSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalTransfers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.TotalTransfersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTransfers' in table 'GetSalesJournalGalPrintDetail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.TotalTransfersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotalAccountFor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.TotalAccountForColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAccountFor' in table 'GetSalesJournalGalPrintDetail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.TotalAccountForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AmountLoaded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.AmountLoadedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountLoaded' in table 'GetSalesJournalGalPrintDetail' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.AmountLoadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BalEndOfDay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.BalEndOfDayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalEndOfDay' in table 'GetSalesJournalGalPrintDetail' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.BalEndOfDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualInventory() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.ActualInventoryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualInventory' in table 'GetSalesJournalGalPrintDetail' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.ActualInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OverShort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetail.OverShortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverShort' in table 'GetSalesJournalGalPrintDetail' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetail.OverShortColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
