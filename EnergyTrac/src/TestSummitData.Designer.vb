Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TestSummitData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class TestSummitData
    Inherits Global.System.Data.DataSet

    Private tablePetroCus As PetroCusDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("PetroCus")) Is Nothing) Then
                MyBase.Tables.Add(New PetroCusDataTable(ds.Tables("PetroCus")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property PetroCus() As PetroCusDataTable
        Get
            Return Me.tablePetroCus
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TestSummitData = CType(MyBase.Clone, TestSummitData)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("PetroCus")) Is Nothing) Then
                MyBase.Tables.Add(New PetroCusDataTable(ds.Tables("PetroCus")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePetroCus = CType(MyBase.Tables("PetroCus"), PetroCusDataTable)
        If (initTable = True) Then
            If (Not (Me.tablePetroCus) Is Nothing) Then
                Me.tablePetroCus.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "TestSummitData"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TestSummitData.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePetroCus = New PetroCusDataTable()
        MyBase.Tables.Add(Me.tablePetroCus)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializePetroCus() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As TestSummitData = New TestSummitData()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class PetroCusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnPTCUS_CUS_NO As Global.System.Data.DataColumn

        Private columnPTCUS_LAST_NAME As Global.System.Data.DataColumn

        Private columnPTCUS_FIRST_NAME As Global.System.Data.DataColumn

        Private columnPTCUS_MID_INIT As Global.System.Data.DataColumn

        Private columnPTCUS_NAME_SUFFX As Global.System.Data.DataColumn

        Private columnPTCUS_ADDR As Global.System.Data.DataColumn

        Private columnPTCUS_ADDR2 As Global.System.Data.DataColumn

        Private columnPTCUS_CITY As Global.System.Data.DataColumn

        Private columnPTCUS_STATE As Global.System.Data.DataColumn

        Private columnPTCUS_ZIP As Global.System.Data.DataColumn

        Private columnPTCUS_LOCAL1 As Global.System.Data.DataColumn

        Private columnPTCUS_LOCAL2 As Global.System.Data.DataColumn

        Private columnPTCUS_PHONE As Global.System.Data.DataColumn

        Private columnPTCUS_PHONE_EXT As Global.System.Data.DataColumn

        Private columnPTCUS_BILL_TO As Global.System.Data.DataColumn

        Private columnPTCUS_CONTACT As Global.System.Data.DataColumn

        Private columnPTCUS_COMMENT As Global.System.Data.DataColumn

        Private columnPTCUS_SLSMN_ID As Global.System.Data.DataColumn

        Private columnPTCUS_ACCT_STAT_X_1 As Global.System.Data.DataColumn

        Private columnPTCUS_ACCT_STAT_X_2 As Global.System.Data.DataColumn

        Private columnPTCUS_ACCT_STAT_X_3 As Global.System.Data.DataColumn

        Private columnPTCUS_ACCT_STAT_X_4 As Global.System.Data.DataColumn

        Private columnPTCUS_ACCT_STAT_X_5 As Global.System.Data.DataColumn

        Private columnPTCUS_ACCT_STAT_X_6 As Global.System.Data.DataColumn

        Private columnPTCUS_ACCT_STAT_X_7 As Global.System.Data.DataColumn

        Private columnPTCUS_ACCT_STAT_X_8 As Global.System.Data.DataColumn

        Private columnPTCUS_ACCT_STAT_X_9 As Global.System.Data.DataColumn

        Private columnPTCUS_ACCT_STAT_X_10 As Global.System.Data.DataColumn

        Private columnPTCUS_TERMS_CODE As Global.System.Data.DataColumn

        Private columnPTCUS_PRC_LEVEL As Global.System.Data.DataColumn

        Private columnPTCUS_ACTIVE_YN As Global.System.Data.DataColumn

        Private columnPTCUS_LAST_LETTER As Global.System.Data.DataColumn

        Private columnPTCUS_STMT_FMT As Global.System.Data.DataColumn

        Private columnPTCUS_PST_YN As Global.System.Data.DataColumn

        Private columnPTCUS_AR_CURR As Global.System.Data.DataColumn

        Private columnPTCUS_AR_3160 As Global.System.Data.DataColumn

        Private columnPTCUS_AR_6190 As Global.System.Data.DataColumn

        Private columnPTCUS_AR_91120 As Global.System.Data.DataColumn

        Private columnPTCUS_AR_OV120 As Global.System.Data.DataColumn

        Private columnPTCUS_CRED_PPD As Global.System.Data.DataColumn

        Private columnPTCUS_CRED_REG As Global.System.Data.DataColumn

        Private columnPTCUS_UPD_QTE_YN As Global.System.Data.DataColumn

        Private columnPTCUS_DROP_SLIP_YN As Global.System.Data.DataColumn

        Private columnPTCUS_PURCHS_PTD As Global.System.Data.DataColumn

        Private columnPTCUS_PTD_SALES As Global.System.Data.DataColumn

        Private columnPTCUS_PTD_CGS As Global.System.Data.DataColumn

        Private columnPTCUS_PURCHS_YTD As Global.System.Data.DataColumn

        Private columnPTCUS_YTD_SALES As Global.System.Data.DataColumn

        Private columnPTCUS_YTD_CGS As Global.System.Data.DataColumn

        Private columnPTCUS_LAST_IVC_REV_DT As Global.System.Data.DataColumn

        Private columnPTCUS_LAST_PAY_REV_DT As Global.System.Data.DataColumn

        Private columnPTCUS_LAST_STMNT_REV_DT As Global.System.Data.DataColumn

        Private columnPTCUS_LAST_STMNT_BAL As Global.System.Data.DataColumn

        Private columnPTCUS_CREDIT_CODE As Global.System.Data.DataColumn

        Private columnPTCUS_CREDIT_LIMIT As Global.System.Data.DataColumn

        Private columnPTCUS_BUDGET_AMT As Global.System.Data.DataColumn

        Private columnPTCUS_SALES_TAX_ID As Global.System.Data.DataColumn

        Private columnPTCUS_BUDGET_BEG_MM As Global.System.Data.DataColumn

        Private columnPTCUS_BUDGET_END_MM As Global.System.Data.DataColumn

        Private columnPTCUS_SALES_TAX_YN As Global.System.Data.DataColumn

        Private columnPTCUS_PIC_PRC_YN As Global.System.Data.DataColumn

        Private columnPTCUS_TAX_ID1 As Global.System.Data.DataColumn

        Private columnPTCUS_TAX_ID2 As Global.System.Data.DataColumn

        Private columnPTCUS_TAX_ID3 As Global.System.Data.DataColumn

        Private columnPTCUS_PRT_STMNT_DTL_YN As Global.System.Data.DataColumn

        Private columnPTCUS_LAST_PAY_AMT As Global.System.Data.DataColumn

        Private columnPTCUS_ORIGIN_REV_DT As Global.System.Data.DataColumn

        Private columnPTCUS_PHONE2 As Global.System.Data.DataColumn

        Private columnPTCUS_PHONE_EXT2 As Global.System.Data.DataColumn

        Private columnPTCUS_CO_PER_IND_CP As Global.System.Data.DataColumn

        Private columnPTCUS_BUS_LOC_NO As Global.System.Data.DataColumn

        Private columnPTCUS_SRV_CD As Global.System.Data.DataColumn

        Private columnPTCUS_CALC_AUTO_FRT_YN As Global.System.Data.DataColumn

        Private columnPTCUS_LAST_CHG_REV_DT As Global.System.Data.DataColumn

        Private columnPTCUS_LAST_CHG_USER As Global.System.Data.DataColumn

        Private columnPTCUS_DISC_SCHD As Global.System.Data.DataColumn

        Private columnPTCUS_HIGH_CRED As Global.System.Data.DataColumn

        Private columnPTCUS_HIGH_CRED_DT As Global.System.Data.DataColumn

        Private columnPTCUS_HIGH_PAST_DUE As Global.System.Data.DataColumn

        Private columnPTCUS_HIGH_PAST_DT As Global.System.Data.DataColumn

        Private columnPTCUS_AVG_DAYS_PAY As Global.System.Data.DataColumn

        Private columnPTCUS_AVG_DAYS_NO_IVCS As Global.System.Data.DataColumn

        Private columnPTCUS_YTD_SRVCHR As Global.System.Data.DataColumn

        Private columnPTCUS_LAST_AGE_DT As Global.System.Data.DataColumn

        Private columnPTCUS_CRD_STOP_DAYS As Global.System.Data.DataColumn

        Private columnPTCUS_PRINT_INVOICE_YPTN As Global.System.Data.DataColumn

        Private columnPTCUS_SPC_PRC_GRP_YN As Global.System.Data.DataColumn

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event PetroCusRowChanging As TestSummitData.PetroCusRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event PetroCusRowChanged As TestSummitData.PetroCusRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event PetroCusRowDeleting As TestSummitData.PetroCusRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event PetroCusRowDeleted As TestSummitData.PetroCusRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "PetroCus"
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
        Public ReadOnly Property PTCUS_CUS_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_CUS_NO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_LAST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_LAST_NAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_FIRST_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_FIRST_NAME
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_MID_INITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_MID_INIT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_NAME_SUFFXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_NAME_SUFFX
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_ADDRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ADDR
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_ADDR2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ADDR2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_CITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_CITY
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_STATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_STATE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_ZIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ZIP
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_LOCAL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_LOCAL1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_LOCAL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_LOCAL2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_PHONEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_PHONE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_PHONE_EXTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_PHONE_EXT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_BILL_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_BILL_TO
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_CONTACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_CONTACT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_COMMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_COMMENT
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_SLSMN_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_SLSMN_ID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_ACCT_STAT_X_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ACCT_STAT_X_1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_ACCT_STAT_X_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ACCT_STAT_X_2
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_ACCT_STAT_X_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ACCT_STAT_X_3
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PTCUS_ACCT_STAT_X_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ACCT_STAT_X_4
            End Get
        End Property

    End Class

End Class
