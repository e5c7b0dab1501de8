Option Strict Off
Option Explicit On

Namespace ET2000TSDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class GetVehicleInspectionDataTableAdapter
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
            tableMapping.DataSetTable = "GetVehicleInspectionData"
            tableMapping.ColumnMappings.Add("loc_no", "loc_no")
            tableMapping.ColumnMappings.Add("insp_date", "insp_date")
            tableMapping.ColumnMappings.Add("insp_time", "insp_time")
            tableMapping.ColumnMappings.Add("odometer", "odometer")
            tableMapping.ColumnMappings.Add("air_comp", "air_comp")
            tableMapping.ColumnMappings.Add("battery", "battery")
            tableMapping.ColumnMappings.Add("body", "body")
            tableMapping.ColumnMappings.Add("brakeacces", "brakeacces")
            tableMapping.ColumnMappings.Add("brake", "brake")
            tableMapping.ColumnMappings.Add("clutch", "clutch")
            tableMapping.ColumnMappings.Add("driveline", "driveline")
            tableMapping.ColumnMappings.Add("engine", "engine")
            tableMapping.ColumnMappings.Add("exhaust", "exhaust")
            tableMapping.ColumnMappings.Add("fuel_leak", "fuel_leak")
            tableMapping.ColumnMappings.Add("oil_leak", "oil_leak")
            tableMapping.ColumnMappings.Add("coolant", "coolant")
            tableMapping.ColumnMappings.Add("fire_ext", "fire_ext")
            tableMapping.ColumnMappings.Add("faxle", "faxle")
            tableMapping.ColumnMappings.Add("fuel_tanks", "fuel_tanks")
            tableMapping.ColumnMappings.Add("heater", "heater")
            tableMapping.ColumnMappings.Add("horn", "horn")
            tableMapping.ColumnMappings.Add("lights", "lights")
            tableMapping.ColumnMappings.Add("gauges", "gauges")
            tableMapping.ColumnMappings.Add("mirrors", "mirrors")
            tableMapping.ColumnMappings.Add("mud_flaps", "mud_flaps")
            tableMapping.ColumnMappings.Add("oil_press", "oil_press")
            tableMapping.ColumnMappings.Add("placards", "placards")
            tableMapping.ColumnMappings.Add("radiator", "radiator")
            tableMapping.ColumnMappings.Add("rear_end", "rear_end")
            tableMapping.ColumnMappings.Add("safety", "safety")
            tableMapping.ColumnMappings.Add("springs", "springs")
            tableMapping.ColumnMappings.Add("steering", "steering")
            tableMapping.ColumnMappings.Add("tachograph", "tachograph")
            tableMapping.ColumnMappings.Add("tanks", "tanks")
            tableMapping.ColumnMappings.Add("tires", "tires")
            tableMapping.ColumnMappings.Add("transmisn", "transmisn")
            tableMapping.ColumnMappings.Add("hoses", "hoses")
            tableMapping.ColumnMappings.Add("wheels", "wheels")
            tableMapping.ColumnMappings.Add("windows", "windows")
            tableMapping.ColumnMappings.Add("wipers", "wipers")
            tableMapping.ColumnMappings.Add("other", "other")
            tableMapping.ColumnMappings.Add("no_defect", "no_defect")
            tableMapping.ColumnMappings.Add("remarks", "remarks")
            tableMapping.ColumnMappings.Add("truckID", "truckID")
            tableMapping.ColumnMappings.Add("CoopName", "CoopName")
            tableMapping.ColumnMappings.Add("CoopAddr1", "CoopAddr1")
            tableMapping.ColumnMappings.Add("CoopAddr2", "CoopAddr2")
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
            Me._commandCollection(0).CommandText = "dbo.GetVehicleInspectionData"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtBillingDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrLocNo", Global.System.Data.SqlDbType.Char, 3, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrCoopName", Global.System.Data.SqlDbType.Char, 30, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrCoopAdr1", Global.System.Data.SqlDbType.Char, 30, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@chrCoopAdr2", Global.System.Data.SqlDbType.Char, 30, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ET2000TSDataSet2.GetVehicleInspectionDataDataTable, ByVal dtBillingDate As Global.System.Nullable(Of Date), ByVal chrLocNo As String, ByVal chrCoopName As String, ByVal chrCoopAdr1 As String, ByVal chrCoopAdr2 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (dtBillingDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dtBillingDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (chrLocNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(chrLocNo,String)
            End If
            If (chrCoopName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(chrCoopName,String)
            End If
            If (chrCoopAdr1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(chrCoopAdr1,String)
            End If
            If (chrCoopAdr2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(chrCoopAdr2,String)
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
        Public Overloads Overridable Function GetData(ByVal dtBillingDate As Global.System.Nullable(Of Date), ByVal chrLocNo As String, ByVal chrCoopName As String, ByVal chrCoopAdr1 As String, ByVal chrCoopAdr2 As String) As ET2000TSDataSet2.GetVehicleInspectionDataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (dtBillingDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dtBillingDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (chrLocNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(chrLocNo,String)
            End If
            If (chrCoopName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(chrCoopName,String)
            End If
            If (chrCoopAdr1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(chrCoopAdr1,String)
            End If
            If (chrCoopAdr2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(chrCoopAdr2,String)
            End If
            Dim dataTable As ET2000TSDataSet2.GetVehicleInspectionDataDataTable = New ET2000TSDataSet2.GetVehicleInspectionDataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
