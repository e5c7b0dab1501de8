Namespace ET2000TSDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class GetHosePipingInspectionDataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "GetHosePipingInspectionData"
            tableMapping.ColumnMappings.Add("currentdate", "currentdate")
            tableMapping.ColumnMappings.Add("trcktnknum", "trcktnknum")
            tableMapping.ColumnMappings.Add("delhose1o", "delhose1o")
            tableMapping.ColumnMappings.Add("delhose1d", "delhose1d")
            tableMapping.ColumnMappings.Add("delhose1ex", "delhose1ex")
            tableMapping.ColumnMappings.Add("delhose2o", "delhose2o")
            tableMapping.ColumnMappings.Add("delhose2d", "delhose2d")
            tableMapping.ColumnMappings.Add("delhose2ex", "delhose2ex")
            tableMapping.ColumnMappings.Add("delhose3o", "delhose3o")
            tableMapping.ColumnMappings.Add("delhose3d", "delhose3d")
            tableMapping.ColumnMappings.Add("delhose3ex", "delhose3ex")
            tableMapping.ColumnMappings.Add("delhose4o", "delhose4o")
            tableMapping.ColumnMappings.Add("delhose4d", "delhose4d")
            tableMapping.ColumnMappings.Add("delhose4ex", "delhose4ex")
            tableMapping.ColumnMappings.Add("delhose5o", "delhose5o")
            tableMapping.ColumnMappings.Add("delhose5d", "delhose5d")
            tableMapping.ColumnMappings.Add("delhose5ex", "delhose5ex")
            tableMapping.ColumnMappings.Add("delhose6o", "delhose6o")
            tableMapping.ColumnMappings.Add("delhose6d", "delhose6d")
            tableMapping.ColumnMappings.Add("delhose6ex", "delhose6ex")
            tableMapping.ColumnMappings.Add("delhose7o", "delhose7o")
            tableMapping.ColumnMappings.Add("delhose7d", "delhose7d")
            tableMapping.ColumnMappings.Add("delhose7ex", "delhose7ex")
            tableMapping.ColumnMappings.Add("delhose8o", "delhose8o")
            tableMapping.ColumnMappings.Add("delhose8d", "delhose8d")
            tableMapping.ColumnMappings.Add("delhose8ex", "delhose8ex")
            tableMapping.ColumnMappings.Add("delhose9o", "delhose9o")
            tableMapping.ColumnMappings.Add("delhose9d", "delhose9d")
            tableMapping.ColumnMappings.Add("delhose9ex", "delhose9ex")
            tableMapping.ColumnMappings.Add("piping1o", "piping1o")
            tableMapping.ColumnMappings.Add("piping1d", "piping1d")
            tableMapping.ColumnMappings.Add("piping1exp", "piping1exp")
            tableMapping.ColumnMappings.Add("piping2o", "piping2o")
            tableMapping.ColumnMappings.Add("piping2d", "piping2d")
            tableMapping.ColumnMappings.Add("piping2exp", "piping2exp")
            tableMapping.ColumnMappings.Add("piping3o", "piping3o")
            tableMapping.ColumnMappings.Add("piping3d", "piping3d")
            tableMapping.ColumnMappings.Add("piping3exp", "piping3exp")
            tableMapping.ColumnMappings.Add("piping4o", "piping4o")
            tableMapping.ColumnMappings.Add("piping4d", "piping4d")
            tableMapping.ColumnMappings.Add("piping4exp", "piping4exp")
            tableMapping.ColumnMappings.Add("piping5o", "piping5o")
            tableMapping.ColumnMappings.Add("piping5d", "piping5d")
            tableMapping.ColumnMappings.Add("piping5exp", "piping5exp")
            tableMapping.ColumnMappings.Add("piping6o", "piping6o")
            tableMapping.ColumnMappings.Add("piping6d", "piping6d")
            tableMapping.ColumnMappings.Add("piping6exp", "piping6exp")
            tableMapping.ColumnMappings.Add("piping7o", "piping7o")
            tableMapping.ColumnMappings.Add("piping7d", "piping7d")
            tableMapping.ColumnMappings.Add("piping7exp", "piping7exp")
            tableMapping.ColumnMappings.Add("piping8o", "piping8o")
            tableMapping.ColumnMappings.Add("piping8d", "piping8d")
            tableMapping.ColumnMappings.Add("piping8exp", "piping8exp")
            tableMapping.ColumnMappings.Add("evalveo", "evalveo")
            tableMapping.ColumnMappings.Add("evalved", "evalved")
            tableMapping.ColumnMappings.Add("evalveexpl", "evalveexpl")
            tableMapping.ColumnMappings.Add("tank1o", "tank1o")
            tableMapping.ColumnMappings.Add("tank1d", "tank1d")
            tableMapping.ColumnMappings.Add("tank1expl", "tank1expl")
            tableMapping.ColumnMappings.Add("tank2o", "tank2o")
            tableMapping.ColumnMappings.Add("tank2d", "tank2d")
            tableMapping.ColumnMappings.Add("tank2expl", "tank2expl")
            tableMapping.ColumnMappings.Add("tank3o", "tank3o")
            tableMapping.ColumnMappings.Add("tank3d", "tank3d")
            tableMapping.ColumnMappings.Add("tank3expl", "tank3expl")
            tableMapping.ColumnMappings.Add("tank4o", "tank4o")
            tableMapping.ColumnMappings.Add("tank4d", "tank4d")
            tableMapping.ColumnMappings.Add("tank4expl", "tank4expl")
            tableMapping.ColumnMappings.Add("hoseidnum", "hoseidnum")
            tableMapping.ColumnMappings.Add("hosedate", "hosedate")
            tableMapping.ColumnMappings.Add("tankok", "tankok")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.Energy_Trac.My.MySettings.Default.ET2000TSConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "dbo.GetHosePipingInspectionData"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dtBillingDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 23, 3, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ET2000TSDataSet.GetHosePipingInspectionDataDataTable, ByVal dtBillingDate As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (dtBillingDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dtBillingDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal dtBillingDate As Global.System.Nullable(Of Date)) As ET2000TSDataSet.GetHosePipingInspectionDataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (dtBillingDate.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(dtBillingDate.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As ET2000TSDataSet.GetHosePipingInspectionDataDataTable = New ET2000TSDataSet.GetHosePipingInspectionDataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
