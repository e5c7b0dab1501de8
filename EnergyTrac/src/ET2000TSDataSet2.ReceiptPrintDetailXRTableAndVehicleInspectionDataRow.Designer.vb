Partial Public Class ET2000TSDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GETReceiptPrintDetailXRDataTable
        Inherits Global.System.Data.TypedTableBase(Of GETReceiptPrintDetailXRRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GETReceiptPrintDetailXRRowChangedEvent) Is Nothing) Then
                RaiseEvent GETReceiptPrintDetailXRRowChanged(Me, New GETReceiptPrintDetailXRRowChangeEvent(CType(e.Row,GETReceiptPrintDetailXRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GETReceiptPrintDetailXRRowChangingEvent) Is Nothing) Then
                RaiseEvent GETReceiptPrintDetailXRRowChanging(Me, New GETReceiptPrintDetailXRRowChangeEvent(CType(e.Row,GETReceiptPrintDetailXRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GETReceiptPrintDetailXRRowDeletedEvent) Is Nothing) Then
                RaiseEvent GETReceiptPrintDetailXRRowDeleted(Me, New GETReceiptPrintDetailXRRowChangeEvent(CType(e.Row,GETReceiptPrintDetailXRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GETReceiptPrintDetailXRRowDeletingEvent) Is Nothing) Then
                RaiseEvent GETReceiptPrintDetailXRRowDeleting(Me, New GETReceiptPrintDetailXRRowChangeEvent(CType(e.Row,GETReceiptPrintDetailXRRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGETReceiptPrintDetailXRRow(ByVal row As GETReceiptPrintDetailXRRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            attribute2.FixedValue = "GETReceiptPrintDetailXRDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetVehicleInspectionDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetVehicleInspectionData As GetVehicleInspectionDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetVehicleInspectionData = CType(Me.Table,GetVehicleInspectionDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property loc_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.loc_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loc_no' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.loc_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property insp_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.insp_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'insp_date' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.insp_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property insp_time() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.insp_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'insp_time' in table 'GetVehicleInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.insp_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property odometer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.odometerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'odometer' in table 'GetVehicleInspectionData' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.odometerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property air_comp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.air_compColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'air_comp' in table 'GetVehicleInspectionData' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.air_compColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property battery() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.batteryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'battery' in table 'GetVehicleInspectionData' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.batteryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property body() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.bodyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'body' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.bodyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property brakeacces() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.brakeaccesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brakeacces' in table 'GetVehicleInspectionData' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.brakeaccesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property brake() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.brakeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'brake' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.brakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property clutch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.clutchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clutch' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.clutchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property driveline() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.drivelineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'driveline' in table 'GetVehicleInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.drivelineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property engine() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.engineColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'engine' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.engineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property exhaust() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.exhaustColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exhaust' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.exhaustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fuel_leak() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.fuel_leakColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fuel_leak' in table 'GetVehicleInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.fuel_leakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property oil_leak() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.oil_leakColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oil_leak' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.oil_leakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property coolant() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.coolantColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'coolant' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.coolantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fire_ext() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.fire_extColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fire_ext' in table 'GetVehicleInspectionData' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.fire_extColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property faxle() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.faxleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'faxle' in table 'GetVehicleInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetVehicleInspectionData.faxleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fuel_tanks() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetVehicleInspectionData.fuel_tanksColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fuel_tanks' in table 'GetVehicleInspectionData' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mud_flaps' in table 'GetVehicleInspectionData' is DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oil_press' in table 'GetVehicleInspectionData' is DBNul"& _ 
                            "l.", e)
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
        
    End Class
    
End Class
