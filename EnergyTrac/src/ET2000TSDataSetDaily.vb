' Holds a typed DataSet with two typed tables whose row events are re-raised as typed events
' carrying the row cast to its own class. GETReceiptPrintDetailXRDataTable also supplies the XML
' schema type for itself. It registers the dataset's schema in a caller's XmlSchemaSet unless a
' schema there, compared byte by byte, already matches. MeterStampPrintDataTable keeps twelve
' string columns of at most 100 characters each, in two parallel groups of six distinguished by
' the suffixes 1 and 2. Its column fields are set when InitClass builds the columns, or rebound by
' name in InitVars after deserialization or Clone, and AddMeterStampPrintRow fills values by
' position in the order InitClass added the columns.
Partial Public Class ET2000TSDataSetDaily
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class GETReceiptPrintDetailXRDataTable
        Inherits Global.System.Data.TypedTableBase(Of GETReceiptPrintDetailXRRow)
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so row arrays built by the DataTable are
        ''' typed as GETReceiptPrintDetailXRRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GETReceiptPrintDetailXRRow)
        End Function
        
        ''' <summary>
        ''' The base call raises the untyped RowChanged event first. The typed event then follows
        ''' with the same row, cast to GETReceiptPrintDetailXRRow, and the same DataRowAction, so
        ''' subscribers to either event see one change in that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GETReceiptPrintDetailXRRowChanged(Me, New GETReceiptPrintDetailXRRowChangeEvent(CType(e.Row,GETReceiptPrintDetailXRRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed, with the same base-then-typed order. An exception
        ''' thrown by a handler propagates out to the code making the edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GETReceiptPrintDetailXRRowChanging(Me, New GETReceiptPrintDetailXRRowChangeEvent(CType(e.Row,GETReceiptPrintDetailXRRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted. The row is cast while in the Deleted state, so handlers
        ''' can read the row object but not its current column values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GETReceiptPrintDetailXRRowDeleted(Me, New GETReceiptPrintDetailXRRowChangeEvent(CType(e.Row,GETReceiptPrintDetailXRRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before deletion while the row still holds its values. Subscribers to the untyped
        ''' RowDeleting event are called before the typed ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GETReceiptPrintDetailXRRowDeleting(Me, New GETReceiptPrintDetailXRRowChangeEvent(CType(e.Row,GETReceiptPrintDetailXRRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' DataRowCollection.Remove deletes the row and accepts the change at once, so the row
        ''' leaves the table with no pending delete for a data adapter to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGETReceiptPrintDetailXRRow(ByVal row As GETReceiptPrintDetailXRRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider mechanism to describe this table to XML serialization. It
        ''' builds a complex type of two wildcards and two fixed attributes, and makes sure the
        ''' dataset's schema is present in xs. The same type object is returned whether or not a
        ''' schema gets added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance is created only to read its Namespace and its serializable
            ' schema. No data in it is used.
            Dim ds As ET2000TSDataSetDaily = New ET2000TSDataSetDaily()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits elements from the XML Schema namespace, so an inline
            ' schema may precede the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue serves as the unbounded upper limit, which together with MinOccurs
            ' 0 lets the inline schema appear any number of times or not at all.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element in the diffgram namespace, the
            ' format DataSet uses to carry row data and change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes pin the dataset namespace and the table type name. A reader can
            ' then match serialized XML to this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GETReceiptPrintDetailXRDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset's own schema is what gets compared against or added to xs. Its
            ' TargetNamespace selects which existing schemas to compare with.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison happens only when xs already holds some schema for that namespace.
            ' Otherwise control falls through straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized once into s1. Each candidate in xs is then
                    ' serialized into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate so that bytes left over from a
                        ' longer earlier schema cannot affect the length test or the byte loop.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths reject a candidate without reading any bytes. For
                        ' example, a 4,000-byte schema is never byte-compared with a 4,012-byte
                        ' one.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together one byte per pass. The loop stops at
                            ' the first pair of bytes that differ or when s1 reaches its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match. The type is returned
                            ' without adding dsSchema, so xs keeps a single copy of this schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit path, including
                    ' the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or none of them matched. The dataset
            ' schema is added and the same type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MeterStampPrintDataTable
        Inherits Global.System.Data.TypedTableBase(Of MeterStampPrintRow)
        
        ''' <summary>
        ''' Cached references to the twelve columns. They are set by InitClass when the table builds
        ''' its own columns, or by InitVars when columns already exist, and the typed column
        ''' properties below return them.
        ''' </summary>
        Private columnMeterType1 As Global.System.Data.DataColumn
        
        Private columnTruckNoandDriverNo1 As Global.System.Data.DataColumn
        
        Private columnSaleDateTime1 As Global.System.Data.DataColumn
        
        Private columnStartEndEndGallons1 As Global.System.Data.DataColumn
        
        Private columnItemDesc1 As Global.System.Data.DataColumn
        
        Private columnTotalizerRegister1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The second group mirrors the first six fields name for name with suffix 2, so one row
        ''' can carry two parallel sets of the same values.
        ''' </summary>
        Private columnMeterType2 As Global.System.Data.DataColumn
        
        Private columnTruckNoandDriverNo2 As Global.System.Data.DataColumn
        
        Private columnSaleDateTime2 As Global.System.Data.DataColumn
        
        Private columnStartEndEndGallons2 As Global.System.Data.DataColumn
        
        Private columnItemDesc2 As Global.System.Data.DataColumn
        
        Private columnTotalizerRegister2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table named MeterStampPrint. BeginInit and EndInit bracket InitClass so
        ''' the columns and their limits are set up as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MeterStampPrint"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table without creating columns, so the column
        ''' fields stay Nothing until InitVars runs. The table must belong to a DataSet:
        ''' table.DataSet is read unchecked, so a standalone table raises NullReferenceException
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. A table that merely inherited a value leaves this table
            ' inheriting too.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string form, so two CultureInfo objects with the
            ' same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, because unlike the settings above they
            ' are not inherited from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from serialized data. InitVars then
        ''' rebinds the cached column fields, which would otherwise stay Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the cached field and does no lookup. After the Friend
        ''' constructor and before InitVars, these properties return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeterType1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeterType1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TruckNoandDriverNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTruckNoandDriverNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaleDateTime1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleDateTime1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartEndEndGallons1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartEndEndGallons1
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
        Public ReadOnly Property TotalizerRegister1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalizerRegister1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeterType2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeterType2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TruckNoandDriverNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTruckNoandDriverNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaleDateTime2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaleDateTime2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartEndEndGallons2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartEndEndGallons2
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
        Public ReadOnly Property TotalizerRegister2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalizerRegister2
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, including rows in the Deleted state. Browsable(false) hides it
        ''' from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes Rows by position and casts the result to MeterStampPrintRow. An index outside
        ''' zero to Count minus one raises IndexOutOfRangeException from the row collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MeterStampPrintRow
            Get
                Return CType(Me.Rows(index),MeterStampPrintRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events are raised by the On-Row overrides at the end of the class, each
        ''' after its untyped base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MeterStampPrintRowChanging As MeterStampPrintRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MeterStampPrintRowChanged As MeterStampPrintRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MeterStampPrintRowDeleting As MeterStampPrintRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MeterStampPrintRowDeleted As MeterStampPrintRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewMeterStampPrintRow. A row that already belongs to
        ''' a table is refused by Rows.Add with an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMeterStampPrintRow(ByVal row As MeterStampPrintRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns it in the Added state. Values are
        ''' matched to columns by position, not by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMeterStampPrintRow(ByVal MeterType1 As String, ByVal TruckNoandDriverNo1 As String, ByVal SaleDateTime1 As String, ByVal StartEndEndGallons1 As String, ByVal ItemDesc1 As String, ByVal TotalizerRegister1 As String, ByVal MeterType2 As String, ByVal TruckNoandDriverNo2 As String, ByVal SaleDateTime2 As String, ByVal StartEndEndGallons2 As String, ByVal ItemDesc2 As String, ByVal TotalizerRegister2 As String) As MeterStampPrintRow
            Dim rowMeterStampPrintRow As MeterStampPrintRow = CType(Me.NewRow,MeterStampPrintRow)
            ' Array order must match the order InitClass added the columns. For example, the fifth
            ' argument, ItemDesc1, lands in column index 4, named ItemDesc1.
            Dim columnValuesArray() As Object = New Object() {MeterType1, TruckNoandDriverNo1, SaleDateTime1, StartEndEndGallons1, ItemDesc1, TotalizerRegister1, MeterType2, TruckNoandDriverNo2, SaleDateTime2, StartEndEndGallons2, ItemDesc2, TotalizerRegister2}
            ' Setting ItemArray applies every value before the row joins the table. A string
            ' longer than the 100-character MaxLength raises an exception here, and the row is
            ' never added.
            rowMeterStampPrintRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMeterStampPrintRow)
            Return rowMeterStampPrintRow
        End Function
        
        ''' <summary>
        ''' The base Clone produces the copy through CreateInstance and copies the schema. InitVars
        ''' then points the copy's column fields at the columns in the copy's own collection, so its
        ''' typed properties do not return columns from another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MeterStampPrintDataTable = CType(MyBase.Clone,MeterStampPrintDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone create a MeterStampPrintDataTable instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MeterStampPrintDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name in the existing collection. A name that is absent leaves
        ''' its field as Nothing, because the string indexer returns Nothing rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMeterType1 = MyBase.Columns("MeterType1")
            Me.columnTruckNoandDriverNo1 = MyBase.Columns("TruckNoandDriverNo1")
            Me.columnSaleDateTime1 = MyBase.Columns("SaleDateTime1")
            Me.columnStartEndEndGallons1 = MyBase.Columns("StartEndEndGallons1")
            Me.columnItemDesc1 = MyBase.Columns("ItemDesc1")
            Me.columnTotalizerRegister1 = MyBase.Columns("TotalizerRegister1")
            Me.columnMeterType2 = MyBase.Columns("MeterType2")
            Me.columnTruckNoandDriverNo2 = MyBase.Columns("TruckNoandDriverNo2")
            Me.columnSaleDateTime2 = MyBase.Columns("SaleDateTime2")
            Me.columnStartEndEndGallons2 = MyBase.Columns("StartEndEndGallons2")
            Me.columnItemDesc2 = MyBase.Columns("ItemDesc2")
            Me.columnTotalizerRegister2 = MyBase.Columns("TotalizerRegister2")
        End Sub
        
        ''' <summary>
        ''' The Add order here fixes each column's ordinal, from MeterType1 at 0 to
        ''' TotalizerRegister2 at 11. AddMeterStampPrintRow relies on that order. All twelve columns
        ''' are String elements with no expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMeterType1 = New Global.System.Data.DataColumn("MeterType1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterType1)
            Me.columnTruckNoandDriverNo1 = New Global.System.Data.DataColumn("TruckNoandDriverNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruckNoandDriverNo1)
            Me.columnSaleDateTime1 = New Global.System.Data.DataColumn("SaleDateTime1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleDateTime1)
            Me.columnStartEndEndGallons1 = New Global.System.Data.DataColumn("StartEndEndGallons1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartEndEndGallons1)
            Me.columnItemDesc1 = New Global.System.Data.DataColumn("ItemDesc1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDesc1)
            Me.columnTotalizerRegister1 = New Global.System.Data.DataColumn("TotalizerRegister1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalizerRegister1)
            Me.columnMeterType2 = New Global.System.Data.DataColumn("MeterType2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterType2)
            Me.columnTruckNoandDriverNo2 = New Global.System.Data.DataColumn("TruckNoandDriverNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruckNoandDriverNo2)
            Me.columnSaleDateTime2 = New Global.System.Data.DataColumn("SaleDateTime2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaleDateTime2)
            Me.columnStartEndEndGallons2 = New Global.System.Data.DataColumn("StartEndEndGallons2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartEndEndGallons2)
            Me.columnItemDesc2 = New Global.System.Data.DataColumn("ItemDesc2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDesc2)
            Me.columnTotalizerRegister2 = New Global.System.Data.DataColumn("TotalizerRegister2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalizerRegister2)
            ' A MaxLength of 100 makes any assignment longer than 100 characters fail with an
            ' ArgumentException. A 101-character TotalizerRegister2 is rejected, while exactly 100
            ' characters is accepted.
            Me.columnMeterType1.MaxLength = 100
            Me.columnTruckNoandDriverNo1.MaxLength = 100
            Me.columnSaleDateTime1.MaxLength = 100
            Me.columnStartEndEndGallons1.MaxLength = 100
            Me.columnItemDesc1.MaxLength = 100
            Me.columnTotalizerRegister1.MaxLength = 100
            Me.columnMeterType2.MaxLength = 100
            Me.columnTruckNoandDriverNo2.MaxLength = 100
            Me.columnSaleDateTime2.MaxLength = 100
            Me.columnStartEndEndGallons2.MaxLength = 100
            Me.columnItemDesc2.MaxLength = 100
            Me.columnTotalizerRegister2.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's columns. It becomes part of the table only when
        ''' passed to AddMeterStampPrintRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMeterStampPrintRow() As MeterStampPrintRow
            Return CType(Me.NewRow,MeterStampPrintRow)
        End Function
        
        ''' <summary>
        ''' NewRow routes through this override, so every row created by this table is a
        ''' MeterStampPrintRow and the casts elsewhere in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MeterStampPrintRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports MeterStampPrintRow as the row class, so row arrays built by the DataTable use
        ''' the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MeterStampPrintRow)
        End Function
        
        ''' <summary>
        ''' Untyped RowChanged handlers run first through the base call. MeterStampPrintRowChanged
        ''' follows with the cast row and the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MeterStampPrintRowChanged(Me, New MeterStampPrintRowChangeEvent(CType(e.Row,MeterStampPrintRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Called before a change is committed. An exception from either the untyped or the typed
        ''' handlers propagates out of the edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MeterStampPrintRowChanging(Me, New MeterStampPrintRowChangeEvent(CType(e.Row,MeterStampPrintRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row passed is already in the Deleted state, so handlers should use it only for
        ''' identity, not to read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MeterStampPrintRowDeleted(Me, New MeterStampPrintRowChangeEvent(CType(e.Row,MeterStampPrintRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Called while the row still holds its values, after the base RowDeleting event has gone
        ''' to untyped subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MeterStampPrintRowDeleting(Me, New MeterStampPrintRowChangeEvent(CType(e.Row,MeterStampPrintRow), e.Action))
        End Sub
        
    End Class
    
End Class
