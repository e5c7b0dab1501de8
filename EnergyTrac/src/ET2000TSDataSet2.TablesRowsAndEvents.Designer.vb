Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSet2
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub GetVehicleInspectionDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetVehicleInspectionDataRowChangeEvent)

    Public Delegate Sub GetIntDeptTransferPrintDetailXRRowChangeEventHandler(ByVal sender As Object, ByVal e As GetIntDeptTransferPrintDetailXRRowChangeEvent)

    Public Delegate Sub GETReceiptPrintDetailXRRowChangeEventHandler(ByVal sender As Object, ByVal e As GETReceiptPrintDetailXRRowChangeEvent)
    
    Partial Public Class GetVehicleInspectionDataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tachograph() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.tachographColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tachograph' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.tachographColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property transmisn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.transmisnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transmisn' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.transmisnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isloc_noNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.loc_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setloc_noNull()
            Me(Me.tableGetVehicleInspectionData.loc_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinsp_dateNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.insp_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinsp_dateNull()
            Me(Me.tableGetVehicleInspectionData.insp_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isinsp_timeNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.insp_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setinsp_timeNull()
            Me(Me.tableGetVehicleInspectionData.insp_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsodometerNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.odometerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetodometerNull()
            Me(Me.tableGetVehicleInspectionData.odometerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isair_compNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.air_compColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setair_compNull()
            Me(Me.tableGetVehicleInspectionData.air_compColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbatteryNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.batteryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbatteryNull()
            Me(Me.tableGetVehicleInspectionData.batteryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbodyNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.bodyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbodyNull()
            Me(Me.tableGetVehicleInspectionData.bodyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbrakeaccesNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.brakeaccesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbrakeaccesNull()
            Me(Me.tableGetVehicleInspectionData.brakeaccesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbrakeNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.brakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbrakeNull()
            Me(Me.tableGetVehicleInspectionData.brakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclutchNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.clutchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclutchNull()
            Me(Me.tableGetVehicleInspectionData.clutchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdrivelineNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.drivelineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdrivelineNull()
            Me(Me.tableGetVehicleInspectionData.drivelineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsengineNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.engineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetengineNull()
            Me(Me.tableGetVehicleInspectionData.engineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsexhaustNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.exhaustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetexhaustNull()
            Me(Me.tableGetVehicleInspectionData.exhaustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfuel_leakNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.fuel_leakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfuel_leakNull()
            Me(Me.tableGetVehicleInspectionData.fuel_leakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoil_leakNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.oil_leakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoil_leakNull()
            Me(Me.tableGetVehicleInspectionData.oil_leakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscoolantNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.coolantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcoolantNull()
            Me(Me.tableGetVehicleInspectionData.coolantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfire_extNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.fire_extColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfire_extNull()
            Me(Me.tableGetVehicleInspectionData.fire_extColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaxleNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.faxleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaxleNull()
            Me(Me.tableGetVehicleInspectionData.faxleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfuel_tanksNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.fuel_tanksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfuel_tanksNull()
            Me(Me.tableGetVehicleInspectionData.fuel_tanksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsheaterNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.heaterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetheaterNull()
            Me(Me.tableGetVehicleInspectionData.heaterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshornNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.hornColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethornNull()
            Me(Me.tableGetVehicleInspectionData.hornColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslightsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.lightsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlightsNull()
            Me(Me.tableGetVehicleInspectionData.lightsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgaugesNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.gaugesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgaugesNull()
            Me(Me.tableGetVehicleInspectionData.gaugesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmirrorsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.mirrorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmirrorsNull()
            Me(Me.tableGetVehicleInspectionData.mirrorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismud_flapsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.mud_flapsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmud_flapsNull()
            Me(Me.tableGetVehicleInspectionData.mud_flapsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoil_pressNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.oil_pressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoil_pressNull()
            Me(Me.tableGetVehicleInspectionData.oil_pressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplacardsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.placardsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplacardsNull()
            Me(Me.tableGetVehicleInspectionData.placardsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsradiatorNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.radiatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetradiatorNull()
            Me(Me.tableGetVehicleInspectionData.radiatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrear_endNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.rear_endColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrear_endNull()
            Me(Me.tableGetVehicleInspectionData.rear_endColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssafetyNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.safetyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsafetyNull()
            Me(Me.tableGetVehicleInspectionData.safetyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsspringsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.springsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetspringsNull()
            Me(Me.tableGetVehicleInspectionData.springsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssteeringNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.steeringColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsteeringNull()
            Me(Me.tableGetVehicleInspectionData.steeringColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstachographNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.tachographColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettachographNull()
            Me(Me.tableGetVehicleInspectionData.tachographColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstanksNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.tanksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettanksNull()
            Me(Me.tableGetVehicleInspectionData.tanksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstiresNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.tiresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettiresNull()
            Me(Me.tableGetVehicleInspectionData.tiresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstransmisnNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.transmisnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettransmisnNull()
            Me(Me.tableGetVehicleInspectionData.transmisnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshosesNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.hosesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethosesNull()
            Me(Me.tableGetVehicleInspectionData.hosesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswheelsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.wheelsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwheelsNull()
            Me(Me.tableGetVehicleInspectionData.wheelsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswindowsNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.windowsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwindowsNull()
            Me(Me.tableGetVehicleInspectionData.windowsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswipersNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.wipersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwipersNull()
            Me(Me.tableGetVehicleInspectionData.wipersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsotherNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.otherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetotherNull()
            Me(Me.tableGetVehicleInspectionData.otherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isno_defectNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.no_defectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setno_defectNull()
            Me(Me.tableGetVehicleInspectionData.no_defectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsremarksNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.remarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetremarksNull()
            Me(Me.tableGetVehicleInspectionData.remarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstruckIDNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.truckIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettruckIDNull()
            Me(Me.tableGetVehicleInspectionData.truckIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetVehicleInspectionData.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetVehicleInspectionData.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetVehicleInspectionData.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetVehicleInspectionData.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetVehicleInspectionDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetVehicleInspectionDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetVehicleInspectionDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetVehicleInspectionDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class GetIntDeptTransferPrintDetailXRDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ET2000TSDataSet2 = New ET2000TSDataSet2()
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
            attribute2.FixedValue = "GetIntDeptTransferPrintDetailXRDataTable"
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
    
    Partial Public Class GetIntDeptTransferPrintDetailXRRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetIntDeptTransferPrintDetailXR = CType(Me.Table,GetIntDeptTransferPrintDetailXRDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetailXR.TicketIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketID' in table 'GetIntDeptTransferPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetailXR.TicketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetailXR.BillingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingDate' in table 'GetIntDeptTransferPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetailXR.BillingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetailXR.BillingTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTime' in table 'GetIntDeptTransferPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetailXR.BillingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetailXR.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GetIntDeptTransferPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetailXR.CoopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetailXR.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GetIntDeptTransferPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetailXR.CoopAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetailXR.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GetIntDeptTransferPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetailXR.CoopAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetailXR.DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver' in table 'GetIntDeptTransferPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetailXR.DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetailXR.ReportTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportTitle' in table 'GetIntDeptTransferPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetailXR.ReportTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetailXR.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GetIntDeptTransferPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetailXR.DetailLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORIGINATING_LOCATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetailXR.ORIGINATING_LOCATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORIGINATING LOCATION' in table 'GetIntDeptTransferPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetailXR.ORIGINATING_LOCATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Destination_Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetailXR.Destination_LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Destination Location' in table 'GetIntDeptTransferPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetailXR.Destination_LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITEM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetailXR.ITEMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM' in table 'GetIntDeptTransferPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetailXR.ITEMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetIntDeptTransferPrintDetailXR.DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRIPTION' in table 'GetIntDeptTransferPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetIntDeptTransferPrintDetailXR.DESCRIPTIONColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class GetIntDeptTransferPrintDetailXRRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetIntDeptTransferPrintDetailXRRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetIntDeptTransferPrintDetailXRRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetIntDeptTransferPrintDetailXRRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class GETReceiptPrintDetailXRDataTable
        
        Private columnTicketID As Global.System.Data.DataColumn
        
        Private columnBillingDate As Global.System.Data.DataColumn
        
        Private columnBillingTime As Global.System.Data.DataColumn
        
        Private columnCoopName As Global.System.Data.DataColumn
        
        Private columnCoopAddr1 As Global.System.Data.DataColumn
        
        Private columnCoopAddr2 As Global.System.Data.DataColumn
        
        Private columnDriver As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnCustomerAddr1 As Global.System.Data.DataColumn
        
        Private columnCustomerCityStZip As Global.System.Data.DataColumn
        
        Private columnDetailLine As Global.System.Data.DataColumn
        
        Private columnTicketComment As Global.System.Data.DataColumn
        
        Private columnpayType As Global.System.Data.DataColumn
        
        Private columnCardType As Global.System.Data.DataColumn
        
        Private columnDEPT As Global.System.Data.DataColumn
        
        Private _columnDEPARTMENT_NAME_ As Global.System.Data.DataColumn
        
        Private columnTERMS As Global.System.Data.DataColumn
        
        Private columnTERMS_DESCRIPTION As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GETReceiptPrintDetailXR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerCityStZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerCityStZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetailLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property payTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpayType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CardTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPARTMENT_NAME_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPARTMENT_NAME_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TERMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTERMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TERMS_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTERMS_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GETReceiptPrintDetailXRRow
            Get
                Return CType(Me.Rows(index),GETReceiptPrintDetailXRRow)
            End Get
        End Property
        
        Public Event GETReceiptPrintDetailXRRowChanging As GETReceiptPrintDetailXRRowChangeEventHandler
        
        Public Event GETReceiptPrintDetailXRRowChanged As GETReceiptPrintDetailXRRowChangeEventHandler
        
        Public Event GETReceiptPrintDetailXRRowDeleting As GETReceiptPrintDetailXRRowChangeEventHandler
        
        Public Event GETReceiptPrintDetailXRRowDeleted As GETReceiptPrintDetailXRRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGETReceiptPrintDetailXRRow(ByVal row As GETReceiptPrintDetailXRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGETReceiptPrintDetailXRRow(ByVal TicketID As String, ByVal BillingDate As Date, ByVal BillingTime As String, ByVal CoopName As String, ByVal CoopAddr1 As String, ByVal CoopAddr2 As String, ByVal Driver As String, ByVal CustomerName As String, ByVal CustomerAddr1 As String, ByVal CustomerCityStZip As String, ByVal DetailLine As String, ByVal TicketComment As String, ByVal payType As String, ByVal CardType As String, ByVal DEPT As String, ByVal _DEPARTMENT_NAME_ As String, ByVal TERMS As String, ByVal TERMS_DESCRIPTION As String) As GETReceiptPrintDetailXRRow
            Dim rowGETReceiptPrintDetailXRRow As GETReceiptPrintDetailXRRow = CType(Me.NewRow,GETReceiptPrintDetailXRRow)
            Dim columnValuesArray() As Object = New Object() {TicketID, BillingDate, BillingTime, CoopName, CoopAddr1, CoopAddr2, Driver, CustomerName, CustomerAddr1, CustomerCityStZip, DetailLine, TicketComment, payType, CardType, DEPT, _DEPARTMENT_NAME_, TERMS, TERMS_DESCRIPTION}
            rowGETReceiptPrintDetailXRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGETReceiptPrintDetailXRRow)
            Return rowGETReceiptPrintDetailXRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GETReceiptPrintDetailXRDataTable = CType(MyBase.Clone,GETReceiptPrintDetailXRDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GETReceiptPrintDetailXRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTicketID = MyBase.Columns("TicketID")
            Me.columnBillingDate = MyBase.Columns("BillingDate")
            Me.columnBillingTime = MyBase.Columns("BillingTime")
            Me.columnCoopName = MyBase.Columns("CoopName")
            Me.columnCoopAddr1 = MyBase.Columns("CoopAddr1")
            Me.columnCoopAddr2 = MyBase.Columns("CoopAddr2")
            Me.columnDriver = MyBase.Columns("Driver")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnCustomerAddr1 = MyBase.Columns("CustomerAddr1")
            Me.columnCustomerCityStZip = MyBase.Columns("CustomerCityStZip")
            Me.columnDetailLine = MyBase.Columns("DetailLine")
            Me.columnTicketComment = MyBase.Columns("TicketComment")
            Me.columnpayType = MyBase.Columns("payType")
            Me.columnCardType = MyBase.Columns("CardType")
            Me.columnDEPT = MyBase.Columns("DEPT")
            Me._columnDEPARTMENT_NAME_ = MyBase.Columns("DEPARTMENT NAME'")
            Me.columnTERMS = MyBase.Columns("TERMS")
            Me.columnTERMS_DESCRIPTION = MyBase.Columns("TERMS DESCRIPTION")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTicketID = New Global.System.Data.DataColumn("TicketID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketID)
            Me.columnBillingDate = New Global.System.Data.DataColumn("BillingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingDate)
            Me.columnBillingTime = New Global.System.Data.DataColumn("BillingTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTime)
            Me.columnCoopName = New Global.System.Data.DataColumn("CoopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopName)
            Me.columnCoopAddr1 = New Global.System.Data.DataColumn("CoopAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopAddr1)
            Me.columnCoopAddr2 = New Global.System.Data.DataColumn("CoopAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopAddr2)
            Me.columnDriver = New Global.System.Data.DataColumn("Driver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriver)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnCustomerAddr1 = New Global.System.Data.DataColumn("CustomerAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerAddr1)
            Me.columnCustomerCityStZip = New Global.System.Data.DataColumn("CustomerCityStZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerCityStZip)
            Me.columnDetailLine = New Global.System.Data.DataColumn("DetailLine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailLine)
            Me.columnTicketComment = New Global.System.Data.DataColumn("TicketComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketComment)
            Me.columnpayType = New Global.System.Data.DataColumn("payType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayType)
            Me.columnCardType = New Global.System.Data.DataColumn("CardType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardType)
            Me.columnDEPT = New Global.System.Data.DataColumn("DEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT)
            Me._columnDEPARTMENT_NAME_ = New Global.System.Data.DataColumn("DEPARTMENT NAME'", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnDEPARTMENT_NAME_)
            Me.columnTERMS = New Global.System.Data.DataColumn("TERMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTERMS)
            Me.columnTERMS_DESCRIPTION = New Global.System.Data.DataColumn("TERMS DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTERMS_DESCRIPTION)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGETReceiptPrintDetailXRRow() As GETReceiptPrintDetailXRRow
            Return CType(Me.NewRow,GETReceiptPrintDetailXRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GETReceiptPrintDetailXRRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GETReceiptPrintDetailXRRow)
        End Function
    End Class
    
    Partial Public Class GETReceiptPrintDetailXRRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketIDNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.TicketIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketIDNull()
            Me(Me.tableGETReceiptPrintDetailXR.TicketIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGETReceiptPrintDetailXR.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGETReceiptPrintDetailXR.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGETReceiptPrintDetailXR.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGETReceiptPrintDetailXR.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGETReceiptPrintDetailXR.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGETReceiptPrintDetailXR.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableGETReceiptPrintDetailXR.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CustomerAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerAddr1Null()
            Me(Me.tableGETReceiptPrintDetailXR.CustomerAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerCityStZipNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CustomerCityStZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerCityStZipNull()
            Me(Me.tableGETReceiptPrintDetailXR.CustomerCityStZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGETReceiptPrintDetailXR.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketCommentNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.TicketCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketCommentNull()
            Me(Me.tableGETReceiptPrintDetailXR.TicketCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspayTypeNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.payTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpayTypeNull()
            Me(Me.tableGETReceiptPrintDetailXR.payTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCardTypeNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CardTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCardTypeNull()
            Me(Me.tableGETReceiptPrintDetailXR.CardTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPTNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.DEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPTNull()
            Me(Me.tableGETReceiptPrintDetailXR.DEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPARTMENT_NAME_Null() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR._DEPARTMENT_NAME_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPARTMENT_NAME_Null()
            Me(Me.tableGETReceiptPrintDetailXR._DEPARTMENT_NAME_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTERMSNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.TERMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTERMSNull()
            Me(Me.tableGETReceiptPrintDetailXR.TERMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTERMS_DESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.TERMS_DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTERMS_DESCRIPTIONNull()
            Me(Me.tableGETReceiptPrintDetailXR.TERMS_DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GETReceiptPrintDetailXRRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GETReceiptPrintDetailXRRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GETReceiptPrintDetailXRRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GETReceiptPrintDetailXRRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
