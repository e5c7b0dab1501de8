Partial Public Class ET2000TSDataSetDaily
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetSalesJournalGalPrintDetailXrDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetSalesJournalGalPrintDetailXrRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DailyLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDailyLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MtoDSummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoDSummary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property salesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property bookingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbooking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TransferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransfer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flushColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflush
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MtdTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtdTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property salestotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsalestotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property booktotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbooktotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property transfertotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransfertotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property flushtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflushtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MtdFuelTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtdFuelTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nonsalestotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonsalestotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nonbooktotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonbooktotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nontransferstotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnontransferstotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nonflushtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonflushtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MtdmisctotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtdmisctotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpenInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenInv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalReturnedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalReturned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalTransfersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTransfers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalAccountForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAccountFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmountLoadedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountLoaded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BalEndOfDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalEndOfDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualInventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualInventory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OverShortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverShort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DailyLG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDailyLG1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetSalesJournalGalPrintDetailXrRow
            Get
                Return CType(Me.Rows(index),GetSalesJournalGalPrintDetailXrRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetSalesJournalGalPrintDetailXrRowChanging As GetSalesJournalGalPrintDetailXrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetSalesJournalGalPrintDetailXrRowChanged As GetSalesJournalGalPrintDetailXrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetSalesJournalGalPrintDetailXrRowDeleting As GetSalesJournalGalPrintDetailXrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetSalesJournalGalPrintDetailXrRowDeleted As GetSalesJournalGalPrintDetailXrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGetSalesJournalGalPrintDetailXrRow(ByVal row As GetSalesJournalGalPrintDetailXrRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGetSalesJournalGalPrintDetailXrRow( _
                    ByVal intKey As Integer,  _
                    ByVal CoopName As String,  _
                    ByVal CoopAddr1 As String,  _
                    ByVal CoopAddr2 As String,  _
                    ByVal BillingDate As Date,  _
                    ByVal BillingTime As String,  _
                    ByVal Driver As String,  _
                    ByVal DetailLine As String,  _
                    ByVal Title As String,  _
                    ByVal Item As String,  _
                    ByVal Item_Desc As String,  _
                    ByVal BalYesterday As Decimal,  _
                    ByVal Returned As String,  _
                    ByVal Loaded As String,  _
                    ByVal AccountFor As String,  _
                    ByVal DailyLG As String,  _
                    ByVal MtoDSummary As String,  _
                    ByVal ItemId As String,  _
                    ByVal Description As String,  _
                    ByVal sales As Decimal,  _
                    ByVal booking As Decimal,  _
                    ByVal Transfer As Decimal,  _
                    ByVal flush As Decimal,  _
                    ByVal TotalTo As String,  _
                    ByVal MtdTotal As Decimal,  _
                    ByVal salestotal As Decimal,  _
                    ByVal booktotal As Decimal,  _
                    ByVal transfertotal As Decimal,  _
                    ByVal flushtotal As Decimal,  _
                    ByVal MtdFuelTotal As Decimal,  _
                    ByVal nonsalestotal As Decimal,  _
                    ByVal nonbooktotal As Decimal,  _
                    ByVal nontransferstotal As Decimal,  _
                    ByVal nonflushtotal As Decimal,  _
                    ByVal Mtdmisctotal As Decimal,  _
                    ByVal OpenInv As String,  _
                    ByVal TotalReturned As Decimal,  _
                    ByVal TotalSales As Decimal,  _
                    ByVal TotalTransfers As Decimal,  _
                    ByVal TotalAccountFor As Decimal,  _
                    ByVal AmountLoaded As Decimal,  _
                    ByVal BalEndOfDay As Decimal,  _
                    ByVal ActualInventory As Decimal,  _
                    ByVal OverShort As Decimal,  _
                    ByVal DailyLG1 As Decimal) As GetSalesJournalGalPrintDetailXrRow
            Dim rowGetSalesJournalGalPrintDetailXrRow As GetSalesJournalGalPrintDetailXrRow = CType(Me.NewRow,GetSalesJournalGalPrintDetailXrRow)
            Dim columnValuesArray() As Object = New Object() {intKey, CoopName, CoopAddr1, CoopAddr2, BillingDate, BillingTime, Driver, DetailLine, Title, Item, Item_Desc, BalYesterday, Returned, Loaded, AccountFor, DailyLG, MtoDSummary, ItemId, Description, sales, booking, Transfer, flush, TotalTo, MtdTotal, salestotal, booktotal, transfertotal, flushtotal, MtdFuelTotal, nonsalestotal, nonbooktotal, nontransferstotal, nonflushtotal, Mtdmisctotal, OpenInv, TotalReturned, TotalSales, TotalTransfers, TotalAccountFor, AmountLoaded, BalEndOfDay, ActualInventory, OverShort, DailyLG1}
            rowGetSalesJournalGalPrintDetailXrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetSalesJournalGalPrintDetailXrRow)
            Return rowGetSalesJournalGalPrintDetailXrRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetSalesJournalGalPrintDetailXrDataTable = CType(MyBase.Clone,GetSalesJournalGalPrintDetailXrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetSalesJournalGalPrintDetailXrDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnintKey = MyBase.Columns("intKey")
            Me.columnCoopName = MyBase.Columns("CoopName")
            Me.columnCoopAddr1 = MyBase.Columns("CoopAddr1")
            Me.columnCoopAddr2 = MyBase.Columns("CoopAddr2")
            Me.columnBillingDate = MyBase.Columns("BillingDate")
            Me.columnBillingTime = MyBase.Columns("BillingTime")
            Me.columnDriver = MyBase.Columns("Driver")
            Me.columnDetailLine = MyBase.Columns("DetailLine")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnItem = MyBase.Columns("Item")
            Me.columnItem_Desc = MyBase.Columns("Item Desc")
            Me.columnBalYesterday = MyBase.Columns("BalYesterday")
            Me.columnReturned = MyBase.Columns("Returned")
            Me.columnLoaded = MyBase.Columns("Loaded")
            Me.columnAccountFor = MyBase.Columns("AccountFor")
            Me.columnDailyLG = MyBase.Columns("DailyLG")
            Me.columnMtoDSummary = MyBase.Columns("MtoDSummary")
            Me.columnItemId = MyBase.Columns("ItemId")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnsales = MyBase.Columns("sales")
            Me.columnbooking = MyBase.Columns("booking")
            Me.columnTransfer = MyBase.Columns("Transfer")
            Me.columnflush = MyBase.Columns("flush")
            Me.columnTotalTo = MyBase.Columns("TotalTo")
            Me.columnMtdTotal = MyBase.Columns("MtdTotal")
            Me.columnsalestotal = MyBase.Columns("salestotal")
            Me.columnbooktotal = MyBase.Columns("booktotal")
            Me.columntransfertotal = MyBase.Columns("transfertotal")
            Me.columnflushtotal = MyBase.Columns("flushtotal")
            Me.columnMtdFuelTotal = MyBase.Columns("MtdFuelTotal")
            Me.columnnonsalestotal = MyBase.Columns("nonsalestotal")
            Me.columnnonbooktotal = MyBase.Columns("nonbooktotal")
            Me.columnnontransferstotal = MyBase.Columns("nontransferstotal")
            Me.columnnonflushtotal = MyBase.Columns("nonflushtotal")
            Me.columnMtdmisctotal = MyBase.Columns("Mtdmisctotal")
            Me.columnOpenInv = MyBase.Columns("OpenInv")
            Me.columnTotalReturned = MyBase.Columns("TotalReturned")
            Me.columnTotalSales = MyBase.Columns("TotalSales")
            Me.columnTotalTransfers = MyBase.Columns("TotalTransfers")
            Me.columnTotalAccountFor = MyBase.Columns("TotalAccountFor")
            Me.columnAmountLoaded = MyBase.Columns("AmountLoaded")
            Me.columnBalEndOfDay = MyBase.Columns("BalEndOfDay")
            Me.columnActualInventory = MyBase.Columns("ActualInventory")
            Me.columnOverShort = MyBase.Columns("OverShort")
            Me.columnDailyLG1 = MyBase.Columns("DailyLG1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnintKey = New Global.System.Data.DataColumn("intKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintKey)
            Me.columnCoopName = New Global.System.Data.DataColumn("CoopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopName)
            Me.columnCoopAddr1 = New Global.System.Data.DataColumn("CoopAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopAddr1)
            Me.columnCoopAddr2 = New Global.System.Data.DataColumn("CoopAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopAddr2)
            Me.columnBillingDate = New Global.System.Data.DataColumn("BillingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingDate)
            Me.columnBillingTime = New Global.System.Data.DataColumn("BillingTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTime)
            Me.columnDriver = New Global.System.Data.DataColumn("Driver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriver)
            Me.columnDetailLine = New Global.System.Data.DataColumn("DetailLine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailLine)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnItem = New Global.System.Data.DataColumn("Item", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnItem.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Item")
            Me.columnItem.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ItemColumn")
            Me.columnItem.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnItem")
            Me.columnItem.ExtendedProperties.Add("Generator_UserColumnName", "Item")
            MyBase.Columns.Add(Me.columnItem)
            Me.columnItem_Desc = New Global.System.Data.DataColumn("Item Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem_Desc)
            Me.columnBalYesterday = New Global.System.Data.DataColumn("BalYesterday", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalYesterday)
            Me.columnReturned = New Global.System.Data.DataColumn("Returned", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturned)
            Me.columnLoaded = New Global.System.Data.DataColumn("Loaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoaded)
            Me.columnAccountFor = New Global.System.Data.DataColumn("AccountFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountFor)
            Me.columnDailyLG = New Global.System.Data.DataColumn("DailyLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDailyLG)
            Me.columnMtoDSummary = New Global.System.Data.DataColumn("MtoDSummary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtoDSummary)
            Me.columnItemId = New Global.System.Data.DataColumn("ItemId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemId)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnsales = New Global.System.Data.DataColumn("sales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsales)
            Me.columnbooking = New Global.System.Data.DataColumn("booking", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbooking)
            Me.columnTransfer = New Global.System.Data.DataColumn("Transfer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransfer)
            Me.columnflush = New Global.System.Data.DataColumn("flush", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflush)
            Me.columnTotalTo = New Global.System.Data.DataColumn("TotalTo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalTo)
            Me.columnMtdTotal = New Global.System.Data.DataColumn("MtdTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtdTotal)
            Me.columnsalestotal = New Global.System.Data.DataColumn("salestotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsalestotal)
            Me.columnbooktotal = New Global.System.Data.DataColumn("booktotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbooktotal)
            Me.columntransfertotal = New Global.System.Data.DataColumn("transfertotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransfertotal)
            Me.columnflushtotal = New Global.System.Data.DataColumn("flushtotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnflushtotal)
            Me.columnMtdFuelTotal = New Global.System.Data.DataColumn("MtdFuelTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtdFuelTotal)
            Me.columnnonsalestotal = New Global.System.Data.DataColumn("nonsalestotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonsalestotal)
            Me.columnnonbooktotal = New Global.System.Data.DataColumn("nonbooktotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonbooktotal)
            Me.columnnontransferstotal = New Global.System.Data.DataColumn("nontransferstotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnontransferstotal)
            Me.columnnonflushtotal = New Global.System.Data.DataColumn("nonflushtotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnonflushtotal)
            Me.columnMtdmisctotal = New Global.System.Data.DataColumn("Mtdmisctotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtdmisctotal)
            Me.columnOpenInv = New Global.System.Data.DataColumn("OpenInv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenInv)
            Me.columnTotalReturned = New Global.System.Data.DataColumn("TotalReturned", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalReturned)
            Me.columnTotalSales = New Global.System.Data.DataColumn("TotalSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSales)
            Me.columnTotalTransfers = New Global.System.Data.DataColumn("TotalTransfers", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalTransfers)
            Me.columnTotalAccountFor = New Global.System.Data.DataColumn("TotalAccountFor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAccountFor)
            Me.columnAmountLoaded = New Global.System.Data.DataColumn("AmountLoaded", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountLoaded)
            Me.columnBalEndOfDay = New Global.System.Data.DataColumn("BalEndOfDay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalEndOfDay)
            Me.columnActualInventory = New Global.System.Data.DataColumn("ActualInventory", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualInventory)
            Me.columnOverShort = New Global.System.Data.DataColumn("OverShort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverShort)
            Me.columnDailyLG1 = New Global.System.Data.DataColumn("DailyLG1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDailyLG1)
            Me.columnCoopName.MaxLength = 35
            Me.columnCoopAddr1.MaxLength = 35
            Me.columnCoopAddr2.MaxLength = 35
            Me.columnBillingTime.MaxLength = 5
            Me.columnDriver.MaxLength = 40
            Me.columnDetailLine.MaxLength = 200
            Me.columnTitle.MaxLength = 200
            Me.columnItem.MaxLength = 200
            Me.columnItem_Desc.MaxLength = 200
            Me.columnReturned.MaxLength = 200
            Me.columnLoaded.MaxLength = 200
            Me.columnAccountFor.MaxLength = 200
            Me.columnDailyLG.MaxLength = 200
            Me.columnMtoDSummary.MaxLength = 200
            Me.columnItemId.MaxLength = 200
            Me.columnDescription.MaxLength = 200
            Me.columnTotalTo.MaxLength = 200
            Me.columnOpenInv.MaxLength = 200
            Me.columnDailyLG1.Caption = "DailyLG"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGetSalesJournalGalPrintDetailXrRow() As GetSalesJournalGalPrintDetailXrRow
            Return CType(Me.NewRow,GetSalesJournalGalPrintDetailXrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetSalesJournalGalPrintDetailXrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetSalesJournalGalPrintDetailXrRow)
        End Function
        
    End Class
    
End Class
