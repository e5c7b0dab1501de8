Partial Public Class ET2000TSDataSetDaily
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetSalesJournalSalesGridDetailXtraReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetSalesJournalSalesGridDetailXtraReportRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Item6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Item7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Item8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Item9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemDesc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDesc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemDesc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDesc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemDesc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDesc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemDesc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDesc4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemDesc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDesc5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemDesc6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDesc6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemDesc7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDesc7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemDesc8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDesc8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ItemDesc9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDesc9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetSalesJournalSalesGridDetailXtraReportRow
            Get
                Return CType(Me.Rows(index),GetSalesJournalSalesGridDetailXtraReportRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGetSalesJournalSalesGridDetailXtraReportRow(ByVal row As GetSalesJournalSalesGridDetailXtraReportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGetSalesJournalSalesGridDetailXtraReportRow( _
                    ByVal intKey As Integer,  _
                    ByVal CoopName As String,  _
                    ByVal CoopAddr1 As String,  _
                    ByVal CoopAddr2 As String,  _
                    ByVal BillingDate As Date,  _
                    ByVal BillingTime As String,  _
                    ByVal Driver As String,  _
                    ByVal DetailLine As String,  _
                    ByVal BalYesterday As Decimal,  _
                    ByVal TotalReturned As Decimal,  _
                    ByVal TotalSales As Decimal,  _
                    ByVal TotalTransfers As Decimal,  _
                    ByVal TotalAccountFor As Decimal,  _
                    ByVal AmountLoaded As Decimal,  _
                    ByVal BalEndOfDay As Decimal,  _
                    ByVal ActualInventory As Decimal,  _
                    ByVal OverShort As Decimal,  _
                    ByVal Customer As String,  _
                    ByVal Charge As String,  _
                    ByVal Cash As String,  _
                    ByVal Item1 As String,  _
                    ByVal Item2 As String,  _
                    ByVal Item3 As String,  _
                    ByVal Item4 As String,  _
                    ByVal Item5 As String,  _
                    ByVal Item6 As String,  _
                    ByVal Item7 As String,  _
                    ByVal Item8 As String,  _
                    ByVal Item9 As String,  _
                    ByVal ItemDesc1 As String,  _
                    ByVal ItemDesc2 As String,  _
                    ByVal ItemDesc3 As String,  _
                    ByVal ItemDesc4 As String,  _
                    ByVal ItemDesc5 As String,  _
                    ByVal ItemDesc6 As String,  _
                    ByVal ItemDesc7 As String,  _
                    ByVal ItemDesc8 As String,  _
                    ByVal ItemDesc9 As String) As GetSalesJournalSalesGridDetailXtraReportRow
            Dim rowGetSalesJournalSalesGridDetailXtraReportRow As GetSalesJournalSalesGridDetailXtraReportRow = CType(Me.NewRow,GetSalesJournalSalesGridDetailXtraReportRow)
            Dim columnValuesArray() As Object = New Object() {intKey, CoopName, CoopAddr1, CoopAddr2, BillingDate, BillingTime, Driver, DetailLine, BalYesterday, TotalReturned, TotalSales, TotalTransfers, TotalAccountFor, AmountLoaded, BalEndOfDay, ActualInventory, OverShort, Customer, Charge, Cash, Item1, Item2, Item3, Item4, Item5, Item6, Item7, Item8, Item9, ItemDesc1, ItemDesc2, ItemDesc3, ItemDesc4, ItemDesc5, ItemDesc6, ItemDesc7, ItemDesc8, ItemDesc9}
            rowGetSalesJournalSalesGridDetailXtraReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetSalesJournalSalesGridDetailXtraReportRow)
            Return rowGetSalesJournalSalesGridDetailXtraReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetSalesJournalSalesGridDetailXtraReportDataTable = CType(MyBase.Clone,GetSalesJournalSalesGridDetailXtraReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetSalesJournalSalesGridDetailXtraReportDataTable()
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
            Me.columnBalYesterday = MyBase.Columns("BalYesterday")
            Me.columnTotalReturned = MyBase.Columns("TotalReturned")
            Me.columnTotalSales = MyBase.Columns("TotalSales")
            Me.columnTotalTransfers = MyBase.Columns("TotalTransfers")
            Me.columnTotalAccountFor = MyBase.Columns("TotalAccountFor")
            Me.columnAmountLoaded = MyBase.Columns("AmountLoaded")
            Me.columnBalEndOfDay = MyBase.Columns("BalEndOfDay")
            Me.columnActualInventory = MyBase.Columns("ActualInventory")
            Me.columnOverShort = MyBase.Columns("OverShort")
            Me.columnCustomer = MyBase.Columns("Customer")
            Me.columnCharge = MyBase.Columns("Charge")
            Me.columnCash = MyBase.Columns("Cash")
            Me.columnItem1 = MyBase.Columns("Item1")
            Me.columnItem2 = MyBase.Columns("Item2")
            Me.columnItem3 = MyBase.Columns("Item3")
            Me.columnItem4 = MyBase.Columns("Item4")
            Me.columnItem5 = MyBase.Columns("Item5")
            Me.columnItem6 = MyBase.Columns("Item6")
            Me.columnItem7 = MyBase.Columns("Item7")
            Me.columnItem8 = MyBase.Columns("Item8")
            Me.columnItem9 = MyBase.Columns("Item9")
            Me.columnItemDesc1 = MyBase.Columns("ItemDesc1")
            Me.columnItemDesc2 = MyBase.Columns("ItemDesc2")
            Me.columnItemDesc3 = MyBase.Columns("ItemDesc3")
            Me.columnItemDesc4 = MyBase.Columns("ItemDesc4")
            Me.columnItemDesc5 = MyBase.Columns("ItemDesc5")
            Me.columnItemDesc6 = MyBase.Columns("ItemDesc6")
            Me.columnItemDesc7 = MyBase.Columns("ItemDesc7")
            Me.columnItemDesc8 = MyBase.Columns("ItemDesc8")
            Me.columnItemDesc9 = MyBase.Columns("ItemDesc9")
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
            Me.columnBalYesterday = New Global.System.Data.DataColumn("BalYesterday", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalYesterday)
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
            Me.columnCustomer = New Global.System.Data.DataColumn("Customer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomer)
            Me.columnCharge = New Global.System.Data.DataColumn("Charge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharge)
            Me.columnCash = New Global.System.Data.DataColumn("Cash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnItem1 = New Global.System.Data.DataColumn("Item1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem1)
            Me.columnItem2 = New Global.System.Data.DataColumn("Item2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem2)
            Me.columnItem3 = New Global.System.Data.DataColumn("Item3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem3)
            Me.columnItem4 = New Global.System.Data.DataColumn("Item4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem4)
            Me.columnItem5 = New Global.System.Data.DataColumn("Item5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem5)
            Me.columnItem6 = New Global.System.Data.DataColumn("Item6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem6)
            Me.columnItem7 = New Global.System.Data.DataColumn("Item7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem7)
            Me.columnItem8 = New Global.System.Data.DataColumn("Item8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem8)
            Me.columnItem9 = New Global.System.Data.DataColumn("Item9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem9)
            Me.columnItemDesc1 = New Global.System.Data.DataColumn("ItemDesc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDesc1)
            Me.columnItemDesc2 = New Global.System.Data.DataColumn("ItemDesc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDesc2)
            Me.columnItemDesc3 = New Global.System.Data.DataColumn("ItemDesc3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDesc3)
            Me.columnItemDesc4 = New Global.System.Data.DataColumn("ItemDesc4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDesc4)
            Me.columnItemDesc5 = New Global.System.Data.DataColumn("ItemDesc5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDesc5)
            Me.columnItemDesc6 = New Global.System.Data.DataColumn("ItemDesc6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDesc6)
            Me.columnItemDesc7 = New Global.System.Data.DataColumn("ItemDesc7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDesc7)
            Me.columnItemDesc8 = New Global.System.Data.DataColumn("ItemDesc8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDesc8)
            Me.columnItemDesc9 = New Global.System.Data.DataColumn("ItemDesc9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDesc9)
            Me.columnCoopName.MaxLength = 35
            Me.columnCoopAddr1.MaxLength = 35
            Me.columnCoopAddr2.MaxLength = 35
            Me.columnBillingTime.MaxLength = 5
            Me.columnDriver.MaxLength = 40
            Me.columnDetailLine.MaxLength = 200
            Me.columnCustomer.MaxLength = 35
            Me.columnCharge.MaxLength = 14
            Me.columnCash.MaxLength = 14
            Me.columnItem1.MaxLength = 20
            Me.columnItem2.MaxLength = 20
            Me.columnItem3.MaxLength = 20
            Me.columnItem4.MaxLength = 20
            Me.columnItem5.MaxLength = 20
            Me.columnItem6.MaxLength = 20
            Me.columnItem7.MaxLength = 20
            Me.columnItem8.MaxLength = 20
            Me.columnItem9.MaxLength = 20
            Me.columnItemDesc1.MaxLength = 50
            Me.columnItemDesc2.MaxLength = 50
            Me.columnItemDesc3.MaxLength = 50
            Me.columnItemDesc4.MaxLength = 50
            Me.columnItemDesc5.MaxLength = 50
            Me.columnItemDesc6.MaxLength = 50
            Me.columnItemDesc7.MaxLength = 50
            Me.columnItemDesc8.MaxLength = 50
            Me.columnItemDesc9.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGetSalesJournalSalesGridDetailXtraReportRow() As GetSalesJournalSalesGridDetailXtraReportRow
            Return CType(Me.NewRow,GetSalesJournalSalesGridDetailXtraReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetSalesJournalSalesGridDetailXtraReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetSalesJournalSalesGridDetailXtraReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GetSalesJournalSalesGridDetailXtraReportRowChanged(Me, New GetSalesJournalSalesGridDetailXtraReportRowChangeEvent(CType(e.Row,GetSalesJournalSalesGridDetailXtraReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GetSalesJournalSalesGridDetailXtraReportRowChanging(Me, New GetSalesJournalSalesGridDetailXtraReportRowChangeEvent(CType(e.Row,GetSalesJournalSalesGridDetailXtraReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GetSalesJournalSalesGridDetailXtraReportRowDeleted(Me, New GetSalesJournalSalesGridDetailXtraReportRowChangeEvent(CType(e.Row,GetSalesJournalSalesGridDetailXtraReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GetSalesJournalSalesGridDetailXtraReportRowDeleting(Me, New GetSalesJournalSalesGridDetailXtraReportRowChangeEvent(CType(e.Row,GetSalesJournalSalesGridDetailXtraReportRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGetSalesJournalSalesGridDetailXtraReportRow(ByVal row As GetSalesJournalSalesGridDetailXtraReportRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
