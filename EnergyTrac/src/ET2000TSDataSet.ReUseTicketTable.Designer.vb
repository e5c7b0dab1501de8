Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetReUseTicketDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_locColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_loc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s_lotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns_lot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property detlortaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndetlortax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property legendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlegend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trm_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrm_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ppdappliedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnppdapplied
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property voidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property transmitdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransmitd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pb_keyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpb_key
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sales_tax_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales_tax_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fuel_tax_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfuel_tax_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chrStatusCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrStatusCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chrCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property chrFullTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchrFullType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dblSalesTaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndblSalesTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaxableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxable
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetReUseTicketRow
            Get
                Return CType(Me.Rows(index),GetReUseTicketRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGetReUseTicketRow(ByVal row As GetReUseTicketRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGetReUseTicketRow(ByVal ticket_no As String, ByVal patr_no As String, ByVal tank_no As String, ByVal sdate As Date, ByVal amount As Decimal, ByVal quantity As Decimal, ByVal unit_price As Decimal, ByVal uom As String, ByVal description As String, ByVal tankfull As Decimal, ByVal rec_type As String, ByVal loc_no As String, ByVal pay_type As String, ByVal disc_pu As Decimal, ByVal term_code As String, ByVal sales_acct As String, ByVal item_no As String, ByVal card_no As String, ByVal discdesc1 As String, ByVal discpu1 As Decimal, ByVal discamt1 As Decimal, ByVal discdesc2 As String, ByVal discpu2 As Decimal, ByVal discamt2 As Decimal, ByVal discdesc3 As String, ByVal discpu3 As Decimal, ByVal discamt3 As Decimal, ByVal discavail As Decimal, ByVal s_loc As String, ByVal s_lot As String, ByVal detlortax As String, ByVal legend As String, ByVal trm_desc As String, ByVal ppdapplied As Decimal, ByVal void As Boolean, ByVal transmitd As Boolean, ByVal pb_key As Decimal, ByVal sales_tax_id As String, ByVal fuel_tax_id As String, ByVal chrStatusCode As String, ByVal chrComment As String, ByVal chrFullType As String, ByVal dblSalesTaxRate As Decimal, ByVal CustomerName As String, ByVal Taxable As Boolean) As GetReUseTicketRow
            Dim rowGetReUseTicketRow As GetReUseTicketRow = CType(Me.NewRow,GetReUseTicketRow)
            Dim columnValuesArray() As Object = New Object() {ticket_no, patr_no, tank_no, sdate, amount, quantity, unit_price, uom, description, tankfull, rec_type, loc_no, pay_type, disc_pu, term_code, sales_acct, item_no, card_no, discdesc1, discpu1, discamt1, discdesc2, discpu2, discamt2, discdesc3, discpu3, discamt3, discavail, s_loc, s_lot, detlortax, legend, trm_desc, ppdapplied, void, transmitd, pb_key, sales_tax_id, fuel_tax_id, chrStatusCode, chrComment, chrFullType, dblSalesTaxRate, CustomerName, Taxable}
            rowGetReUseTicketRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetReUseTicketRow)
            Return rowGetReUseTicketRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetReUseTicketDataTable = CType(MyBase.Clone,GetReUseTicketDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetReUseTicketDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnticket_no = MyBase.Columns("ticket_no")
            Me.columnpatr_no = MyBase.Columns("patr_no")
            Me.columntank_no = MyBase.Columns("tank_no")
            Me.columnsdate = MyBase.Columns("sdate")
            Me.columnamount = MyBase.Columns("amount")
            Me.columnquantity = MyBase.Columns("quantity")
            Me.columnunit_price = MyBase.Columns("unit_price")
            Me.columnuom = MyBase.Columns("uom")
            Me.columndescription = MyBase.Columns("description")
            Me.columntankfull = MyBase.Columns("tankfull")
            Me.columnrec_type = MyBase.Columns("rec_type")
            Me.columnloc_no = MyBase.Columns("loc_no")
            Me.columnpay_type = MyBase.Columns("pay_type")
            Me.columndisc_pu = MyBase.Columns("disc_pu")
            Me.columnterm_code = MyBase.Columns("term_code")
            Me.columnsales_acct = MyBase.Columns("sales_acct")
            Me.columnitem_no = MyBase.Columns("item_no")
            Me.columncard_no = MyBase.Columns("card_no")
            Me.columndiscdesc1 = MyBase.Columns("discdesc1")
            Me.columndiscpu1 = MyBase.Columns("discpu1")
            Me.columndiscamt1 = MyBase.Columns("discamt1")
            Me.columndiscdesc2 = MyBase.Columns("discdesc2")
            Me.columndiscpu2 = MyBase.Columns("discpu2")
            Me.columndiscamt2 = MyBase.Columns("discamt2")
            Me.columndiscdesc3 = MyBase.Columns("discdesc3")
            Me.columndiscpu3 = MyBase.Columns("discpu3")
            Me.columndiscamt3 = MyBase.Columns("discamt3")
            Me.columndiscavail = MyBase.Columns("discavail")
            Me.columns_loc = MyBase.Columns("s_loc")
            Me.columns_lot = MyBase.Columns("s_lot")
            Me.columndetlortax = MyBase.Columns("detlortax")
            Me.columnlegend = MyBase.Columns("legend")
            Me.columntrm_desc = MyBase.Columns("trm_desc")
            Me.columnppdapplied = MyBase.Columns("ppdapplied")
            Me.columnvoid = MyBase.Columns("void")
            Me.columntransmitd = MyBase.Columns("transmitd")
            Me.columnpb_key = MyBase.Columns("pb_key")
            Me.columnsales_tax_id = MyBase.Columns("sales_tax_id")
            Me.columnfuel_tax_id = MyBase.Columns("fuel_tax_id")
            Me.columnchrStatusCode = MyBase.Columns("chrStatusCode")
            Me.columnchrComment = MyBase.Columns("chrComment")
            Me.columnchrFullType = MyBase.Columns("chrFullType")
            Me.columndblSalesTaxRate = MyBase.Columns("dblSalesTaxRate")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnTaxable = MyBase.Columns("Taxable")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnticket_no = New Global.System.Data.DataColumn("ticket_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnticket_no)
            Me.columnpatr_no = New Global.System.Data.DataColumn("patr_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpatr_no)
            Me.columntank_no = New Global.System.Data.DataColumn("tank_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntank_no)
            Me.columnsdate = New Global.System.Data.DataColumn("sdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsdate)
            Me.columnamount = New Global.System.Data.DataColumn("amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamount)
            Me.columnquantity = New Global.System.Data.DataColumn("quantity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnquantity)
            Me.columnunit_price = New Global.System.Data.DataColumn("unit_price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnunit_price)
            Me.columnuom = New Global.System.Data.DataColumn("uom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuom)
            Me.columndescription = New Global.System.Data.DataColumn("description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescription)
            Me.columntankfull = New Global.System.Data.DataColumn("tankfull", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntankfull)
            Me.columnrec_type = New Global.System.Data.DataColumn("rec_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrec_type)
            Me.columnloc_no = New Global.System.Data.DataColumn("loc_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloc_no)
            Me.columnpay_type = New Global.System.Data.DataColumn("pay_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpay_type)
            Me.columndisc_pu = New Global.System.Data.DataColumn("disc_pu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisc_pu)
            Me.columnterm_code = New Global.System.Data.DataColumn("term_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterm_code)
            Me.columnsales_acct = New Global.System.Data.DataColumn("sales_acct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsales_acct)
            Me.columnitem_no = New Global.System.Data.DataColumn("item_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem_no)
            Me.columncard_no = New Global.System.Data.DataColumn("card_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncard_no)
            Me.columndiscdesc1 = New Global.System.Data.DataColumn("discdesc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscdesc1)
            Me.columndiscpu1 = New Global.System.Data.DataColumn("discpu1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscpu1)
            Me.columndiscamt1 = New Global.System.Data.DataColumn("discamt1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscamt1)
            Me.columndiscdesc2 = New Global.System.Data.DataColumn("discdesc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscdesc2)
            Me.columndiscpu2 = New Global.System.Data.DataColumn("discpu2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscpu2)
            Me.columndiscamt2 = New Global.System.Data.DataColumn("discamt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscamt2)
            Me.columndiscdesc3 = New Global.System.Data.DataColumn("discdesc3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscdesc3)
            Me.columndiscpu3 = New Global.System.Data.DataColumn("discpu3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscpu3)
            Me.columndiscamt3 = New Global.System.Data.DataColumn("discamt3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscamt3)
            Me.columndiscavail = New Global.System.Data.DataColumn("discavail", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiscavail)
            Me.columns_loc = New Global.System.Data.DataColumn("s_loc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_loc)
            Me.columns_lot = New Global.System.Data.DataColumn("s_lot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns_lot)
            Me.columndetlortax = New Global.System.Data.DataColumn("detlortax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndetlortax)
            Me.columnlegend = New Global.System.Data.DataColumn("legend", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlegend)
            Me.columntrm_desc = New Global.System.Data.DataColumn("trm_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntrm_desc)
            Me.columnppdapplied = New Global.System.Data.DataColumn("ppdapplied", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnppdapplied)
            Me.columnvoid = New Global.System.Data.DataColumn("void", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoid)
            Me.columntransmitd = New Global.System.Data.DataColumn("transmitd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransmitd)
            Me.columnpb_key = New Global.System.Data.DataColumn("pb_key", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpb_key)
            Me.columnsales_tax_id = New Global.System.Data.DataColumn("sales_tax_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsales_tax_id)
            Me.columnfuel_tax_id = New Global.System.Data.DataColumn("fuel_tax_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfuel_tax_id)
            Me.columnchrStatusCode = New Global.System.Data.DataColumn("chrStatusCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrStatusCode)
            Me.columnchrComment = New Global.System.Data.DataColumn("chrComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrComment)
            Me.columnchrFullType = New Global.System.Data.DataColumn("chrFullType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchrFullType)
            Me.columndblSalesTaxRate = New Global.System.Data.DataColumn("dblSalesTaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndblSalesTaxRate)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnTaxable = New Global.System.Data.DataColumn("Taxable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxable)
            Me.columnticket_no.MaxLength = 9
            Me.columnpatr_no.MaxLength = 10
            Me.columntank_no.MaxLength = 4
            Me.columnuom.MaxLength = 10
            Me.columndescription.MaxLength = 30
            Me.columnrec_type.MaxLength = 1
            Me.columnloc_no.MaxLength = 3
            Me.columnpay_type.MaxLength = 1
            Me.columnterm_code.MaxLength = 2
            Me.columnsales_acct.MaxLength = 5
            Me.columnitem_no.MaxLength = 15
            Me.columncard_no.MaxLength = 19
            Me.columndiscdesc1.MaxLength = 35
            Me.columndiscdesc2.MaxLength = 35
            Me.columndiscdesc3.MaxLength = 35
            Me.columns_loc.MaxLength = 3
            Me.columns_lot.MaxLength = 5
            Me.columndetlortax.MaxLength = 1
            Me.columnlegend.MaxLength = 2
            Me.columntrm_desc.MaxLength = 25
            Me.columnsales_tax_id.MaxLength = 5
            Me.columnfuel_tax_id.MaxLength = 2
            Me.columnchrStatusCode.MaxLength = 1
            Me.columnchrComment.MaxLength = 30
            Me.columnchrFullType.MaxLength = 1
            Me.columnCustomerName.ReadOnly = true
            Me.columnCustomerName.MaxLength = 51
            Me.columnTaxable.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGetReUseTicketRow() As GetReUseTicketRow
            Return CType(Me.NewRow,GetReUseTicketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetReUseTicketRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetReUseTicketRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GetReUseTicketRowChanged(Me, New GetReUseTicketRowChangeEvent(CType(e.Row,GetReUseTicketRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GetReUseTicketRowChanging(Me, New GetReUseTicketRowChangeEvent(CType(e.Row,GetReUseTicketRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GetReUseTicketRowDeleted(Me, New GetReUseTicketRowChangeEvent(CType(e.Row,GetReUseTicketRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GetReUseTicketRowDeleting(Me, New GetReUseTicketRowChangeEvent(CType(e.Row,GetReUseTicketRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGetReUseTicketRow(ByVal row As GetReUseTicketRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
