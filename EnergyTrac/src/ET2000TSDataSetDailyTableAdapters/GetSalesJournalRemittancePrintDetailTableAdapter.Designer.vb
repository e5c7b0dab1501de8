Option Strict Off
Option Explicit On

Namespace ET2000TSDataSetDailyTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class GetSalesJournalRemittancePrintDetailTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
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
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "GetSalesJournalRemittancePrintDetail"
            tableMapping.ColumnMappings.Add("intKey", "intKey")
            tableMapping.ColumnMappings.Add("CoopName", "CoopName")
            tableMapping.ColumnMappings.Add("CoopAddr1", "CoopAddr1")
            tableMapping.ColumnMappings.Add("CoopAddr2", "CoopAddr2")
            tableMapping.ColumnMappings.Add("BillingDate", "BillingDate")
            tableMapping.ColumnMappings.Add("BillingTime", "BillingTime")
            tableMapping.ColumnMappings.Add("Driver", "Driver")
            tableMapping.ColumnMappings.Add("DetailLine", "DetailLine")
            tableMapping.ColumnMappings.Add("BalYesterday", "BalYesterday")
            tableMapping.ColumnMappings.Add("TotalReturned", "TotalReturned")
            tableMapping.ColumnMappings.Add("TotalSales", "TotalSales")
            tableMapping.ColumnMappings.Add("TotalTransfers", "TotalTransfers")
            tableMapping.ColumnMappings.Add("TotalAccountFor", "TotalAccountFor")
            tableMapping.ColumnMappings.Add("AmountLoaded", "AmountLoaded")
            tableMapping.ColumnMappings.Add("BalEndOfDay", "BalEndOfDay")
            tableMapping.ColumnMappings.Add("ActualInventory", "ActualInventory")
            tableMapping.ColumnMappings.Add("OverShort", "OverShort")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.Energy_Trac.My.MySettings.Default.ET2000TSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.GetSalesJournalRemittancePrintDetail"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrCoopName", Global.System.Data.SqlDbType.Char, 35, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrCoopAddr1", Global.System.Data.SqlDbType.Char, 35, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrCoopAddr2", Global.System.Data.SqlDbType.Char, 35, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtBillingDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrBillingTime", Global.System.Data.SqlDbType.Char, 5, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrDriver", Global.System.Data.SqlDbType.Char, 40, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrDriverID", Global.System.Data.SqlDbType.Char, 3, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@decBalYesterday", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 14, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@decReturned", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 14, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@decTotalSales", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 14, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@decTotalTransfers", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 14, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@decTotalAccountFor", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 14, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@decAmountLoaded", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 14, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@decBalEndOfDay", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 14, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@decActualInventory", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 14, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@decOverShort", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 14, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtSystemDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrHostType", Global.System.Data.SqlDbType.Char, 10, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@bitMTDPrint", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ET2000TSDataSetDaily.GetSalesJournalRemittancePrintDetailDataTable, ByVal chrCoopName As String, ByVal chrCoopAddr1 As String, ByVal chrCoopAddr2 As String, ByVal dtBillingDate As Global.System.Nullable(Of Date), ByVal chrBillingTime As String, ByVal chrDriver As String, ByVal chrDriverID As String, ByVal decBalYesterday As Global.System.Nullable(Of Decimal), ByVal decReturned As Global.System.Nullable(Of Decimal), ByVal decTotalSales As Global.System.Nullable(Of Decimal), ByVal decTotalTransfers As Global.System.Nullable(Of Decimal), ByVal decTotalAccountFor As Global.System.Nullable(Of Decimal), ByVal decAmountLoaded As Global.System.Nullable(Of Decimal), ByVal decBalEndOfDay As Global.System.Nullable(Of Decimal), ByVal decActualInventory As Global.System.Nullable(Of Decimal), ByVal decOverShort As Global.System.Nullable(Of Decimal), ByVal dtSystemDate As Global.System.Nullable(Of Date), ByVal chrHostType As String, ByVal bitMTDPrint As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (chrCoopName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(chrCoopName,String)
            End If
            If (chrCoopAddr1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(chrCoopAddr1,String)
            End If
            If (chrCoopAddr2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(chrCoopAddr2,String)
            End If
            If (dtBillingDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(dtBillingDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (chrBillingTime Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(chrBillingTime,String)
            End If
            If (chrDriver Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(chrDriver,String)
            End If
            If (chrDriverID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(chrDriverID,String)
            End If
            If (decBalYesterday.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(decBalYesterday.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (decReturned.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(decReturned.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (decTotalSales.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(decTotalSales.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (decTotalTransfers.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(11).Value = CType(decTotalTransfers.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (decTotalAccountFor.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(12).Value = CType(decTotalAccountFor.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (decAmountLoaded.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(decAmountLoaded.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (decBalEndOfDay.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(14).Value = CType(decBalEndOfDay.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (decActualInventory.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(15).Value = CType(decActualInventory.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (decOverShort.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(16).Value = CType(decOverShort.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (dtSystemDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(17).Value = CType(dtSystemDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (chrHostType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(18).Value = CType(chrHostType,String)
            End If
            If (bitMTDPrint.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(19).Value = CType(bitMTDPrint.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal chrCoopName As String, ByVal chrCoopAddr1 As String, ByVal chrCoopAddr2 As String, ByVal dtBillingDate As Global.System.Nullable(Of Date), ByVal chrBillingTime As String, ByVal chrDriver As String, ByVal chrDriverID As String, ByVal decBalYesterday As Global.System.Nullable(Of Decimal), ByVal decReturned As Global.System.Nullable(Of Decimal), ByVal decTotalSales As Global.System.Nullable(Of Decimal), ByVal decTotalTransfers As Global.System.Nullable(Of Decimal), ByVal decTotalAccountFor As Global.System.Nullable(Of Decimal), ByVal decAmountLoaded As Global.System.Nullable(Of Decimal), ByVal decBalEndOfDay As Global.System.Nullable(Of Decimal), ByVal decActualInventory As Global.System.Nullable(Of Decimal), ByVal decOverShort As Global.System.Nullable(Of Decimal), ByVal dtSystemDate As Global.System.Nullable(Of Date), ByVal chrHostType As String, ByVal bitMTDPrint As Global.System.Nullable(Of Boolean)) As ET2000TSDataSetDaily.GetSalesJournalRemittancePrintDetailDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (chrCoopName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(chrCoopName,String)
            End If
            If (chrCoopAddr1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(chrCoopAddr1,String)
            End If
            If (chrCoopAddr2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(chrCoopAddr2,String)
            End If
            If (dtBillingDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(dtBillingDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (chrBillingTime Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(chrBillingTime,String)
            End If
            If (chrDriver Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(chrDriver,String)
            End If
            If (chrDriverID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(chrDriverID,String)
            End If
            If (decBalYesterday.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(decBalYesterday.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (decReturned.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(decReturned.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (decTotalSales.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(decTotalSales.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (decTotalTransfers.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(11).Value = CType(decTotalTransfers.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (decTotalAccountFor.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(12).Value = CType(decTotalAccountFor.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (decAmountLoaded.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(decAmountLoaded.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (decBalEndOfDay.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(14).Value = CType(decBalEndOfDay.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (decActualInventory.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(15).Value = CType(decActualInventory.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (decOverShort.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(16).Value = CType(decOverShort.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (dtSystemDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(17).Value = CType(dtSystemDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (chrHostType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(18).Value = CType(chrHostType,String)
            End If
            If (bitMTDPrint.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(19).Value = CType(bitMTDPrint.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As ET2000TSDataSetDaily.GetSalesJournalRemittancePrintDetailDataTable = New ET2000TSDataSetDaily.GetSalesJournalRemittancePrintDetailDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
