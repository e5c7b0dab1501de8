Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class GetHosePipingInspectionDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            columncurrentdate = New Global.System.Data.DataColumn("currentdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columncurrentdate)
            columntrcktnknum = New Global.System.Data.DataColumn("trcktnknum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntrcktnknum)
            columndelhose1o = New Global.System.Data.DataColumn("delhose1o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose1o)
            columndelhose1d = New Global.System.Data.DataColumn("delhose1d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose1d)
            columndelhose1ex = New Global.System.Data.DataColumn("delhose1ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose1ex)
            columndelhose2o = New Global.System.Data.DataColumn("delhose2o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose2o)
            columndelhose2d = New Global.System.Data.DataColumn("delhose2d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose2d)
            columndelhose2ex = New Global.System.Data.DataColumn("delhose2ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose2ex)
            columndelhose3o = New Global.System.Data.DataColumn("delhose3o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose3o)
            columndelhose3d = New Global.System.Data.DataColumn("delhose3d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose3d)
            columndelhose3ex = New Global.System.Data.DataColumn("delhose3ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose3ex)
            columndelhose4o = New Global.System.Data.DataColumn("delhose4o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose4o)
            columndelhose4d = New Global.System.Data.DataColumn("delhose4d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose4d)
            columndelhose4ex = New Global.System.Data.DataColumn("delhose4ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose4ex)
            columndelhose5o = New Global.System.Data.DataColumn("delhose5o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose5o)
            columndelhose5d = New Global.System.Data.DataColumn("delhose5d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose5d)
            columndelhose5ex = New Global.System.Data.DataColumn("delhose5ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose5ex)
            columndelhose6o = New Global.System.Data.DataColumn("delhose6o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose6o)
            columndelhose6d = New Global.System.Data.DataColumn("delhose6d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose6d)
            columndelhose6ex = New Global.System.Data.DataColumn("delhose6ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose6ex)
            columndelhose7o = New Global.System.Data.DataColumn("delhose7o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose7o)
            columndelhose7d = New Global.System.Data.DataColumn("delhose7d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose7d)
            columndelhose7ex = New Global.System.Data.DataColumn("delhose7ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose7ex)
            columndelhose8o = New Global.System.Data.DataColumn("delhose8o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose8o)
            columndelhose8d = New Global.System.Data.DataColumn("delhose8d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose8d)
            columndelhose8ex = New Global.System.Data.DataColumn("delhose8ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose8ex)
            columndelhose9o = New Global.System.Data.DataColumn("delhose9o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose9o)
            columndelhose9d = New Global.System.Data.DataColumn("delhose9d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose9d)
            columndelhose9ex = New Global.System.Data.DataColumn("delhose9ex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columndelhose9ex)
            columnpiping1o = New Global.System.Data.DataColumn("piping1o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping1o)
            columnpiping1d = New Global.System.Data.DataColumn("piping1d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping1d)
            columnpiping1exp = New Global.System.Data.DataColumn("piping1exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping1exp)
            columnpiping2o = New Global.System.Data.DataColumn("piping2o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping2o)
            columnpiping2d = New Global.System.Data.DataColumn("piping2d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping2d)
            columnpiping2exp = New Global.System.Data.DataColumn("piping2exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping2exp)
            columnpiping3o = New Global.System.Data.DataColumn("piping3o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping3o)
            columnpiping3d = New Global.System.Data.DataColumn("piping3d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping3d)
            columnpiping3exp = New Global.System.Data.DataColumn("piping3exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping3exp)
            columnpiping4o = New Global.System.Data.DataColumn("piping4o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping4o)
            columnpiping4d = New Global.System.Data.DataColumn("piping4d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping4d)
            columnpiping4exp = New Global.System.Data.DataColumn("piping4exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping4exp)
            columnpiping5o = New Global.System.Data.DataColumn("piping5o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping5o)
            columnpiping5d = New Global.System.Data.DataColumn("piping5d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping5d)
            columnpiping5exp = New Global.System.Data.DataColumn("piping5exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping5exp)
            columnpiping6o = New Global.System.Data.DataColumn("piping6o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping6o)
            columnpiping6d = New Global.System.Data.DataColumn("piping6d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping6d)
            columnpiping6exp = New Global.System.Data.DataColumn("piping6exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping6exp)
            columnpiping7o = New Global.System.Data.DataColumn("piping7o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping7o)
            columnpiping7d = New Global.System.Data.DataColumn("piping7d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping7d)
            columnpiping7exp = New Global.System.Data.DataColumn("piping7exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping7exp)
            columnpiping8o = New Global.System.Data.DataColumn("piping8o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping8o)
            columnpiping8d = New Global.System.Data.DataColumn("piping8d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping8d)
            columnpiping8exp = New Global.System.Data.DataColumn("piping8exp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnpiping8exp)
            columnevalveo = New Global.System.Data.DataColumn("evalveo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnevalveo)
            columnevalved = New Global.System.Data.DataColumn("evalved", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnevalved)
            columnevalveexpl = New Global.System.Data.DataColumn("evalveexpl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnevalveexpl)
            columntank1o = New Global.System.Data.DataColumn("tank1o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntank1o)
            columntank1d = New Global.System.Data.DataColumn("tank1d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntank1d)
            columntank1expl = New Global.System.Data.DataColumn("tank1expl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntank1expl)
            columntank2o = New Global.System.Data.DataColumn("tank2o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntank2o)
            columntank2d = New Global.System.Data.DataColumn("tank2d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntank2d)
            columntank2expl = New Global.System.Data.DataColumn("tank2expl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntank2expl)
            columntank3o = New Global.System.Data.DataColumn("tank3o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntank3o)
            columntank3d = New Global.System.Data.DataColumn("tank3d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntank3d)
            columntank3expl = New Global.System.Data.DataColumn("tank3expl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntank3expl)
            columntank4o = New Global.System.Data.DataColumn("tank4o", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntank4o)
            columntank4d = New Global.System.Data.DataColumn("tank4d", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntank4d)
            columntank4expl = New Global.System.Data.DataColumn("tank4expl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntank4expl)
            columnhoseidnum = New Global.System.Data.DataColumn("hoseidnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnhoseidnum)
            columnhosedate = New Global.System.Data.DataColumn("hosedate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnhosedate)
            columntankok = New Global.System.Data.DataColumn("tankok", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columntankok)

            Me.columntrcktnknum.MaxLength = 10
            Me.columndelhose1ex.MaxLength = 50
            Me.columndelhose2ex.MaxLength = 50
            Me.columndelhose3ex.MaxLength = 50
            Me.columndelhose4ex.MaxLength = 50
            Me.columndelhose5ex.MaxLength = 50
            Me.columndelhose6ex.MaxLength = 50
            Me.columndelhose7ex.MaxLength = 50
            Me.columndelhose8ex.MaxLength = 50
            Me.columndelhose9ex.MaxLength = 50
            Me.columnpiping1exp.MaxLength = 50
            Me.columnpiping2exp.MaxLength = 50
            Me.columnpiping3exp.MaxLength = 50
            Me.columnpiping4exp.MaxLength = 50
            Me.columnpiping5exp.MaxLength = 50
            Me.columnpiping6exp.MaxLength = 50
            Me.columnpiping7exp.MaxLength = 50
            Me.columnpiping8exp.MaxLength = 50
            Me.columnevalveexpl.MaxLength = 50
            Me.columntank1expl.MaxLength = 50
            Me.columntank2expl.MaxLength = 50
            Me.columntank3expl.MaxLength = 50
            Me.columntank4expl.MaxLength = 50
            Me.columnhoseidnum.MaxLength = 15
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewGetHosePipingInspectionDataRow() As GetHosePipingInspectionDataRow
            Return CType(Me.NewRow, GetHosePipingInspectionDataRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetHosePipingInspectionDataRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetHosePipingInspectionDataRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GetHosePipingInspectionDataRowChanged(Me, New GetHosePipingInspectionDataRowChangeEvent(CType(e.Row, GetHosePipingInspectionDataRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GetHosePipingInspectionDataRowChanging(Me, New GetHosePipingInspectionDataRowChangeEvent(CType(e.Row, GetHosePipingInspectionDataRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GetHosePipingInspectionDataRowDeleted(Me, New GetHosePipingInspectionDataRowChangeEvent(CType(e.Row, GetHosePipingInspectionDataRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GetHosePipingInspectionDataRowDeleting(Me, New GetHosePipingInspectionDataRowChangeEvent(CType(e.Row, GetHosePipingInspectionDataRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveGetHosePipingInspectionDataRow(ByVal row As GetHosePipingInspectionDataRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "GetHosePipingInspectionDataDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class GetIntDeptTransferPrintDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnTicketID As Global.System.Data.DataColumn

        Private columnBillingDate As Global.System.Data.DataColumn

        Private columnBillingTime As Global.System.Data.DataColumn

        Private columnCoopName As Global.System.Data.DataColumn

        Private columnCoopAddr1 As Global.System.Data.DataColumn

        Private columnCoopAddr2 As Global.System.Data.DataColumn

        Private columnDriver As Global.System.Data.DataColumn

        Private columnReportTitle As Global.System.Data.DataColumn

        Private columnDetailLine As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "GetIntDeptTransferPrintDetail"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property TicketIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BillingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BillingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CoopNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CoopAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CoopAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ReportTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportTitle
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DetailLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailLine
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetIntDeptTransferPrintDetailRow
            Get
                Return CType(Me.Rows(index), GetIntDeptTransferPrintDetailRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event GetIntDeptTransferPrintDetailRowChanging As GetIntDeptTransferPrintDetailRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event GetIntDeptTransferPrintDetailRowChanged As GetIntDeptTransferPrintDetailRowChangeEventHandler

    End Class

End Class
