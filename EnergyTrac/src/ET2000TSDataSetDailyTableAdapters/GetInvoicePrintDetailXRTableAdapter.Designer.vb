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
    Partial Public Class GetInvoicePrintDetailXRTableAdapter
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
            tableMapping.DataSetTable = "GetInvoicePrintDetailXR"
            tableMapping.ColumnMappings.Add("CoopName", "CoopName")
            tableMapping.ColumnMappings.Add("CoopAddr1", "CoopAddr1")
            tableMapping.ColumnMappings.Add("CoopAddr2", "CoopAddr2")
            tableMapping.ColumnMappings.Add("TicketNo", "TicketNo")
            tableMapping.ColumnMappings.Add("BillingDate", "BillingDate")
            tableMapping.ColumnMappings.Add("BillingTime", "BillingTime")
            tableMapping.ColumnMappings.Add("Driver", "Driver")
            tableMapping.ColumnMappings.Add("CustomerID", "CustomerID")
            tableMapping.ColumnMappings.Add("CustomerName", "CustomerName")
            tableMapping.ColumnMappings.Add("CustomerAddr1", "CustomerAddr1")
            tableMapping.ColumnMappings.Add("CustomerCityStZip", "CustomerCityStZip")
            tableMapping.ColumnMappings.Add("InvoiceSubTotal", "InvoiceSubTotal")
            tableMapping.ColumnMappings.Add("SalesTaxOn", "SalesTaxOn")
            tableMapping.ColumnMappings.Add("SalesTax", "SalesTax")
            tableMapping.ColumnMappings.Add("InvoiceTotal", "InvoiceTotal")
            tableMapping.ColumnMappings.Add("ItemID", "ItemID")
            tableMapping.ColumnMappings.Add("DetailLine", "DetailLine")
            tableMapping.ColumnMappings.Add("TicketMessage", "TicketMessage")
            tableMapping.ColumnMappings.Add("TicketComment", "TicketComment")
            tableMapping.ColumnMappings.Add("intKey", "intKey")
            tableMapping.ColumnMappings.Add("CustomerAddr2", "CustomerAddr2")
            tableMapping.ColumnMappings.Add("Term", "Term")
            tableMapping.ColumnMappings.Add("Terms Description", "Terms Description")
            tableMapping.ColumnMappings.Add("Item #", "Item #")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("Legend", "Legend")
            tableMapping.ColumnMappings.Add("Quantity", "Quantity")
            tableMapping.ColumnMappings.Add("Unit Price", "Unit Price")
            tableMapping.ColumnMappings.Add("Item Total", "Item Total")
            tableMapping.ColumnMappings.Add("Tank #", "Tank #")
            tableMapping.ColumnMappings.Add("%Full/Gal", "%Full/Gal")
            tableMapping.ColumnMappings.Add("ItemMessage", "ItemMessage")
            tableMapping.ColumnMappings.Add("MeterStamp1", "MeterStamp1")
            tableMapping.ColumnMappings.Add("MeterStamp11", "MeterStamp11")
            tableMapping.ColumnMappings.Add("MeterStamp2", "MeterStamp2")
            tableMapping.ColumnMappings.Add("MeterStamp21", "MeterStamp21")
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
            Me._commandCollection(0).CommandText = "dbo.GetInvoicePrintDetailXR"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrDriverID", Global.System.Data.SqlDbType.Char, 3, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrDriverName", Global.System.Data.SqlDbType.Char, 30, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrTicketNo", Global.System.Data.SqlDbType.Char, 9, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrCoopName", Global.System.Data.SqlDbType.Char, 35, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrCoopAddr1", Global.System.Data.SqlDbType.Char, 35, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrCoopAddr2", Global.System.Data.SqlDbType.Char, 35, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrBillingTime", Global.System.Data.SqlDbType.Char, 5, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrCustomerID", Global.System.Data.SqlDbType.Char, 10, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@decInvoiceSubTotal", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 14, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@decSalesTaxOn", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 14, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@decSalesTax", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 14, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@decInvoiceTotal", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 14, 4, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@bitShowTank", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 1, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrCommentType", Global.System.Data.SqlDbType.NVarChar, 3, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrFirstInvoiceNumber", Global.System.Data.SqlDbType.Char, 9, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ET2000TSDataSetDaily.GetInvoicePrintDetailXRDataTable, ByVal chrDriverID As String, ByVal chrDriverName As String, ByVal chrTicketNo As String, ByVal chrCoopName As String, ByVal chrCoopAddr1 As String, ByVal chrCoopAddr2 As String, ByVal chrBillingTime As String, ByVal chrCustomerID As String, ByVal decInvoiceSubTotal As Global.System.Nullable(Of Decimal), ByVal decSalesTaxOn As Global.System.Nullable(Of Decimal), ByVal decSalesTax As Global.System.Nullable(Of Decimal), ByVal decInvoiceTotal As Global.System.Nullable(Of Decimal), ByVal bitShowTank As Global.System.Nullable(Of Boolean), ByVal chrCommentType As String, ByVal chrFirstInvoiceNumber As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (chrDriverID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(chrDriverID,String)
            End If
            If (chrDriverName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(chrDriverName,String)
            End If
            If (chrTicketNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(chrTicketNo,String)
            End If
            If (chrCoopName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(chrCoopName,String)
            End If
            If (chrCoopAddr1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(chrCoopAddr1,String)
            End If
            If (chrCoopAddr2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(chrCoopAddr2,String)
            End If
            If (chrBillingTime Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(chrBillingTime,String)
            End If
            If (chrCustomerID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(chrCustomerID,String)
            End If
            If (decInvoiceSubTotal.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(decInvoiceSubTotal.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (decSalesTaxOn.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(decSalesTaxOn.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (decSalesTax.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(11).Value = CType(decSalesTax.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (decInvoiceTotal.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(12).Value = CType(decInvoiceTotal.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (bitShowTank.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(bitShowTank.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (chrCommentType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(14).Value = CType(chrCommentType,String)
            End If
            If (chrFirstInvoiceNumber Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(15).Value = CType(chrFirstInvoiceNumber,String)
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
        Public Overloads Overridable Function GetData(ByVal chrDriverID As String, ByVal chrDriverName As String, ByVal chrTicketNo As String, ByVal chrCoopName As String, ByVal chrCoopAddr1 As String, ByVal chrCoopAddr2 As String, ByVal chrBillingTime As String, ByVal chrCustomerID As String, ByVal decInvoiceSubTotal As Global.System.Nullable(Of Decimal), ByVal decSalesTaxOn As Global.System.Nullable(Of Decimal), ByVal decSalesTax As Global.System.Nullable(Of Decimal), ByVal decInvoiceTotal As Global.System.Nullable(Of Decimal), ByVal bitShowTank As Global.System.Nullable(Of Boolean), ByVal chrCommentType As String, ByVal chrFirstInvoiceNumber As String) As ET2000TSDataSetDaily.GetInvoicePrintDetailXRDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (chrDriverID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(chrDriverID,String)
            End If
            If (chrDriverName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(chrDriverName,String)
            End If
            If (chrTicketNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(chrTicketNo,String)
            End If
            If (chrCoopName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(chrCoopName,String)
            End If
            If (chrCoopAddr1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(chrCoopAddr1,String)
            End If
            If (chrCoopAddr2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(chrCoopAddr2,String)
            End If
            If (chrBillingTime Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(chrBillingTime,String)
            End If
            If (chrCustomerID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(chrCustomerID,String)
            End If
            If (decInvoiceSubTotal.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(decInvoiceSubTotal.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (decSalesTaxOn.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(decSalesTaxOn.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (decSalesTax.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(11).Value = CType(decSalesTax.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (decInvoiceTotal.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(12).Value = CType(decInvoiceTotal.Value,Decimal)
            Else
                Me.Adapter.SelectCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (bitShowTank.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(bitShowTank.Value,Boolean)
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (chrCommentType Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(14).Value = CType(chrCommentType,String)
            End If
            If (chrFirstInvoiceNumber Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(15).Value = CType(chrFirstInvoiceNumber,String)
            End If
            Dim dataTable As ET2000TSDataSetDaily.GetInvoicePrintDetailXRDataTable = New ET2000TSDataSetDaily.GetInvoicePrintDetailXRDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
