Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetFuelTaxItemsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGetFuelTaxItemsRow(ByVal row As GetFuelTaxItemsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGetFuelTaxItemsRow(ByVal item_no As String, ByVal state As String, ByVal tax_no As Decimal, ByVal tax_desc As String, ByVal tax_ledger As String, ByVal tax_units As String, ByVal tax_type As String, ByVal tax_amount As Decimal, ByVal exempt As String, ByVal ledgerflag As String) As GetFuelTaxItemsRow
            Dim rowGetFuelTaxItemsRow As GetFuelTaxItemsRow = CType(Me.NewRow,GetFuelTaxItemsRow)
            Dim columnValuesArray() As Object = New Object() {item_no, state, tax_no, tax_desc, tax_ledger, tax_units, tax_type, tax_amount, exempt, ledgerflag}
            rowGetFuelTaxItemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetFuelTaxItemsRow)
            Return rowGetFuelTaxItemsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetFuelTaxItemsDataTable = CType(MyBase.Clone,GetFuelTaxItemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetFuelTaxItemsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnitem_no = MyBase.Columns("item_no")
            Me.columnstate = MyBase.Columns("state")
            Me.columntax_no = MyBase.Columns("tax_no")
            Me.columntax_desc = MyBase.Columns("tax_desc")
            Me.columntax_ledger = MyBase.Columns("tax_ledger")
            Me.columntax_units = MyBase.Columns("tax_units")
            Me.columntax_type = MyBase.Columns("tax_type")
            Me.columntax_amount = MyBase.Columns("tax_amount")
            Me.columnexempt = MyBase.Columns("exempt")
            Me.columnledgerflag = MyBase.Columns("ledgerflag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnitem_no = New Global.System.Data.DataColumn("item_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnitem_no)
            Me.columnstate = New Global.System.Data.DataColumn("state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstate)
            Me.columntax_no = New Global.System.Data.DataColumn("tax_no", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax_no)
            Me.columntax_desc = New Global.System.Data.DataColumn("tax_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax_desc)
            Me.columntax_ledger = New Global.System.Data.DataColumn("tax_ledger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax_ledger)
            Me.columntax_units = New Global.System.Data.DataColumn("tax_units", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax_units)
            Me.columntax_type = New Global.System.Data.DataColumn("tax_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax_type)
            Me.columntax_amount = New Global.System.Data.DataColumn("tax_amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntax_amount)
            Me.columnexempt = New Global.System.Data.DataColumn("exempt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexempt)
            Me.columnledgerflag = New Global.System.Data.DataColumn("ledgerflag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnledgerflag)
            Me.columnitem_no.MaxLength = 15
            Me.columnstate.MaxLength = 2
            Me.columntax_desc.MaxLength = 30
            Me.columntax_ledger.MaxLength = 13
            Me.columntax_units.MaxLength = 1
            Me.columntax_type.MaxLength = 1
            Me.columnexempt.MaxLength = 1
            Me.columnledgerflag.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGetFuelTaxItemsRow() As GetFuelTaxItemsRow
            Return CType(Me.NewRow,GetFuelTaxItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetFuelTaxItemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetFuelTaxItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GetFuelTaxItemsRowChangedEvent) Is Nothing) Then
                RaiseEvent GetFuelTaxItemsRowChanged(Me, New GetFuelTaxItemsRowChangeEvent(CType(e.Row,GetFuelTaxItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetFuelTaxItemsRowChangingEvent) Is Nothing) Then
                RaiseEvent GetFuelTaxItemsRowChanging(Me, New GetFuelTaxItemsRowChangeEvent(CType(e.Row,GetFuelTaxItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetFuelTaxItemsRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetFuelTaxItemsRowDeleted(Me, New GetFuelTaxItemsRowChangeEvent(CType(e.Row,GetFuelTaxItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetFuelTaxItemsRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetFuelTaxItemsRowDeleting(Me, New GetFuelTaxItemsRowChangeEvent(CType(e.Row,GetFuelTaxItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGetFuelTaxItemsRow(ByVal row As GetFuelTaxItemsRow)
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
            attribute2.FixedValue = "GetFuelTaxItemsDataTable"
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
    Partial Public Class GetHosePipingInspectionDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncurrentdate As Global.System.Data.DataColumn
        
        Private columntrcktnknum As Global.System.Data.DataColumn
        
        Private columndelhose1o As Global.System.Data.DataColumn
        
        Private columndelhose1d As Global.System.Data.DataColumn
        
        Private columndelhose1ex As Global.System.Data.DataColumn
        
        Private columndelhose2o As Global.System.Data.DataColumn
        
        Private columndelhose2d As Global.System.Data.DataColumn
        
        Private columndelhose2ex As Global.System.Data.DataColumn
        
        Private columndelhose3o As Global.System.Data.DataColumn
        
        Private columndelhose3d As Global.System.Data.DataColumn
        
        Private columndelhose3ex As Global.System.Data.DataColumn
        
        Private columndelhose4o As Global.System.Data.DataColumn
        
        Private columndelhose4d As Global.System.Data.DataColumn
        
        Private columndelhose4ex As Global.System.Data.DataColumn
        
        Private columndelhose5o As Global.System.Data.DataColumn
        
        Private columndelhose5d As Global.System.Data.DataColumn
        
        Private columndelhose5ex As Global.System.Data.DataColumn
        
        Private columndelhose6o As Global.System.Data.DataColumn
        
        Private columndelhose6d As Global.System.Data.DataColumn
        
        Private columndelhose6ex As Global.System.Data.DataColumn
        
        Private columndelhose7o As Global.System.Data.DataColumn
        
        Private columndelhose7d As Global.System.Data.DataColumn
        
        Private columndelhose7ex As Global.System.Data.DataColumn
        
        Private columndelhose8o As Global.System.Data.DataColumn
        
        Private columndelhose8d As Global.System.Data.DataColumn
        
        Private columndelhose8ex As Global.System.Data.DataColumn
        
        Private columndelhose9o As Global.System.Data.DataColumn
        
        Private columndelhose9d As Global.System.Data.DataColumn
        
        Private columndelhose9ex As Global.System.Data.DataColumn
        
        Private columnpiping1o As Global.System.Data.DataColumn
        
        Private columnpiping1d As Global.System.Data.DataColumn
        
        Private columnpiping1exp As Global.System.Data.DataColumn
        
        Private columnpiping2o As Global.System.Data.DataColumn
        
        Private columnpiping2d As Global.System.Data.DataColumn
        
        Private columnpiping2exp As Global.System.Data.DataColumn
        
        Private columnpiping3o As Global.System.Data.DataColumn
        
        Private columnpiping3d As Global.System.Data.DataColumn
        
        Private columnpiping3exp As Global.System.Data.DataColumn
        
        Private columnpiping4o As Global.System.Data.DataColumn
        
        Private columnpiping4d As Global.System.Data.DataColumn
        
        Private columnpiping4exp As Global.System.Data.DataColumn
        
        Private columnpiping5o As Global.System.Data.DataColumn
        
        Private columnpiping5d As Global.System.Data.DataColumn
        
        Private columnpiping5exp As Global.System.Data.DataColumn
        
        Private columnpiping6o As Global.System.Data.DataColumn
        
        Private columnpiping6d As Global.System.Data.DataColumn
        
        Private columnpiping6exp As Global.System.Data.DataColumn
        
        Private columnpiping7o As Global.System.Data.DataColumn
        
        Private columnpiping7d As Global.System.Data.DataColumn
        
        Private columnpiping7exp As Global.System.Data.DataColumn
        
        Private columnpiping8o As Global.System.Data.DataColumn
        
        Private columnpiping8d As Global.System.Data.DataColumn
        
        Private columnpiping8exp As Global.System.Data.DataColumn
        
        Private columnevalveo As Global.System.Data.DataColumn
        
        Private columnevalved As Global.System.Data.DataColumn
        
        Private columnevalveexpl As Global.System.Data.DataColumn
        
        Private columntank1o As Global.System.Data.DataColumn
        
        Private columntank1d As Global.System.Data.DataColumn
        
        Private columntank1expl As Global.System.Data.DataColumn
        
        Private columntank2o As Global.System.Data.DataColumn
        
        Private columntank2d As Global.System.Data.DataColumn
        
        Private columntank2expl As Global.System.Data.DataColumn
        
        Private columntank3o As Global.System.Data.DataColumn
        
        Private columntank3d As Global.System.Data.DataColumn
        
        Private columntank3expl As Global.System.Data.DataColumn
        
        Private columntank4o As Global.System.Data.DataColumn
        
        Private columntank4d As Global.System.Data.DataColumn
        
        Private columntank4expl As Global.System.Data.DataColumn
        
        Private columnhoseidnum As Global.System.Data.DataColumn
        
        Private columnhosedate As Global.System.Data.DataColumn
        
        Private columntankok As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetHosePipingInspectionData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property currentdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrentdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property trcktnknumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrcktnknum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose1oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose1o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose1dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose1d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose1exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose1ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose2oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose2o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose2dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose2d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose2exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose2ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose3oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose3o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose3dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose3d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose3exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose3ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose4oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose4o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose4dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose4d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose4exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose4ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose5oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose5o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose5dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose5d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose5exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose5ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose6oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose6o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose6dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose6d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose6exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose6ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose7oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose7o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose7dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose7d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose7exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose7ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose8oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose8o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose8dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose8d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose8exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose8ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose9oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose9o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose9dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose9d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property delhose9exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose9ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping1oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping1o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping1dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping1d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping1expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping1exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping2oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping2o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property piping2dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping2d
            End Get
        End Property
        
    End Class
    
End Class
