Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetVehicleInspectionDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property no_defectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnno_defect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property remarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnremarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property truckIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntruckID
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As GetVehicleInspectionDataRow
            Get
                Return CType(Me.Rows(index),GetVehicleInspectionDataRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGetVehicleInspectionDataRow(ByVal row As GetVehicleInspectionDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGetVehicleInspectionDataRow( _
                    ByVal loc_no As String,  _
                    ByVal insp_date As Date,  _
                    ByVal insp_time As String,  _
                    ByVal odometer As Decimal,  _
                    ByVal air_comp As Boolean,  _
                    ByVal battery As Boolean,  _
                    ByVal body As Boolean,  _
                    ByVal brakeacces As Boolean,  _
                    ByVal brake As Boolean,  _
                    ByVal clutch As Boolean,  _
                    ByVal driveline As Boolean,  _
                    ByVal engine As Boolean,  _
                    ByVal exhaust As Boolean,  _
                    ByVal fuel_leak As Boolean,  _
                    ByVal oil_leak As Boolean,  _
                    ByVal coolant As Boolean,  _
                    ByVal fire_ext As Boolean,  _
                    ByVal faxle As Boolean,  _
                    ByVal fuel_tanks As Boolean,  _
                    ByVal heater As Boolean,  _
                    ByVal horn As Boolean,  _
                    ByVal lights As Boolean,  _
                    ByVal gauges As Boolean,  _
                    ByVal mirrors As Boolean,  _
                    ByVal mud_flaps As Boolean,  _
                    ByVal oil_press As Boolean,  _
                    ByVal placards As Boolean,  _
                    ByVal radiator As Boolean,  _
                    ByVal rear_end As Boolean,  _
                    ByVal safety As Boolean,  _
                    ByVal springs As Boolean,  _
                    ByVal steering As Boolean,  _
                    ByVal tachograph As Boolean,  _
                    ByVal tanks As Boolean,  _
                    ByVal tires As Boolean,  _
                    ByVal transmisn As Boolean,  _
                    ByVal hoses As Boolean,  _
                    ByVal wheels As Boolean,  _
                    ByVal windows As Boolean,  _
                    ByVal wipers As Boolean,  _
                    ByVal other As Boolean,  _
                    ByVal no_defect As Boolean,  _
                    ByVal remarks As String,  _
                    ByVal truckID As String,  _
                    ByVal CoopName As String,  _
                    ByVal CoopAddr1 As String,  _
                    ByVal CoopAddr2 As String) As GetVehicleInspectionDataRow
            Dim rowGetVehicleInspectionDataRow As GetVehicleInspectionDataRow = CType(Me.NewRow,GetVehicleInspectionDataRow)
            Dim columnValuesArray() As Object = New Object() {loc_no, insp_date, insp_time, odometer, air_comp, battery, body, brakeacces, brake, clutch, driveline, engine, exhaust, fuel_leak, oil_leak, coolant, fire_ext, faxle, fuel_tanks, heater, horn, lights, gauges, mirrors, mud_flaps, oil_press, placards, radiator, rear_end, safety, springs, steering, tachograph, tanks, tires, transmisn, hoses, wheels, windows, wipers, other, no_defect, remarks, truckID, CoopName, CoopAddr1, CoopAddr2}
            rowGetVehicleInspectionDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetVehicleInspectionDataRow)
            Return rowGetVehicleInspectionDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetVehicleInspectionDataDataTable = CType(MyBase.Clone,GetVehicleInspectionDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetVehicleInspectionDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnloc_no = MyBase.Columns("loc_no")
            Me.columninsp_date = MyBase.Columns("insp_date")
            Me.columninsp_time = MyBase.Columns("insp_time")
            Me.columnodometer = MyBase.Columns("odometer")
            Me.columnair_comp = MyBase.Columns("air_comp")
            Me.columnbattery = MyBase.Columns("battery")
            Me.columnbody = MyBase.Columns("body")
            Me.columnbrakeacces = MyBase.Columns("brakeacces")
            Me.columnbrake = MyBase.Columns("brake")
            Me.columnclutch = MyBase.Columns("clutch")
            Me.columndriveline = MyBase.Columns("driveline")
            Me.columnengine = MyBase.Columns("engine")
            Me.columnexhaust = MyBase.Columns("exhaust")
            Me.columnfuel_leak = MyBase.Columns("fuel_leak")
            Me.columnoil_leak = MyBase.Columns("oil_leak")
            Me.columncoolant = MyBase.Columns("coolant")
            Me.columnfire_ext = MyBase.Columns("fire_ext")
            Me.columnfaxle = MyBase.Columns("faxle")
            Me.columnfuel_tanks = MyBase.Columns("fuel_tanks")
            Me.columnheater = MyBase.Columns("heater")
            Me.columnhorn = MyBase.Columns("horn")
            Me.columnlights = MyBase.Columns("lights")
            Me.columngauges = MyBase.Columns("gauges")
            Me.columnmirrors = MyBase.Columns("mirrors")
            Me.columnmud_flaps = MyBase.Columns("mud_flaps")
            Me.columnoil_press = MyBase.Columns("oil_press")
            Me.columnplacards = MyBase.Columns("placards")
            Me.columnradiator = MyBase.Columns("radiator")
            Me.columnrear_end = MyBase.Columns("rear_end")
            Me.columnsafety = MyBase.Columns("safety")
            Me.columnsprings = MyBase.Columns("springs")
            Me.columnsteering = MyBase.Columns("steering")
            Me.columntachograph = MyBase.Columns("tachograph")
            Me.columntanks = MyBase.Columns("tanks")
            Me.columntires = MyBase.Columns("tires")
            Me.columntransmisn = MyBase.Columns("transmisn")
            Me.columnhoses = MyBase.Columns("hoses")
            Me.columnwheels = MyBase.Columns("wheels")
            Me.columnwindows = MyBase.Columns("windows")
            Me.columnwipers = MyBase.Columns("wipers")
            Me.columnother = MyBase.Columns("other")
            Me.columnno_defect = MyBase.Columns("no_defect")
            Me.columnremarks = MyBase.Columns("remarks")
            Me.columntruckID = MyBase.Columns("truckID")
            Me.columnCoopName = MyBase.Columns("CoopName")
            Me.columnCoopAddr1 = MyBase.Columns("CoopAddr1")
            Me.columnCoopAddr2 = MyBase.Columns("CoopAddr2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnloc_no = New Global.System.Data.DataColumn("loc_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloc_no)
            Me.columninsp_date = New Global.System.Data.DataColumn("insp_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsp_date)
            Me.columninsp_time = New Global.System.Data.DataColumn("insp_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninsp_time)
            Me.columnodometer = New Global.System.Data.DataColumn("odometer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnodometer)
            Me.columnair_comp = New Global.System.Data.DataColumn("air_comp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnair_comp)
            Me.columnbattery = New Global.System.Data.DataColumn("battery", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbattery)
            Me.columnbody = New Global.System.Data.DataColumn("body", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbody)
            Me.columnbrakeacces = New Global.System.Data.DataColumn("brakeacces", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrakeacces)
            Me.columnbrake = New Global.System.Data.DataColumn("brake", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbrake)
            Me.columnclutch = New Global.System.Data.DataColumn("clutch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclutch)
            Me.columndriveline = New Global.System.Data.DataColumn("driveline", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndriveline)
            Me.columnengine = New Global.System.Data.DataColumn("engine", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnengine)
            Me.columnexhaust = New Global.System.Data.DataColumn("exhaust", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexhaust)
            Me.columnfuel_leak = New Global.System.Data.DataColumn("fuel_leak", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfuel_leak)
            Me.columnoil_leak = New Global.System.Data.DataColumn("oil_leak", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoil_leak)
            Me.columncoolant = New Global.System.Data.DataColumn("coolant", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoolant)
            Me.columnfire_ext = New Global.System.Data.DataColumn("fire_ext", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfire_ext)
            Me.columnfaxle = New Global.System.Data.DataColumn("faxle", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfaxle)
            Me.columnfuel_tanks = New Global.System.Data.DataColumn("fuel_tanks", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfuel_tanks)
            Me.columnheater = New Global.System.Data.DataColumn("heater", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnheater)
            Me.columnhorn = New Global.System.Data.DataColumn("horn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhorn)
            Me.columnlights = New Global.System.Data.DataColumn("lights", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlights)
            Me.columngauges = New Global.System.Data.DataColumn("gauges", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngauges)
            Me.columnmirrors = New Global.System.Data.DataColumn("mirrors", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmirrors)
            Me.columnmud_flaps = New Global.System.Data.DataColumn("mud_flaps", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmud_flaps)
            Me.columnoil_press = New Global.System.Data.DataColumn("oil_press", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoil_press)
            Me.columnplacards = New Global.System.Data.DataColumn("placards", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplacards)
            Me.columnradiator = New Global.System.Data.DataColumn("radiator", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnradiator)
            Me.columnrear_end = New Global.System.Data.DataColumn("rear_end", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrear_end)
            Me.columnsafety = New Global.System.Data.DataColumn("safety", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsafety)
            Me.columnsprings = New Global.System.Data.DataColumn("springs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsprings)
            Me.columnsteering = New Global.System.Data.DataColumn("steering", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsteering)
            Me.columntachograph = New Global.System.Data.DataColumn("tachograph", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntachograph)
            Me.columntanks = New Global.System.Data.DataColumn("tanks", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntanks)
            Me.columntires = New Global.System.Data.DataColumn("tires", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntires)
            Me.columntransmisn = New Global.System.Data.DataColumn("transmisn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransmisn)
            Me.columnhoses = New Global.System.Data.DataColumn("hoses", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhoses)
            Me.columnwheels = New Global.System.Data.DataColumn("wheels", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwheels)
            Me.columnwindows = New Global.System.Data.DataColumn("windows", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwindows)
            Me.columnwipers = New Global.System.Data.DataColumn("wipers", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwipers)
            Me.columnother = New Global.System.Data.DataColumn("other", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother)
            Me.columnno_defect = New Global.System.Data.DataColumn("no_defect", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno_defect)
            Me.columnremarks = New Global.System.Data.DataColumn("remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremarks)
            Me.columntruckID = New Global.System.Data.DataColumn("truckID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntruckID)
            Me.columnCoopName = New Global.System.Data.DataColumn("CoopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopName)
            Me.columnCoopAddr1 = New Global.System.Data.DataColumn("CoopAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopAddr1)
            Me.columnCoopAddr2 = New Global.System.Data.DataColumn("CoopAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopAddr2)
            Me.columnloc_no.MaxLength = 3
            Me.columninsp_time.MaxLength = 5
            Me.columnremarks.MaxLength = 120
            Me.columntruckID.MaxLength = 10
            Me.columnCoopName.ReadOnly = true
            Me.columnCoopName.MaxLength = 30
            Me.columnCoopAddr1.ReadOnly = true
            Me.columnCoopAddr1.MaxLength = 30
            Me.columnCoopAddr2.ReadOnly = true
            Me.columnCoopAddr2.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGetVehicleInspectionDataRow() As GetVehicleInspectionDataRow
            Return CType(Me.NewRow,GetVehicleInspectionDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetVehicleInspectionDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetVehicleInspectionDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetVehicleInspectionDataRowChangedEvent) Is Nothing) Then
                RaiseEvent GetVehicleInspectionDataRowChanged(Me, New GetVehicleInspectionDataRowChangeEvent(CType(e.Row,GetVehicleInspectionDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetVehicleInspectionDataRowChangingEvent) Is Nothing) Then
                RaiseEvent GetVehicleInspectionDataRowChanging(Me, New GetVehicleInspectionDataRowChangeEvent(CType(e.Row,GetVehicleInspectionDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetVehicleInspectionDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetVehicleInspectionDataRowDeleted(Me, New GetVehicleInspectionDataRowChangeEvent(CType(e.Row,GetVehicleInspectionDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetVehicleInspectionDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetVehicleInspectionDataRowDeleting(Me, New GetVehicleInspectionDataRowChangeEvent(CType(e.Row,GetVehicleInspectionDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGetVehicleInspectionDataRow(ByVal row As GetVehicleInspectionDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ET2000TSDataSet = New ET2000TSDataSet()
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
            attribute2.FixedValue = "GetVehicleInspectionDataDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GetVoidDeliveryDocumentListDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnticket_no As Global.System.Data.DataColumn
        
        Private columnbdate As Global.System.Data.DataColumn
        
        Private columnTicketDesc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetVoidDeliveryDocumentList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetVoidDeliveryDocumentListRowChanging As GetVoidDeliveryDocumentListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetVoidDeliveryDocumentListRowChanged As GetVoidDeliveryDocumentListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetVoidDeliveryDocumentListRowDeleting As GetVoidDeliveryDocumentListRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GetVoidDeliveryDocumentListRowDeleted As GetVoidDeliveryDocumentListRowChangeEventHandler
        
    End Class
    
End Class
