' Runs the stored procedure dbo.GetIntDeptTransferPrintDetailXR through one SqlClient command and
' loads its result rows into a GetIntDeptTransferPrintDetailXRDataTable. The adapter, the
' connection and the command array are each created on first access. Building the command array
' reads Connection, so the first query also creates the connection from application settings. Fill
' loads rows into a caller's table, and GetData loads them into a new one. Both bind the same ten
' inputs by position onto the one shared command, then call SqlDataAdapter.Fill. The Connection
' and Transaction setters push their new values onto every command that already exists, so later
' calls use them.
Namespace ET2000TSDataSetDailyTableAdapters
    ''' <summary>
    ''' DataObjectAttribute(True) lets designer data-source tools list this class, and its Fill and
    ''' GetData methods carry matching DataObjectMethod attributes.
    ''' </summary>
    <System.ComponentModel.ToolboxItem(True), _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     System.ComponentModel.DataObjectAttribute(True), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class GetIntDeptTransferPrintDetailXRTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Only SelectCommand is ever assigned within this class. The Connection and Transaction
        ''' setters still check the insert, delete and update commands for Nothing before touching
        ''' them.
        ''' </summary>
        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' Stays Nothing until Connection is read or set. Reading it builds a connection from the
        ''' application settings, and setting it replaces that connection on every existing command.
        ''' </summary>
        Private _connection As System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Nothing means the commands run outside any transaction. Nothing creates this field
        ''' lazily; only the Transaction setter changes it.
        ''' </summary>
        Private _transaction As System.Data.SqlClient.SqlTransaction

        ''' <summary>
        ''' Holds a single command at index 0, the stored-procedure call. Fill and GetData both
        ''' reuse that one object, so its parameter values carry over between calls until
        ''' overwritten.
        ''' </summary>
        Private _commandCollection() As System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' Read only by Fill. GetData always fills a fresh table, so this flag has no effect there.
        ''' </summary>
        Private _clearBeforeFill As Boolean


        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            ' With the default True, calling Fill twice on the same table replaces the rows. Set
            ' it to False to append the second result set after the first.
            Me.ClearBeforeFill = True
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                ' Building the adapter on demand means that merely reading Adapter, even from the
                ' setters below, installs the table mapping.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                ' InitCommandCollection reads this getter, so the first query creates the
                ' connection as a side effect.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As System.Data.SqlClient.SqlConnection)
                Me._connection = value
                ' Reading Adapter here creates it if it does not exist yet. The three branches
                ' then rebind only the commands that are already present.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' The loop reads CommandCollection, which may build the command array now. The
                ' field is assigned first, so InitCommandCollection's read of Connection returns
                ' the new value rather than creating a settings-based connection.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As System.Data.SqlClient.SqlTransaction)
                ' The commands are not checked for Nothing here, unlike in the Connection setter.
                ' A SqlCommand whose Transaction belongs to a different connection throws when
                ' executed, so set Connection to the transaction's connection first.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' The Adapter getter initializes on demand and never returns Nothing. The
                ' effective test is therefore only whether each command exists.
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                ' Reading the array triggers InitCommandCollection, which in turn reads
                ' Connection, so this getter can create both objects.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                ' The change takes effect from the next Fill call, and the rows already in a table
                ' are left alone.
                Me._clearBeforeFill = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitAdapter()
            ' The adapter gets only a table mapping here. Its SelectCommand is assigned on each
            ' Fill or GetData call.
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            ' The adapter names the first result set "Table". Mapping that name to
            ' GetIntDeptTransferPrintDetailXR sends the procedure's rows into the typed table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "GetIntDeptTransferPrintDetailXR"
            ' Each source column maps to a table column of the same name, including names with
            ' spaces such as "ORIGINATING LOCATION". The procedure's result columns must carry
            ' exactly these names to land in the typed columns.
            tableMapping.ColumnMappings.Add("TicketID", "TicketID")
            tableMapping.ColumnMappings.Add("BillingDate", "BillingDate")
            tableMapping.ColumnMappings.Add("BillingTime", "BillingTime")
            tableMapping.ColumnMappings.Add("CoopName", "CoopName")
            tableMapping.ColumnMappings.Add("CoopAddr1", "CoopAddr1")
            tableMapping.ColumnMappings.Add("CoopAddr2", "CoopAddr2")
            tableMapping.ColumnMappings.Add("Driver", "Driver")
            tableMapping.ColumnMappings.Add("ReportTitle", "ReportTitle")
            tableMapping.ColumnMappings.Add("DetailLine", "DetailLine")
            tableMapping.ColumnMappings.Add("ORIGINATING LOCATION", "ORIGINATING LOCATION")
            tableMapping.ColumnMappings.Add("Destination Location", "Destination Location")
            tableMapping.ColumnMappings.Add("ITEM", "ITEM")
            tableMapping.ColumnMappings.Add("DESCRIPTION", "DESCRIPTION")
            tableMapping.ColumnMappings.Add("QUANTITY", "QUANTITY")
            tableMapping.ColumnMappings.Add("COMMENTS", "COMMENTS")
            tableMapping.ColumnMappings.Add("Quantity Transfered", "Quantity Transfered")
            tableMapping.ColumnMappings.Add("MeterStamp1", "MeterStamp1")
            tableMapping.ColumnMappings.Add("MeterStamp2", "MeterStamp2")
            tableMapping.ColumnMappings.Add("MeterStamp11", "MeterStamp11")
            tableMapping.ColumnMappings.Add("MeterStamp21", "MeterStamp21")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            ' The connection is created closed. SqlDataAdapter.Fill opens a closed connection for
            ' the query and closes it again afterwards, so nothing here holds it open.
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ET2000TSConnectionString
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            ' In VB, an array declared with upper bound 0 has exactly one element.
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(0) {}
            ' The command takes whatever Connection returns at this moment. A later Connection
            ' assignment reaches it through the setter loop.
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.GetIntDeptTransferPrintDetailXR"
            Me._commandCollection(0).CommandType = System.Data.CommandType.StoredProcedure
            ' The parameter order is fixed: index 0 is the return value, and indexes 1 to 10 are
            ' the inputs that Fill and GetData assign by position. Inserting or reordering an
            ' entry here shifts every one of those assignments.
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@RETURN_VALUE", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' The declared Char lengths, such as 9 for the ticket and 35 for the name and address
            ' lines, set the parameter sizes sent to the server.
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@chrTicketID", System.Data.SqlDbType.[Char], 9, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@chrCoopName", System.Data.SqlDbType.[Char], 35, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@chrCoopAddr1", System.Data.SqlDbType.[Char], 35, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@chrCoopAddr2", System.Data.SqlDbType.[Char], 35, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' DateTime with precision 23 and scale 3 matches SQL Server's datetime type, which
            ' stores milliseconds to three decimal places.
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@dtBillingDate", System.Data.SqlDbType.DateTime, 8, System.Data.ParameterDirection.Input, 23, 3, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@chrBillingTime", System.Data.SqlDbType.[Char], 5, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@chrDriver", System.Data.SqlDbType.[Char], 40, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@chrReportTitle", System.Data.SqlDbType.[Char], 35, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' The driver ID (length 3) and the type (length 8) are inputs to the procedure only;
            ' no result column is mapped for either of them.
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@chrDriverID", System.Data.SqlDbType.[Char], 3, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New System.Data.SqlClient.SqlParameter("@chrType", System.Data.SqlDbType.[Char], 8, System.Data.ParameterDirection.Input, 0, 0, Nothing, System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
             System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
             System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overloads Overridable Function Fill(ByVal dataTable As ET2000TSDataSetDaily.GetIntDeptTransferPrintDetailXRDataTable, ByVal chrTicketID As String, ByVal chrCoopName As String, ByVal chrCoopAddr1 As String, ByVal chrCoopAddr2 As String, ByVal dtBillingDate As System.Nullable(Of Date), ByVal chrBillingTime As String, ByVal chrDriver As String, ByVal chrReportTitle As String, ByVal chrDriverID As String, ByVal chrType As String) As Integer
            ' The shared command becomes SelectCommand on every call, so Fill does not depend on
            ' an earlier GetData call having set it up.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A Nothing string is sent as DBNull, which the procedure receives as SQL NULL, while
            ' an empty string is sent as a value. For example, chrCoopAddr2 = Nothing makes
            ' @chrCoopAddr2 NULL, and chrCoopAddr2 = "" sends an empty Char value.
            If (chrTicketID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(chrTicketID, String)
            End If
            If (chrCoopName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(chrCoopName, String)
            End If
            If (chrCoopAddr1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(chrCoopAddr1, String)
            End If
            If (chrCoopAddr2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(chrCoopAddr2, String)
            End If
            ' A nullable Date is tested with HasValue rather than Is Nothing. An empty
            ' dtBillingDate becomes NULL, and a set one is sent as a datetime.
            If (dtBillingDate.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(dtBillingDate.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (chrBillingTime Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(chrBillingTime, String)
            End If
            If (chrDriver Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(chrDriver, String)
            End If
            If (chrReportTitle Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(chrReportTitle, String)
            End If
            If (chrDriverID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(chrDriverID, String)
            End If
            ' Every one of the ten inputs is overwritten on each call, so no value from a previous
            ' call leaks into this query.
            If (chrType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(chrType, String)
            End If
            ' The clear happens after the parameters are bound but before the query runs. If the
            ' query then throws, the caller's table is already empty.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' The result is the number of rows the adapter added to the table. The @RETURN_VALUE
            ' parameter is not read here.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
             System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
             System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GetData(ByVal chrTicketID As String, ByVal chrCoopName As String, ByVal chrCoopAddr1 As String, ByVal chrCoopAddr2 As String, ByVal dtBillingDate As System.Nullable(Of Date), ByVal chrBillingTime As String, ByVal chrDriver As String, ByVal chrReportTitle As String, ByVal chrDriverID As String, ByVal chrType As String) As ET2000TSDataSetDaily.GetIntDeptTransferPrintDetailXRDataTable
            ' Binds the parameters exactly as Fill does, including the mapping from Nothing to
            ' DBNull. Any change to one method's bindings must be mirrored in the other.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (chrTicketID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(chrTicketID, String)
            End If
            If (chrCoopName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(chrCoopName, String)
            End If
            If (chrCoopAddr1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(chrCoopAddr1, String)
            End If
            If (chrCoopAddr2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(chrCoopAddr2, String)
            End If
            If (dtBillingDate.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(dtBillingDate.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (chrBillingTime Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(chrBillingTime, String)
            End If
            If (chrDriver Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(chrDriver, String)
            End If
            If (chrReportTitle Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(chrReportTitle, String)
            End If
            If (chrDriverID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(chrDriverID, String)
            End If
            If (chrType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(chrType, String)
            End If
            ' A new table on every call means earlier results are never mixed in, whatever
            ' ClearBeforeFill is set to.
            Dim dataTable As ET2000TSDataSetDaily.GetIntDeptTransferPrintDetailXRDataTable = New ET2000TSDataSetDaily.GetIntDeptTransferPrintDetailXRDataTable()
            ' The row count returned by Fill is discarded here. Callers check dataTable.Rows.Count
            ' instead, which is 0 when the procedure returns no rows.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

End Namespace
