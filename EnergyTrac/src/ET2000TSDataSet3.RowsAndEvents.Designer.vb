Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSet3
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub GetTankWagonInventoryRowChangeEventHandler(ByVal sender As Object, ByVal e As GetTankWagonInventoryRowChangeEvent)

    Public Delegate Sub GetTransfersPrintDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetTransfersPrintDetailRowChangeEvent)

    Public Delegate Sub GetCustomerSpecialPricingViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerSpecialPricingViewRowChangeEvent)

    Public Delegate Sub GetCustomerRouteViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerRouteViewRowChangeEvent)

    Public Delegate Sub tblMstCustomerRouteTempRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMstCustomerRouteTempRowChangeEvent)

    Public Delegate Sub GetCustomerSplitsViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerSplitsViewRowChangeEvent)

    Public Delegate Sub GetFuelTaxesViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetFuelTaxesViewRowChangeEvent)

    Public Delegate Sub GetTermsCodesViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetTermsCodesViewRowChangeEvent)

    Public Delegate Sub tblViewTempTs1RowChangeEventHandler(ByVal sender As Object, ByVal e As tblViewTempTs1RowChangeEvent)

    Public Delegate Sub GetAvailableDiscountsViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetAvailableDiscountsViewRowChangeEvent)

    Public Delegate Sub GetProductPricesViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetProductPricesViewRowChangeEvent)
    
    Partial Public Class GetTankWagonInventoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetTankWagonInventoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetTankWagonInventoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetTankWagonInventoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetTransfersPrintDetailRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetTransfersPrintDetail.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalYesterdayNull() As Boolean
            Return Me.IsNull(Me.tableGetTransfersPrintDetail.BalYesterdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalYesterdayNull()
            Me(Me.tableGetTransfersPrintDetail.BalYesterdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalReturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetTransfersPrintDetail.TotalReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalReturnedNull()
            Me(Me.tableGetTransfersPrintDetail.TotalReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSalesNull() As Boolean
            Return Me.IsNull(Me.tableGetTransfersPrintDetail.TotalSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalSalesNull()
            Me(Me.tableGetTransfersPrintDetail.TotalSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTransfersNull() As Boolean
            Return Me.IsNull(Me.tableGetTransfersPrintDetail.TotalTransfersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTransfersNull()
            Me(Me.tableGetTransfersPrintDetail.TotalTransfersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAccountForNull() As Boolean
            Return Me.IsNull(Me.tableGetTransfersPrintDetail.TotalAccountForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAccountForNull()
            Me(Me.tableGetTransfersPrintDetail.TotalAccountForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountLoadedNull() As Boolean
            Return Me.IsNull(Me.tableGetTransfersPrintDetail.AmountLoadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountLoadedNull()
            Me(Me.tableGetTransfersPrintDetail.AmountLoadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalEndOfDayNull() As Boolean
            Return Me.IsNull(Me.tableGetTransfersPrintDetail.BalEndOfDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalEndOfDayNull()
            Me(Me.tableGetTransfersPrintDetail.BalEndOfDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualInventoryNull() As Boolean
            Return Me.IsNull(Me.tableGetTransfersPrintDetail.ActualInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualInventoryNull()
            Me(Me.tableGetTransfersPrintDetail.ActualInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverShortNull() As Boolean
            Return Me.IsNull(Me.tableGetTransfersPrintDetail.OverShortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverShortNull()
            Me(Me.tableGetTransfersPrintDetail.OverShortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetTransfersPrintDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetTransfersPrintDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetTransfersPrintDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetTransfersPrintDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerSpecialPricingViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerSpecialPricingView As GetCustomerSpecialPricingViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerSpecialPricingView = CType(Me.Table,GetCustomerSpecialPricingViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cust_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSpecialPricingView.Cust_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust Name' in table 'GetCustomerSpecialPricingView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSpecialPricingView.Cust_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Item_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSpecialPricingView.Item_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item Description' in table 'GetCustomerSpecialPricingView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSpecialPricingView.Item_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cust_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSpecialPricingView.Cust_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust Price' in table 'GetCustomerSpecialPricingView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSpecialPricingView.Cust_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Cust__Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerSpecialPricingView._Cust__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Cust__Null()
            Me(Me.tableGetCustomerSpecialPricingView._Cust__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCust_NameNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerSpecialPricingView.Cust_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCust_NameNull()
            Me(Me.tableGetCustomerSpecialPricingView.Cust_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Item__Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerSpecialPricingView._Item__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Item__Null()
            Me(Me.tableGetCustomerSpecialPricingView._Item__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerSpecialPricingView.Item_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem_DescriptionNull()
            Me(Me.tableGetCustomerSpecialPricingView.Item_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCust_PriceNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerSpecialPricingView.Cust_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCust_PriceNull()
            Me(Me.tableGetCustomerSpecialPricingView.Cust_PriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetCustomerSpecialPricingViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerSpecialPricingViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerSpecialPricingViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerSpecialPricingViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerRouteViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerRouteView As GetCustomerRouteViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerRouteView = CType(Me.Table,GetCustomerRouteViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is__Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerRouteView._Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set__Null()
            Me(Me.tableGetCustomerRouteView._Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_1Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerRouteView._1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_1Null()
            Me(Me.tableGetCustomerRouteView._1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetCustomerRouteViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerRouteViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerRouteViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerRouteViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class tblMstCustomerRouteTempRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMstCustomerRouteTemp As tblMstCustomerRouteTempDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMstCustomerRouteTemp = CType(Me.Table,tblMstCustomerRouteTempDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMstCustomerRouteTemp.chrLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrLabel' in table 'tblMstCustomerRouteTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMstCustomerRouteTemp.chrLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrValue() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMstCustomerRouteTemp.chrValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrValue' in table 'tblMstCustomerRouteTemp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMstCustomerRouteTemp.chrValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrLabelNull() As Boolean
            Return Me.IsNull(Me.tabletblMstCustomerRouteTemp.chrLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrLabelNull()
            Me(Me.tabletblMstCustomerRouteTemp.chrLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrValueNull() As Boolean
            Return Me.IsNull(Me.tabletblMstCustomerRouteTemp.chrValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrValueNull()
            Me(Me.tabletblMstCustomerRouteTemp.chrValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class tblMstCustomerRouteTempRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblMstCustomerRouteTempRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblMstCustomerRouteTempRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblMstCustomerRouteTempRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetCustomerSplitsViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerSplitsView As GetCustomerSplitsViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerSplitsView = CType(Me.Table,GetCustomerSplitsViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSplitsView.LocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loc' in table 'GetCustomerSplitsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSplitsView.LocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lot() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSplitsView.LotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lot' in table 'GetCustomerSplitsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSplitsView.LotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Cust__() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSplitsView._Cust__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust #' in table 'GetCustomerSplitsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSplitsView._Cust__Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cust_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSplitsView.Cust_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust Name' in table 'GetCustomerSplitsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSplitsView.Cust_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Percent() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSplitsView.PercentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Percent' in table 'GetCustomerSplitsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSplitsView.PercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerSplitsView.CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment' in table 'GetCustomerSplitsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerSplitsView.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerSplitsView.LocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocNull()
            Me(Me.tableGetCustomerSplitsView.LocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLotNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerSplitsView.LotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLotNull()
            Me(Me.tableGetCustomerSplitsView.LotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Cust__Null() As Boolean
            Return Me.IsNull(Me.tableGetCustomerSplitsView._Cust__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Cust__Null()
            Me(Me.tableGetCustomerSplitsView._Cust__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCust_NameNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerSplitsView.Cust_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCust_NameNull()
            Me(Me.tableGetCustomerSplitsView.Cust_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerSplitsView.PercentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentNull()
            Me(Me.tableGetCustomerSplitsView.PercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerSplitsView.CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentNull()
            Me(Me.tableGetCustomerSplitsView.CommentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetCustomerSplitsViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerSplitsViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerSplitsViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerSplitsViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetFuelTaxesViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetFuelTaxesView As GetFuelTaxesViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetFuelTaxesView = CType(Me.Table,GetFuelTaxesViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Item__() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFuelTaxesView._Item__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item #' in table 'GetFuelTaxesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFuelTaxesView._Item__Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Item_Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFuelTaxesView.Item_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item Desc' in table 'GetFuelTaxesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFuelTaxesView.Item_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _F_S() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFuelTaxesView._F_SColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F/S' in table 'GetFuelTaxesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFuelTaxesView._F_SColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax_Des() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFuelTaxesView.Tax_DesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax Des' in table 'GetFuelTaxesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFuelTaxesView.Tax_DesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax_Amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetFuelTaxesView.Tax_AmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax Amt' in table 'GetFuelTaxesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFuelTaxesView.Tax_AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ledger() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetFuelTaxesView.LedgerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ledger' in table 'GetFuelTaxesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetFuelTaxesView.LedgerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Item__Null() As Boolean
            Return Me.IsNull(Me.tableGetFuelTaxesView._Item__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Item__Null()
            Me(Me.tableGetFuelTaxesView._Item__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem_DescNull() As Boolean
            Return Me.IsNull(Me.tableGetFuelTaxesView.Item_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem_DescNull()
            Me(Me.tableGetFuelTaxesView.Item_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_F_SNull() As Boolean
            Return Me.IsNull(Me.tableGetFuelTaxesView._F_SColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_F_SNull()
            Me(Me.tableGetFuelTaxesView._F_SColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax_DesNull() As Boolean
            Return Me.IsNull(Me.tableGetFuelTaxesView.Tax_DesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax_DesNull()
            Me(Me.tableGetFuelTaxesView.Tax_DesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTax_AmtNull() As Boolean
            Return Me.IsNull(Me.tableGetFuelTaxesView.Tax_AmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTax_AmtNull()
            Me(Me.tableGetFuelTaxesView.Tax_AmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLedgerNull() As Boolean
            Return Me.IsNull(Me.tableGetFuelTaxesView.LedgerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLedgerNull()
            Me(Me.tableGetFuelTaxesView.LedgerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetFuelTaxesViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetFuelTaxesViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetFuelTaxesViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetFuelTaxesViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetTermsCodesViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetTermsCodesView As GetTermsCodesViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetTermsCodesView = CType(Me.Table,GetTermsCodesViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Term() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetTermsCodesView.TermColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Term' in table 'GetTermsCodesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTermsCodesView.TermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetTermsCodesView.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'GetTermsCodesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTermsCodesView.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days_Valid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetTermsCodesView.Days_ValidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days Valid' in table 'GetTermsCodesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTermsCodesView.Days_ValidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetTermsCodesView.AmountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'GetTermsCodesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetTermsCodesView.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTermNull() As Boolean
            Return Me.IsNull(Me.tableGetTermsCodesView.TermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTermNull()
            Me(Me.tableGetTermsCodesView.TermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetTermsCodesView.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableGetTermsCodesView.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDays_ValidNull() As Boolean
            Return Me.IsNull(Me.tableGetTermsCodesView.Days_ValidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDays_ValidNull()
            Me(Me.tableGetTermsCodesView.Days_ValidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableGetTermsCodesView.AmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountNull()
            Me(Me.tableGetTermsCodesView.AmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetTermsCodesViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetTermsCodesViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetTermsCodesViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetTermsCodesViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class tblViewTempTs1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblViewTempTs1 As tblViewTempTs1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblViewTempTs1 = CType(Me.Table,tblViewTempTs1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Item_() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblViewTempTs1._Item_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item#' in table 'tblViewTempTs1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblViewTempTs1._Item_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblViewTempTs1.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblViewTempTs1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblViewTempTs1.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblViewTempTs1.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'tblViewTempTs1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblViewTempTs1.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property term() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblViewTempTs1.termColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'term' in table 'tblViewTempTs1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblViewTempTs1.termColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BkdAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblViewTempTs1.BkdAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BkdAmt' in table 'tblViewTempTs1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblViewTempTs1.BkdAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmtDel() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblViewTempTs1.AmtDelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtDel' in table 'tblViewTempTs1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblViewTempTs1.AmtDelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PpdAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblViewTempTs1.PpdAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PpdAmt' in table 'tblViewTempTs1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblViewTempTs1.PpdAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Used() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblViewTempTs1.UsedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Used' in table 'tblViewTempTs1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblViewTempTs1.UsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intkey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblViewTempTs1.intkeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intkey' in table 'tblViewTempTs1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblViewTempTs1.intkeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Item_Null() As Boolean
            Return Me.IsNull(Me.tabletblViewTempTs1._Item_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Item_Null()
            Me(Me.tabletblViewTempTs1._Item_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblViewTempTs1.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblViewTempTs1.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationNull() As Boolean
            Return Me.IsNull(Me.tabletblViewTempTs1.LocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationNull()
            Me(Me.tabletblViewTempTs1.LocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstermNull() As Boolean
            Return Me.IsNull(Me.tabletblViewTempTs1.termColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettermNull()
            Me(Me.tabletblViewTempTs1.termColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBkdAmtNull() As Boolean
            Return Me.IsNull(Me.tabletblViewTempTs1.BkdAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBkdAmtNull()
            Me(Me.tabletblViewTempTs1.BkdAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmtDelNull() As Boolean
            Return Me.IsNull(Me.tabletblViewTempTs1.AmtDelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmtDelNull()
            Me(Me.tabletblViewTempTs1.AmtDelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPpdAmtNull() As Boolean
            Return Me.IsNull(Me.tabletblViewTempTs1.PpdAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPpdAmtNull()
            Me(Me.tabletblViewTempTs1.PpdAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsedNull() As Boolean
            Return Me.IsNull(Me.tabletblViewTempTs1.UsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsedNull()
            Me(Me.tabletblViewTempTs1.UsedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintkeyNull() As Boolean
            Return Me.IsNull(Me.tabletblViewTempTs1.intkeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintkeyNull()
            Me(Me.tabletblViewTempTs1.intkeyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class tblViewTempTs1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblViewTempTs1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblViewTempTs1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblViewTempTs1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetAvailableDiscountsViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetAvailableDiscountsView As GetAvailableDiscountsViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetAvailableDiscountsView = CType(Me.Table,GetAvailableDiscountsViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ITEM__() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetAvailableDiscountsView._ITEM__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM #' in table 'GetAvailableDiscountsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetAvailableDiscountsView._ITEM__Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetAvailableDiscountsView.ITEM_DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM DESC' in table 'GetAvailableDiscountsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetAvailableDiscountsView.ITEM_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DISCOUNT_DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetAvailableDiscountsView.DISCOUNT_DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISCOUNT DESC' in table 'GetAvailableDiscountsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetAvailableDiscountsView.DISCOUNT_DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QUANTITY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetAvailableDiscountsView.QUANTITYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUANTITY' in table 'GetAvailableDiscountsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetAvailableDiscountsView.QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetAvailableDiscountsView.AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AMOUNT' in table 'GetAvailableDiscountsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetAvailableDiscountsView.AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ITEM__Null() As Boolean
            Return Me.IsNull(Me.tableGetAvailableDiscountsView._ITEM__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ITEM__Null()
            Me(Me.tableGetAvailableDiscountsView._ITEM__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITEM_DESCNull() As Boolean
            Return Me.IsNull(Me.tableGetAvailableDiscountsView.ITEM_DESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITEM_DESCNull()
            Me(Me.tableGetAvailableDiscountsView.ITEM_DESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDISCOUNT_DESCNull() As Boolean
            Return Me.IsNull(Me.tableGetAvailableDiscountsView.DISCOUNT_DESCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDISCOUNT_DESCNull()
            Me(Me.tableGetAvailableDiscountsView.DISCOUNT_DESCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQUANTITYNull() As Boolean
            Return Me.IsNull(Me.tableGetAvailableDiscountsView.QUANTITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQUANTITYNull()
            Me(Me.tableGetAvailableDiscountsView.QUANTITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableGetAvailableDiscountsView.AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAMOUNTNull()
            Me(Me.tableGetAvailableDiscountsView.AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetAvailableDiscountsViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetAvailableDiscountsViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetAvailableDiscountsViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetAvailableDiscountsViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class GetProductPricesViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetProductPricesView As GetProductPricesViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetProductPricesView = CType(Me.Table,GetProductPricesViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Item__() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProductPricesView._Item__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item #' in table 'GetProductPricesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProductPricesView._Item__Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Item_Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetProductPricesView.Item_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item Desc' in table 'GetProductPricesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProductPricesView.Item_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Posted_Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetProductPricesView.Posted_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Posted Price' in table 'GetProductPricesView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetProductPricesView.Posted_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Item__Null() As Boolean
            Return Me.IsNull(Me.tableGetProductPricesView._Item__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Item__Null()
            Me(Me.tableGetProductPricesView._Item__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem_DescNull() As Boolean
            Return Me.IsNull(Me.tableGetProductPricesView.Item_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem_DescNull()
            Me(Me.tableGetProductPricesView.Item_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPosted_PriceNull() As Boolean
            Return Me.IsNull(Me.tableGetProductPricesView.Posted_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPosted_PriceNull()
            Me(Me.tableGetProductPricesView.Posted_PriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetProductPricesViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetProductPricesViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetProductPricesViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetProductPricesViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
