' Defines two typed tables nested in the ET2000TSDataSet DataSet. For the sales-grid detail table
' it forwards row events, removes rows and supplies an XML schema. For the sales-grid rebuild
' table it declares the 17 columns, builds the table and acts as the row factory. The rebuild
' table's constructor runs InitClass to create the columns and keep a field for each one. InitVars
' re-reads those fields by column name after deserialization or cloning, so the names in both
' methods must stay in step. New rows come from NewRow, which the base DataTable routes through
' NewRowFromBuilder, and the multi-argument add method fills them by position in InitClass's
' column order.
Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetSalesJournalSalesGridDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Calls the base handler first, so handlers of the plain DataTable.RowChanged event run
        ''' before the typed event. The cast to the typed row fails if the changed row is not a
        ''' GetSalesJournalSalesGridDetailRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GetSalesJournalSalesGridDetailRowChanged(Me, New GetSalesJournalSalesGridDetailRowChangeEvent(CType(e.Row,GetSalesJournalSalesGridDetailRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. An exception thrown by a handler of either the base
        ''' or the typed Changing event propagates out of the call that made the change, such as
        ''' Rows.Add or setting a field, and aborts that change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GetSalesJournalSalesGridDetailRowChanging(Me, New GetSalesJournalSalesGridDetailRowChangeEvent(CType(e.Row,GetSalesJournalSalesGridDetailRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been marked deleted, so handlers that read current field values
        ''' from e.Row will hit the deleted-row restriction of DataRow and must read original
        ''' versions instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GetSalesJournalSalesGridDetailRowDeleted(Me, New GetSalesJournalSalesGridDetailRowChangeEvent(CType(e.Row,GetSalesJournalSalesGridDetailRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised while the row is still readable, before it is marked deleted; this is the last
        ''' point where a handler can inspect the row's current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GetSalesJournalSalesGridDetailRowDeleting(Me, New GetSalesJournalSalesGridDetailRowChangeEvent(CType(e.Row,GetSalesJournalSalesGridDetailRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Takes the row out of the collection immediately instead of marking it Deleted as
        ''' row.Delete does, so the row leaves no pending delete for a later AcceptChanges or
        ''' data-adapter update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGetSalesJournalSalesGridDetailRow(ByVal row As GetSalesJournalSalesGridDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Serves XML serialization: it returns a complex type that wraps the table's content and
        ''' makes sure the owning DataSet's schema is present in xs exactly as the DataSet itself
        ''' produces it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read the DataSet's namespace and its
            ' serializable schema.
            Dim ds As ET2000TSDataSet = New ET2000TSDataSet()
            ' The first wildcard admits zero or more elements from the XML Schema namespace
            ' (MaxOccurs is Decimal.MaxValue, meaning unbounded), with lax validation so unknown
            ' content is not rejected.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard admits the DataSet diffgram namespace. MinOccurs is 1 and
            ' MaxOccurs is left at its default, so exactly one such element is expected.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These two fixed attributes pin the DataSet namespace and the table type name into
            ' the returned type, so a reader of the schema can tell which typed table it
            ' describes.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GetSalesJournalSalesGridDetailDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is added to xs at most once per identical content; the block
            ' below looks for a byte-identical copy already registered under the same target
            ' namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the DataSet's own schema and s2 holds each candidate in turn; the
                ' Finally block closes both on every exit path, including the early Return.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated for each candidate so a shorter schema does not keep
                        ' leftover bytes from a longer one written before it.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap pre-check. For example, a 900-byte candidate
                        ' against an 880-byte DataSet schema is skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step; ReadByte advances both positions before
                            ' the comparison. For two 10-byte streams that differ at index 3, the
                            ' loop stops with s1.Position at 4, not 10, so the candidate is passed
                            ' over.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' and xs is left unchanged.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Nothing checks guard the close calls; both streams were created before
                    ' the Try, so each close runs whenever the Try was entered.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace, or has one whose bytes differ. In
            ' the second case xs ends up with more than one schema for the same target namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GetSalesJournalSalesGridRebuildDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each field caches one DataColumn of this table. InitClass sets them when the table is
        ''' built, and InitVars sets them again by name when the columns already exist, so accessors
        ''' avoid a name lookup on each call.
        ''' </summary>
        Private columnintKey As Global.System.Data.DataColumn
        
        Private columnCoopName As Global.System.Data.DataColumn
        
        Private columnCoopAddr1 As Global.System.Data.DataColumn
        
        Private columnCoopAddr2 As Global.System.Data.DataColumn
        
        Private columnBillingDate As Global.System.Data.DataColumn
        
        Private columnBillingTime As Global.System.Data.DataColumn
        
        Private columnDriver As Global.System.Data.DataColumn
        
        Private columnDetailLine As Global.System.Data.DataColumn
        
        Private columnBalYesterday As Global.System.Data.DataColumn
        
        Private columnTotalReturned As Global.System.Data.DataColumn
        
        Private columnTotalSales As Global.System.Data.DataColumn
        
        Private columnTotalTransfers As Global.System.Data.DataColumn
        
        Private columnTotalAccountFor As Global.System.Data.DataColumn
        
        Private columnAmountLoaded As Global.System.Data.DataColumn
        
        Private columnBalEndOfDay As Global.System.Data.DataColumn
        
        Private columnActualInventory As Global.System.Data.DataColumn
        
        Private columnOverShort As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table with its full column set; the table name is set before the columns
        ''' are created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetSalesJournalSalesGridRebuild"
            ' BeginInit and EndInit bracket column creation so the table treats it as a single
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but adds no columns, so the column
        ''' fields stay Nothing until InitVars runs. The comparisons read table.DataSet, so the
        ''' source table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only where the source table overrides its DataSet. For example,
            ' a case-sensitive table inside a case-insensitive DataSet keeps CaseSensitive True
            ' here; when both agree, the value is left to be inherited from whatever DataSet this
            ' table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from serialized data; InitVars then binds the
        ''' fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns the cached field. It returns Nothing if InitVars found no
        ''' column of that name, or if the table came from the Friend constructor before InitVars
        ''' ran.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property intKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoopNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoopAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoopAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BillingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DetailLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BalYesterdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalYesterday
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
        
        ''' <summary>
        ''' Counts all entries in Rows, including rows marked Deleted but not yet accepted, so it
        ''' can exceed the number of live rows.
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
        ''' Indexes Rows by position, with the same range rules and Deleted-row inclusion as Count;
        ''' the cast gives callers typed access to the fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetSalesJournalSalesGridRebuildRow
            Get
                Return CType(Me.Rows(index),GetSalesJournalSalesGridRebuildRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events; handlers receive a
        ''' GetSalesJournalSalesGridRebuildRowChangeEvent instead of the untyped arguments.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetSalesJournalSalesGridRebuildRowChanging As GetSalesJournalSalesGridRebuildRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetSalesJournalSalesGridRebuildRowChanged As GetSalesJournalSalesGridRebuildRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetSalesJournalSalesGridRebuildRowDeleting As GetSalesJournalSalesGridRebuildRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetSalesJournalSalesGridRebuildRowDeleted As GetSalesJournalSalesGridRebuildRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built elsewhere; Rows.Add rejects a row that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGetSalesJournalSalesGridRebuildRow(ByVal row As GetSalesJournalSalesGridRebuildRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and appends a row in one call and returns it, so the caller can keep the
        ''' row without searching for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGetSalesJournalSalesGridRebuildRow(ByVal intKey As Integer, ByVal CoopName As String, ByVal CoopAddr1 As String, ByVal CoopAddr2 As String, ByVal BillingDate As Date, ByVal BillingTime As String, ByVal Driver As String, ByVal DetailLine As String, ByVal BalYesterday As Decimal, ByVal TotalReturned As Decimal, ByVal TotalSales As Decimal, ByVal TotalTransfers As Decimal, ByVal TotalAccountFor As Decimal, ByVal AmountLoaded As Decimal, ByVal BalEndOfDay As Decimal, ByVal ActualInventory As Decimal, ByVal OverShort As Decimal) As GetSalesJournalSalesGridRebuildRow
            Dim rowGetSalesJournalSalesGridRebuildRow As GetSalesJournalSalesGridRebuildRow = CType(Me.NewRow,GetSalesJournalSalesGridRebuildRow)
            ' Values are assigned by position, so this array must follow the order of the
            ' Columns.Add calls in InitClass: intKey at index 0 through OverShort at index 16.
            ' Reordering either side would put values in the wrong columns, or fail when a String
            ' lands in a Decimal or Date column.
            Dim columnValuesArray() As Object = New Object() {intKey, CoopName, CoopAddr1, CoopAddr2, BillingDate, BillingTime, Driver, DetailLine, BalYesterday, TotalReturned, TotalSales, TotalTransfers, TotalAccountFor, AmountLoaded, BalEndOfDay, ActualInventory, OverShort}
            ' Assigning ItemArray converts each value to its column's type and checks MaxLength,
            ' so a bad value throws here, before the row joins the table.
            rowGetSalesJournalSalesGridRebuildRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetSalesJournalSalesGridRebuildRow)
            Return rowGetSalesJournalSalesGridRebuildRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly, so For Each over the table yields DataRow objects (typed rows
        ''' when they came from NewRow), including rows marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a table made by CreateInstance; InitVars then
        ''' rebinds the fields by name so each accessor on the clone returns the clone's own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetSalesJournalSalesGridRebuildDataTable = CType(MyBase.Clone,GetSalesJournalSalesGridRebuildDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone produce this typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetSalesJournalSalesGridRebuildDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the fields by name and adds nothing. A renamed column in InitClass must be renamed
        ''' here too, or its field silently becomes Nothing.
        ''' </summary>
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
        End Sub
        
        ''' <summary>
        ''' Creates the 17 columns in the positional order that the multi-argument add method relies
        ''' on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The Nothing argument means the column has no computed expression, and Element
            ' mapping writes each value as a child element in XML output.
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
            ' Limits apply to the String columns only. A value longer than its limit is rejected
            ' when stored; for example, a six-character BillingTime fails against the limit of 5.
            Me.columnCoopName.MaxLength = 35
            Me.columnCoopAddr1.MaxLength = 35
            Me.columnCoopAddr2.MaxLength = 35
            Me.columnBillingTime.MaxLength = 5
            Me.columnDriver.MaxLength = 40
            Me.columnDetailLine.MaxLength = 200
        End Sub
        
        ''' <summary>
        ''' A typed wrapper over NewRow. The row is detached until it is passed to Rows.Add or
        ''' AddGetSalesJournalSalesGridRebuildRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGetSalesJournalSalesGridRebuildRow() As GetSalesJournalSalesGridRebuildRow
            Return CType(Me.NewRow,GetSalesJournalSalesGridRebuildRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this override, which is why rows created through the table are of
        ''' the typed row class that the casts in Item and the add method expect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetSalesJournalSalesGridRebuildRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class to use when it creates row arrays for this
        ''' table, such as the results of Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetSalesJournalSalesGridRebuildRow)
        End Function
        
    End Class
    
End Class
