Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSetDaily
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetInvoicePrintDetailXRDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetInvoicePrintDetailXRRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetInvoicePrintDetailXRRowDeleting As GetInvoicePrintDetailXRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetInvoicePrintDetailXRRowDeleted As GetInvoicePrintDetailXRRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGetInvoicePrintDetailXRRow(ByVal row As GetInvoicePrintDetailXRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGetInvoicePrintDetailXRRow( _
                    ByVal CoopName As String,  _
                    ByVal CoopAddr1 As String,  _
                    ByVal CoopAddr2 As String,  _
                    ByVal TicketNo As String,  _
                    ByVal BillingDate As String,  _
                    ByVal BillingTime As String,  _
                    ByVal Driver As String,  _
                    ByVal CustomerID As String,  _
                    ByVal CustomerName As String,  _
                    ByVal CustomerAddr1 As String,  _
                    ByVal CustomerCityStZip As String,  _
                    ByVal InvoiceSubTotal As Decimal,  _
                    ByVal SalesTaxOn As String,  _
                    ByVal SalesTax As String,  _
                    ByVal InvoiceTotal As String,  _
                    ByVal ItemID As String,  _
                    ByVal DetailLine As String,  _
                    ByVal TicketMessage As String,  _
                    ByVal TicketComment As String,  _
                    ByVal intKey As Integer,  _
                    ByVal CustomerAddr2 As String,  _
                    ByVal Term As String,  _
                    ByVal Terms_Description As String,  _
                    ByVal _Item__ As String,  _
                    ByVal Description As String,  _
                    ByVal Legend As String,  _
                    ByVal Quantity As String,  _
                    ByVal Unit_Price As String,  _
                    ByVal Item_Total As String,  _
                    ByVal _Tank__ As String,  _
                    ByVal __Full_Gal As String,  _
                    ByVal ItemMessage As String,  _
                    ByVal MeterStamp1 As String,  _
                    ByVal MeterStamp11 As String,  _
                    ByVal MeterStamp2 As String,  _
                    ByVal MeterStamp21 As String) As GetInvoicePrintDetailXRRow
            Dim rowGetInvoicePrintDetailXRRow As GetInvoicePrintDetailXRRow = CType(Me.NewRow,GetInvoicePrintDetailXRRow)
            Dim columnValuesArray() As Object = New Object() {CoopName, CoopAddr1, CoopAddr2, TicketNo, BillingDate, BillingTime, Driver, CustomerID, CustomerName, CustomerAddr1, CustomerCityStZip, InvoiceSubTotal, SalesTaxOn, SalesTax, InvoiceTotal, ItemID, DetailLine, TicketMessage, TicketComment, intKey, CustomerAddr2, Term, Terms_Description, _Item__, Description, Legend, Quantity, Unit_Price, Item_Total, _Tank__, __Full_Gal, ItemMessage, MeterStamp1, MeterStamp11, MeterStamp2, MeterStamp21}
            rowGetInvoicePrintDetailXRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetInvoicePrintDetailXRRow)
            Return rowGetInvoicePrintDetailXRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetInvoicePrintDetailXRDataTable = CType(MyBase.Clone,GetInvoicePrintDetailXRDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetInvoicePrintDetailXRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCoopName = MyBase.Columns("CoopName")
            Me.columnCoopAddr1 = MyBase.Columns("CoopAddr1")
            Me.columnCoopAddr2 = MyBase.Columns("CoopAddr2")
            Me.columnTicketNo = MyBase.Columns("TicketNo")
            Me.columnBillingDate = MyBase.Columns("BillingDate")
            Me.columnBillingTime = MyBase.Columns("BillingTime")
            Me.columnDriver = MyBase.Columns("Driver")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnCustomerAddr1 = MyBase.Columns("CustomerAddr1")
            Me.columnCustomerCityStZip = MyBase.Columns("CustomerCityStZip")
            Me.columnInvoiceSubTotal = MyBase.Columns("InvoiceSubTotal")
            Me.columnSalesTaxOn = MyBase.Columns("SalesTaxOn")
            Me.columnSalesTax = MyBase.Columns("SalesTax")
            Me.columnInvoiceTotal = MyBase.Columns("InvoiceTotal")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnDetailLine = MyBase.Columns("DetailLine")
            Me.columnTicketMessage = MyBase.Columns("TicketMessage")
            Me.columnTicketComment = MyBase.Columns("TicketComment")
            Me.columnintKey = MyBase.Columns("intKey")
            Me.columnCustomerAddr2 = MyBase.Columns("CustomerAddr2")
            Me.columnTerm = MyBase.Columns("Term")
            Me.columnTerms_Description = MyBase.Columns("Terms Description")
            Me._columnItem__ = MyBase.Columns("Item #")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnLegend = MyBase.Columns("Legend")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnUnit_Price = MyBase.Columns("Unit Price")
            Me.columnItem_Total = MyBase.Columns("Item Total")
            Me._columnTank__ = MyBase.Columns("Tank #")
            Me._column_Full_Gal = MyBase.Columns("%Full/Gal")
            Me.columnItemMessage = MyBase.Columns("ItemMessage")
            Me.columnMeterStamp1 = MyBase.Columns("MeterStamp1")
            Me.columnMeterStamp11 = MyBase.Columns("MeterStamp11")
            Me.columnMeterStamp2 = MyBase.Columns("MeterStamp2")
            Me.columnMeterStamp21 = MyBase.Columns("MeterStamp21")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCoopName = New Global.System.Data.DataColumn("CoopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopName)
            Me.columnCoopAddr1 = New Global.System.Data.DataColumn("CoopAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopAddr1)
            Me.columnCoopAddr2 = New Global.System.Data.DataColumn("CoopAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopAddr2)
            Me.columnTicketNo = New Global.System.Data.DataColumn("TicketNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketNo)
            Me.columnBillingDate = New Global.System.Data.DataColumn("BillingDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingDate)
            Me.columnBillingTime = New Global.System.Data.DataColumn("BillingTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTime)
            Me.columnDriver = New Global.System.Data.DataColumn("Driver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriver)
            Me.columnCustomerID = New Global.System.Data.DataColumn("CustomerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerID)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnCustomerAddr1 = New Global.System.Data.DataColumn("CustomerAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerAddr1)
            Me.columnCustomerCityStZip = New Global.System.Data.DataColumn("CustomerCityStZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerCityStZip)
            Me.columnInvoiceSubTotal = New Global.System.Data.DataColumn("InvoiceSubTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceSubTotal)
            Me.columnSalesTaxOn = New Global.System.Data.DataColumn("SalesTaxOn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTaxOn)
            Me.columnSalesTax = New Global.System.Data.DataColumn("SalesTax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalesTax)
            Me.columnInvoiceTotal = New Global.System.Data.DataColumn("InvoiceTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceTotal)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnDetailLine = New Global.System.Data.DataColumn("DetailLine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailLine)
            Me.columnTicketMessage = New Global.System.Data.DataColumn("TicketMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketMessage)
            Me.columnTicketComment = New Global.System.Data.DataColumn("TicketComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketComment)
            Me.columnintKey = New Global.System.Data.DataColumn("intKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnintKey)
            Me.columnCustomerAddr2 = New Global.System.Data.DataColumn("CustomerAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerAddr2)
            Me.columnTerm = New Global.System.Data.DataColumn("Term", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerm)
            Me.columnTerms_Description = New Global.System.Data.DataColumn("Terms Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerms_Description)
            Me._columnItem__ = New Global.System.Data.DataColumn("Item #", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnItem__.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnItem__")
            Me._columnItem__.ExtendedProperties.Add("Generator_UserColumnName", "Item #")
            MyBase.Columns.Add(Me._columnItem__)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnLegend = New Global.System.Data.DataColumn("Legend", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLegend)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnUnit_Price = New Global.System.Data.DataColumn("Unit Price", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit_Price)
            Me.columnItem_Total = New Global.System.Data.DataColumn("Item Total", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItem_Total)
            Me._columnTank__ = New Global.System.Data.DataColumn("Tank #", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTank__.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTank__")
            Me._columnTank__.ExtendedProperties.Add("Generator_UserColumnName", "Tank #")
            MyBase.Columns.Add(Me._columnTank__)
            Me._column_Full_Gal = New Global.System.Data.DataColumn("%Full/Gal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column_Full_Gal.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_Full_Gal")
            Me._column_Full_Gal.ExtendedProperties.Add("Generator_UserColumnName", "%Full/Gal")
            MyBase.Columns.Add(Me._column_Full_Gal)
            Me.columnItemMessage = New Global.System.Data.DataColumn("ItemMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemMessage)
            Me.columnMeterStamp1 = New Global.System.Data.DataColumn("MeterStamp1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterStamp1)
            Me.columnMeterStamp11 = New Global.System.Data.DataColumn("MeterStamp11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterStamp11)
            Me.columnMeterStamp2 = New Global.System.Data.DataColumn("MeterStamp2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterStamp2)
            Me.columnMeterStamp21 = New Global.System.Data.DataColumn("MeterStamp21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterStamp21)
            Me.columnCoopName.ReadOnly = true
            Me.columnCoopName.MaxLength = 35
            Me.columnCoopAddr1.ReadOnly = true
            Me.columnCoopAddr1.MaxLength = 35
            Me.columnCoopAddr2.ReadOnly = true
            Me.columnCoopAddr2.MaxLength = 35
            Me.columnTicketNo.ReadOnly = true
            Me.columnTicketNo.MaxLength = 35
            Me.columnBillingDate.ReadOnly = true
            Me.columnBillingDate.MaxLength = 40
            Me.columnBillingTime.ReadOnly = true
            Me.columnBillingTime.MaxLength = 5
            Me.columnDriver.ReadOnly = true
            Me.columnDriver.MaxLength = 40
            Me.columnCustomerID.ReadOnly = true
            Me.columnCustomerID.MaxLength = 10
            Me.columnCustomerName.ReadOnly = true
            Me.columnCustomerName.MaxLength = 55
            Me.columnCustomerAddr1.ReadOnly = true
            Me.columnCustomerAddr1.MaxLength = 30
            Me.columnCustomerCityStZip.ReadOnly = true
            Me.columnCustomerCityStZip.MaxLength = 40
            Me.columnSalesTaxOn.ReadOnly = true
            Me.columnSalesTaxOn.MaxLength = 41
            Me.columnSalesTax.ReadOnly = true
            Me.columnSalesTax.MaxLength = 41
            Me.columnInvoiceTotal.ReadOnly = true
            Me.columnInvoiceTotal.MaxLength = 41
            Me.columnItemID.ReadOnly = true
            Me.columnItemID.MaxLength = 15
            Me.columnDetailLine.ReadOnly = true
            Me.columnDetailLine.MaxLength = 200
            Me.columnTicketMessage.ReadOnly = true
            Me.columnTicketMessage.MaxLength = 400
            Me.columnTicketComment.ReadOnly = true
            Me.columnTicketComment.MaxLength = 240
            Me.columnCustomerAddr2.MaxLength = 30
            Me.columnTerm.ReadOnly = true
            Me.columnTerm.MaxLength = 150
            Me.columnTerms_Description.ReadOnly = true
            Me.columnTerms_Description.MaxLength = 50
            Me._columnItem__.ReadOnly = true
            Me._columnItem__.MaxLength = 250
            Me.columnDescription.ReadOnly = true
            Me.columnDescription.MaxLength = 100
            Me.columnLegend.ReadOnly = true
            Me.columnLegend.MaxLength = 50
            Me.columnQuantity.ReadOnly = true
            Me.columnQuantity.MaxLength = 50
            Me.columnUnit_Price.ReadOnly = true
            Me.columnUnit_Price.MaxLength = 20
            Me.columnItem_Total.ReadOnly = true
            Me.columnItem_Total.MaxLength = 20
            Me._columnTank__.ReadOnly = true
            Me._columnTank__.MaxLength = 50
            Me._column_Full_Gal.ReadOnly = true
            Me._column_Full_Gal.MaxLength = 50
            Me.columnItemMessage.ReadOnly = true
            Me.columnItemMessage.MaxLength = 200
            Me.columnMeterStamp1.ReadOnly = true
            Me.columnMeterStamp1.MaxLength = 500
            Me.columnMeterStamp11.ReadOnly = true
            Me.columnMeterStamp11.MaxLength = 500
            Me.columnMeterStamp2.ReadOnly = true
            Me.columnMeterStamp2.MaxLength = 500
            Me.columnMeterStamp21.ReadOnly = true
            Me.columnMeterStamp21.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGetInvoicePrintDetailXRRow() As GetInvoicePrintDetailXRRow
            Return CType(Me.NewRow,GetInvoicePrintDetailXRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetInvoicePrintDetailXRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetInvoicePrintDetailXRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GetInvoicePrintDetailXRRowChanged(Me, New GetInvoicePrintDetailXRRowChangeEvent(CType(e.Row,GetInvoicePrintDetailXRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GetInvoicePrintDetailXRRowChanging(Me, New GetInvoicePrintDetailXRRowChangeEvent(CType(e.Row,GetInvoicePrintDetailXRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GetInvoicePrintDetailXRRowDeleted(Me, New GetInvoicePrintDetailXRRowChangeEvent(CType(e.Row,GetInvoicePrintDetailXRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GetInvoicePrintDetailXRRowDeleting(Me, New GetInvoicePrintDetailXRRowChangeEvent(CType(e.Row,GetInvoicePrintDetailXRRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGetInvoicePrintDetailXRRow(ByVal row As GetInvoicePrintDetailXRRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ET2000TSDataSetDaily = New ET2000TSDataSetDaily()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GetInvoicePrintDetailXRDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GetIntDeptTransferPrintDetailXRDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetIntDeptTransferPrintDetailXRRow)
        
        Private columnTicketID As Global.System.Data.DataColumn
        
        Private columnBillingDate As Global.System.Data.DataColumn
        
        Private columnBillingTime As Global.System.Data.DataColumn
        
        Private columnCoopName As Global.System.Data.DataColumn
        
        Private columnCoopAddr1 As Global.System.Data.DataColumn
        
        Private columnCoopAddr2 As Global.System.Data.DataColumn
        
        Private columnDriver As Global.System.Data.DataColumn
        
        Private columnReportTitle As Global.System.Data.DataColumn
        
        Private columnDetailLine As Global.System.Data.DataColumn
        
        Private columnORIGINATING_LOCATION As Global.System.Data.DataColumn
        
        Private columnDestination_Location As Global.System.Data.DataColumn
        
        Private columnITEM As Global.System.Data.DataColumn
        
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnQUANTITY As Global.System.Data.DataColumn
        
        Private columnCOMMENTS As Global.System.Data.DataColumn
        
        Private columnQuantity_Transfered As Global.System.Data.DataColumn
        
        Private columnMeterStamp1 As Global.System.Data.DataColumn
        
        Private columnMeterStamp2 As Global.System.Data.DataColumn
        
        Private columnMeterStamp11 As Global.System.Data.DataColumn
        
        Private columnMeterStamp21 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetIntDeptTransferPrintDetailXRRowChanging As GetIntDeptTransferPrintDetailXRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetIntDeptTransferPrintDetailXRRowChanged As GetIntDeptTransferPrintDetailXRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetIntDeptTransferPrintDetailXRRowDeleting As GetIntDeptTransferPrintDetailXRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetIntDeptTransferPrintDetailXRRowDeleted As GetIntDeptTransferPrintDetailXRRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetIntDeptTransferPrintDetailXR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
