' Typed accessors for three row types of ET2000TSDataSet: null tests and null setters for several
' ticket columns, and read/write properties for route-list and route-print rows, with null helpers
' for the route-list text columns. Each row keeps a reference to its owning table, taken once in
' its constructor, and indexes its own cells with that table's DataColumn objects. Getters cast
' the stored Object to the declared type and turn a DBNull cast failure into a
' StrongTypingException that names the column and table. Callers are therefore expected to test
' for null before reading a nullable column. Setters write straight through the DataRow indexer,
' so column validation, change events and row-state tracking stay in force.
Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetReUseTicketRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Stores DBNull in chrComment through the row indexer, so it counts as an ordinary edit:
        ''' an attached Unchanged row becomes Modified, and between BeginEdit and EndEdit the null
        ''' is held only as the proposed value. DebuggerNonUserCode makes the debugger step over
        ''' this member, like every member here, when Just My Code is on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrCommentNull()
            Me(Me.tableGetReUseTicket.chrCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Uses DataRow.IsNull with the DataColumn object rather than a column name, so no lookup
        ''' by name happens. It returns True only for DBNull; any stored string gives False. On a
        ''' Deleted row it throws, because such a row has no current value to inspect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrFullTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.chrFullTypeColumn)
        End Function
        
        ''' <summary>
        ''' Pairs with IschrFullTypeNull: after this call that function returns True until a
        ''' non-null value is written back into the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrFullTypeNull()
            Me(Me.tableGetReUseTicket.chrFullTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Testing this first is the only way shown here to tell a missing tax rate from a stored
        ''' one without catching an exception. A stored 0 still returns False, so zero and null
        ''' remain distinct states.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdblSalesTaxRateNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.dblSalesTaxRateColumn)
        End Function
        
        ''' <summary>
        ''' Clears the rate to DBNull rather than 0, which leaves IsdblSalesTaxRateNull True.
        ''' Writing 0 instead would make the row look as if it held a real rate of zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdblSalesTaxRateNull()
            Me(Me.tableGetReUseTicket.dblSalesTaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether CustomerName currently holds DBNull, reading the row's current version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.CustomerNameColumn)
        End Function
        
        ''' <summary>
        ''' Marks CustomerName as absent; IsCustomerNameNull returns True afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableGetReUseTicket.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null here is a separate state from any stored Taxable value, so code that branches on
        ''' Taxable should test this function before reading the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTaxableNull() As Boolean
            Return Me.IsNull(Me.tableGetReUseTicket.TaxableColumn)
        End Function
        
        ''' <summary>
        ''' Resets Taxable to DBNull through the indexer, raising the same column-change events as
        ''' any other write to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTaxableNull()
            Me(Me.tableGetReUseTicket.TaxableColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GetRouteListRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once in the constructor. Every property reads its DataColumn objects
        ''' from here, so the row never searches its columns by name.
        ''' </summary>
        Private tableGetRouteList As GetRouteListDataTable
        
        ''' <summary>
        ''' Friend, so rows are built only inside this assembly from a DataRowBuilder supplied when
        ''' the table creates a row. MyBase.New must run first, because it attaches the row to its
        ''' table and sets Me.Table before the cast below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType raises InvalidCastException if the builder's table is any other DataTable
            ' type, so a GetRouteListRow can only belong to a GetRouteListDataTable.
            Me.tableGetRouteList = CType(Me.Table,GetRouteListDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try block and no null helper guard this column. A DBNull cell makes CType raise a
        ''' plain InvalidCastException rather than the StrongTypingException the string properties
        ''' use, so intKey must hold a value before it is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intKey() As Integer
            Get
                ' CType from Object goes through Visual Basic's runtime conversion. A boxed Long
                ' 42 therefore becomes 42, while a stored 3000000000 exceeds Integer's range and
                ' throws OverflowException.
                Return CType(Me(Me.tableGetRouteList.intKeyColumn),Integer)
            End Get
            Set
                ' The DataRow indexer converts the value to the column's DataType and raises the
                ' table's ColumnChanging and ColumnChanged events around the write.
                Me(Me.tableGetRouteList.intKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: if rmrte holds DBNull, IsrmrteNull() is True and reading this property throws a
        ''' StrongTypingException whose message names 'rmrte' and 'GetRouteList'. If it holds a
        ''' string, that string is returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rmrte() As String
            Get
                Try 
                    ' CType(Object, String) returns a stored String as is and converts other
                    ' stored values by Visual Basic's rules, so a stored 12 would come back as
                    ' "12".
                    Return CType(Me(Me.tableGetRouteList.rmrteColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Every InvalidCastException from the cast is reported with this DBNull
                    ' message. The original error is kept as the inner exception for diagnosis.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rmrte' in table 'GetRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the indexer, so a string longer than the column's MaxLength is
                ' rejected by the column, not by this property.
                Me(Me.tableGetRouteList.rmrteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as rmrte: the getter has no fallback value, so display code that may meet a
        ''' null dmdriv should check IsdmdrivNull and choose its own substitute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dmdriv() As String
            Get
                Try 
                    ' A DBNull cell fails this cast and is turned into the StrongTypingException
                    ' below.
                    Return CType(Me(Me.tableGetRouteList.dmdrivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmdriv' in table 'GetRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning here also changes RowState, which decides whether a later adapter
                ' update sends this row.
                Me(Me.tableGetRouteList.dmdrivColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns bpname exactly as stored; no trimming or case change happens in the getter or
        ''' the setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bpname() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteList.bpnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Message and inner exception follow the same form as the other columns,
                    ' naming 'bpname' and 'GetRouteList'.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bpname' in table 'GetRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteList.bpnameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading throws when dmrptr is DBNull; IsdmrptrNull is the non-throwing probe for this
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dmrptr() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteList.dmrptrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmrptr' in table 'GetRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                ' Inside a BeginEdit block this write stays a proposed value until EndEdit, and
                ' CancelEdit discards it.
                Me(Me.tableGetRouteList.dmrptrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the rmrte pattern for the dprmrte column: the string comes back unchanged, and
        ''' DBNull raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dprmrte() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteList.dprmrteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dprmrte' in table 'GetRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteList.dprmrteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' routelist is read and written as a single String; this property does no splitting or
        ''' parsing of its content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property routelist() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteList.routelistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'routelist' in table 'GetRouteList' is DBNull.", e)
                End Try
            End Get
            Set
                ' The whole string is replaced in one write; there is no appending to the earlier
                ' value.
                Me(Me.tableGetRouteList.routelistColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Is...Null functions from here on are the non-throwing probes for the String columns
        ''' of GetRouteListRow, each matching the property of the same column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrmrteNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteList.rmrteColumn)
        End Function
        
        ''' <summary>
        ''' After this call, reading rmrte throws until a string is assigned again, and the row's
        ''' state changes just as for any other write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrmrteNull()
            Me(Me.tableGetRouteList.rmrteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when dmdriv holds DBNull, in which case reading dmdriv would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdmdrivNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteList.dmdrivColumn)
        End Function
        
        ''' <summary>
        ''' Clears dmdriv to DBNull; IsdmdrivNull returns True afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdmdrivNull()
            Me(Me.tableGetRouteList.dmdrivColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading bpname when the value may be absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbpnameNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteList.bpnameColumn)
        End Function
        
        ''' <summary>
        ''' Sets bpname to DBNull through the indexer, raising the column-change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbpnameNull()
            Me(Me.tableGetRouteList.bpnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when dmrptr is DBNull; reading dmrptr would then throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdmrptrNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteList.dmrptrColumn)
        End Function
        
        ''' <summary>
        ''' Clears dmrptr; IsdmrptrNull returns True afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdmrptrNull()
            Me(Me.tableGetRouteList.dmrptrColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Non-throwing probe for dprmrte, reading the row's current version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdprmrteNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteList.dprmrteColumn)
        End Function
        
        ''' <summary>
        ''' Clears dprmrte to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdprmrteNull()
            Me(Me.tableGetRouteList.dprmrteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when routelist holds DBNull; any stored string returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsroutelistNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteList.routelistColumn)
        End Function
        
        ''' <summary>
        ''' Clears routelist; reading routelist then throws until a new string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetroutelistNull()
            Me(Me.tableGetRouteList.routelistColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetRoutePrintRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once in the constructor and used for every column reference in this
        ''' row.
        ''' </summary>
        Private tableGetRoutePrint As GetRoutePrintDataTable
        
        ''' <summary>
        ''' Friend constructor, as for GetRouteListRow: the base constructor attaches the row before
        ''' Me.Table is read, and the cast fails with InvalidCastException if the table is not a
        ''' GetRoutePrintDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetRoutePrint = CType(Me.Table,GetRoutePrintDataTable)
        End Sub
        
        ''' <summary>
        ''' String getter in the same pattern as the others: the value comes back unchanged, and
        ''' DBNull raises StrongTypingException naming 'dmrtpr' and 'GetRoutePrint'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dmrtpr() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.dmrtprColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmrtpr' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.dmrtprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rmrte() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.rmrteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rmrte' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.rmrteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stored 3 comes back as 3D, and a boxed Double 2.5 is converted to 2.5D by Visual
        ''' Basic's runtime rules. A DBNull cell throws StrongTypingException; the inherited
        ''' DataRow.IsNull can probe this column without an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dmrtsq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.dmrtsqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmrtsq' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is handed to the indexer, which stores it in the column's DataType.
                Me(Me.tableGetRoutePrint.dmrtsqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns dmpat as stored; a DBNull cell throws rather than giving an empty value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dmpat() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.dmpatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmpat' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.dmpatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' patr_name is returned unchanged; a DBNull cell throws StrongTypingException, so check
        ''' with DataRow.IsNull first when it may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property patr_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.patr_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'patr_name' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.patr_nameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read with the same conversion and DBNull rules as dmrtsq.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dmtank() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.dmtankColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmtank' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.dmtankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read; a DBNull cell raises StrongTypingException naming 'dmtsze'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dmtsze() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.dmtszeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmtsze' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.dmtszeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns dmcomm as stored; no trimming is applied, so any padding held in the column
        ''' remains.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dmcomm() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.dmcommColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmcomm' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.dmcommColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps fractional values exactly: 12.5 written here reads back as 12.5, with no
        ''' binary rounding in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ddgal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.ddgalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ddgal' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.ddgalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' dmdate is typed Decimal, and the stored number is returned as is. No date conversion
        ''' happens here, so formatting or comparing it as a date is left to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dmdate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.dmdateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmdate' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.dmdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read; DBNull raises StrongTypingException naming 'dmndd'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dmndd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.dmnddColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmndd' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.dmnddColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ddwill is a String column; a DBNull cell throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ddwill() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.ddwillColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ddwill' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.ddwillColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read with the same rules as the other numeric columns; a value that cannot be
        ''' converted to Decimal throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ddkfac() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.ddkfacColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ddkfac' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.ddkfacColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' dmcoun is returned as text and is not converted to a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dmcoun() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.dmcounColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dmcoun' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.dmcounColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' addr1 is returned as stored; it is a separate column from billaddr and deladdr, and
        ''' nothing here keeps them in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr1' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.addr1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' city is returned unchanged; a DBNull cell throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'city' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.cityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' state is returned as stored, with no case or length adjustment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property state() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'state' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.stateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' zip is a String, so leading zeros survive: "01234" reads back as "01234", whereas a
        ''' numeric type would give 1234.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.zipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zip' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.zipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' phone is returned exactly as stored; no formatting or digit filtering happens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phone' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.phoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' credit is typed String, so any comparison with it is a text comparison rather than a
        ''' numeric one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property credit() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.creditColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'credit' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.creditColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' billaddr holds its own address text, independent of addr1 and deladdr.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property billaddr() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.billaddrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'billaddr' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.billaddrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' deladdr is read and written separately from billaddr; updating one does not change the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property deladdr() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRoutePrint.deladdrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deladdr' in table 'GetRoutePrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRoutePrint.deladdrColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
