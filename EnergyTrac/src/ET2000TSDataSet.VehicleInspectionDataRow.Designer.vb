Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetVehicleInspectionDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fuel_tanks() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.fuel_tanksColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fuel_tanks' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.fuel_tanksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property heater() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.heaterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'heater' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.heaterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property horn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.hornColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'horn' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.hornColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lights() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.lightsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lights' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.lightsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gauges() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.gaugesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gauges' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.gaugesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mirrors() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.mirrorsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mirrors' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.mirrorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mud_flaps() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.mud_flapsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mud_flaps' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.mud_flapsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property oil_press() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.oil_pressColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oil_press' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.oil_pressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property placards() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.placardsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'placards' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.placardsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property radiator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.radiatorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'radiator' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.radiatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rear_end() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.rear_endColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rear_end' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.rear_endColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property safety() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.safetyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'safety' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.safetyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property springs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.springsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'springs' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.springsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property steering() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.steeringColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'steering' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.steeringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tachograph() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.tachographColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tachograph' in table 'GetVehicleInspectionData' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.tachographColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tanks() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.tanksColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tanks' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.tanksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tires() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.tiresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tires' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.tiresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property transmisn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.transmisnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transmisn' in table 'GetVehicleInspectionData' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.transmisnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hoses() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.hosesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hoses' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.hosesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wheels() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.wheelsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wheels' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.wheelsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property windows() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.windowsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'windows' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.windowsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wipers() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.wipersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wipers' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.wipersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property other() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.otherColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'other' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.otherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property no_defect() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.no_defectColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no_defect' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.no_defectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property remarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.remarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'remarks' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.remarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property truckID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.truckIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'truckID' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.truckIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.CoopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.CoopAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.CoopAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isloc_noNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.loc_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setloc_noNull()
            Me(Me.tableGetVehicleInspectionData.loc_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isinsp_dateNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.insp_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setinsp_dateNull()
            Me(Me.tableGetVehicleInspectionData.insp_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isinsp_timeNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.insp_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setinsp_timeNull()
            Me(Me.tableGetVehicleInspectionData.insp_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsodometerNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.odometerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetodometerNull()
            Me(Me.tableGetVehicleInspectionData.odometerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isair_compNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.air_compColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setair_compNull()
            Me(Me.tableGetVehicleInspectionData.air_compColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbatteryNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.batteryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbatteryNull()
            Me(Me.tableGetVehicleInspectionData.batteryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbodyNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.bodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbodyNull()
            Me(Me.tableGetVehicleInspectionData.bodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbrakeaccesNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.brakeaccesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbrakeaccesNull()
            Me(Me.tableGetVehicleInspectionData.brakeaccesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsbrakeNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.brakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetbrakeNull()
            Me(Me.tableGetVehicleInspectionData.brakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsclutchNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.clutchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetclutchNull()
            Me(Me.tableGetVehicleInspectionData.clutchColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
