'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ET2000TSDataSet3"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ET2000TSDataSet3
    Inherits Global.System.Data.DataSet
    
    Private tableGetTankWagonInventory As GetTankWagonInventoryDataTable
    
    Private tableGetTransfersPrintDetail As GetTransfersPrintDetailDataTable
    
    Private tableGetCustomerSpecialPricingView As GetCustomerSpecialPricingViewDataTable
    
    Private tableGetCustomerRouteView As GetCustomerRouteViewDataTable
    
    Private tabletblMstCustomerRouteTemp As tblMstCustomerRouteTempDataTable
    
    Private tableGetCustomerSplitsView As GetCustomerSplitsViewDataTable
    
    Private tableGetFuelTaxesView As GetFuelTaxesViewDataTable
    
    Private tableGetTermsCodesView As GetTermsCodesViewDataTable
    
    Private tabletblViewTempTs1 As tblViewTempTs1DataTable
    
    Private tableGetAvailableDiscountsView As GetAvailableDiscountsViewDataTable
    
    Private tableGetProductPricesView As GetProductPricesViewDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("GetTankWagonInventory")) Is Nothing) Then
                MyBase.Tables.Add(New GetTankWagonInventoryDataTable(ds.Tables("GetTankWagonInventory")))
            End If
            If (Not (ds.Tables("GetTransfersPrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetTransfersPrintDetailDataTable(ds.Tables("GetTransfersPrintDetail")))
            End If
            If (Not (ds.Tables("GetCustomerSpecialPricingView")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerSpecialPricingViewDataTable(ds.Tables("GetCustomerSpecialPricingView")))
            End If
            If (Not (ds.Tables("GetCustomerRouteView")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerRouteViewDataTable(ds.Tables("GetCustomerRouteView")))
            End If
            If (Not (ds.Tables("tblMstCustomerRouteTemp")) Is Nothing) Then
                MyBase.Tables.Add(New tblMstCustomerRouteTempDataTable(ds.Tables("tblMstCustomerRouteTemp")))
            End If
            If (Not (ds.Tables("GetCustomerSplitsView")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerSplitsViewDataTable(ds.Tables("GetCustomerSplitsView")))
            End If
            If (Not (ds.Tables("GetFuelTaxesView")) Is Nothing) Then
                MyBase.Tables.Add(New GetFuelTaxesViewDataTable(ds.Tables("GetFuelTaxesView")))
            End If
            If (Not (ds.Tables("GetTermsCodesView")) Is Nothing) Then
                MyBase.Tables.Add(New GetTermsCodesViewDataTable(ds.Tables("GetTermsCodesView")))
            End If
            If (Not (ds.Tables("tblViewTempTs1")) Is Nothing) Then
                MyBase.Tables.Add(New tblViewTempTs1DataTable(ds.Tables("tblViewTempTs1")))
            End If
            If (Not (ds.Tables("GetAvailableDiscountsView")) Is Nothing) Then
                MyBase.Tables.Add(New GetAvailableDiscountsViewDataTable(ds.Tables("GetAvailableDiscountsView")))
            End If
            If (Not (ds.Tables("GetProductPricesView")) Is Nothing) Then
                MyBase.Tables.Add(New GetProductPricesViewDataTable(ds.Tables("GetProductPricesView")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTankWagonInventory() As GetTankWagonInventoryDataTable
        Get
            Return Me.tableGetTankWagonInventory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTransfersPrintDetail() As GetTransfersPrintDetailDataTable
        Get
            Return Me.tableGetTransfersPrintDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerSpecialPricingView() As GetCustomerSpecialPricingViewDataTable
        Get
            Return Me.tableGetCustomerSpecialPricingView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerRouteView() As GetCustomerRouteViewDataTable
        Get
            Return Me.tableGetCustomerRouteView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMstCustomerRouteTemp() As tblMstCustomerRouteTempDataTable
        Get
            Return Me.tabletblMstCustomerRouteTemp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetCustomerSplitsView() As GetCustomerSplitsViewDataTable
        Get
            Return Me.tableGetCustomerSplitsView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetFuelTaxesView() As GetFuelTaxesViewDataTable
        Get
            Return Me.tableGetFuelTaxesView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetTermsCodesView() As GetTermsCodesViewDataTable
        Get
            Return Me.tableGetTermsCodesView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblViewTempTs1() As tblViewTempTs1DataTable
        Get
            Return Me.tabletblViewTempTs1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetAvailableDiscountsView() As GetAvailableDiscountsViewDataTable
        Get
            Return Me.tableGetAvailableDiscountsView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GetProductPricesView() As GetProductPricesViewDataTable
        Get
            Return Me.tableGetProductPricesView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ET2000TSDataSet3 = CType(MyBase.Clone,ET2000TSDataSet3)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("GetTankWagonInventory")) Is Nothing) Then
                MyBase.Tables.Add(New GetTankWagonInventoryDataTable(ds.Tables("GetTankWagonInventory")))
            End If
            If (Not (ds.Tables("GetTransfersPrintDetail")) Is Nothing) Then
                MyBase.Tables.Add(New GetTransfersPrintDetailDataTable(ds.Tables("GetTransfersPrintDetail")))
            End If
            If (Not (ds.Tables("GetCustomerSpecialPricingView")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerSpecialPricingViewDataTable(ds.Tables("GetCustomerSpecialPricingView")))
            End If
            If (Not (ds.Tables("GetCustomerRouteView")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerRouteViewDataTable(ds.Tables("GetCustomerRouteView")))
            End If
            If (Not (ds.Tables("tblMstCustomerRouteTemp")) Is Nothing) Then
                MyBase.Tables.Add(New tblMstCustomerRouteTempDataTable(ds.Tables("tblMstCustomerRouteTemp")))
            End If
            If (Not (ds.Tables("GetCustomerSplitsView")) Is Nothing) Then
                MyBase.Tables.Add(New GetCustomerSplitsViewDataTable(ds.Tables("GetCustomerSplitsView")))
            End If
            If (Not (ds.Tables("GetFuelTaxesView")) Is Nothing) Then
                MyBase.Tables.Add(New GetFuelTaxesViewDataTable(ds.Tables("GetFuelTaxesView")))
            End If
            If (Not (ds.Tables("GetTermsCodesView")) Is Nothing) Then
                MyBase.Tables.Add(New GetTermsCodesViewDataTable(ds.Tables("GetTermsCodesView")))
            End If
            If (Not (ds.Tables("tblViewTempTs1")) Is Nothing) Then
                MyBase.Tables.Add(New tblViewTempTs1DataTable(ds.Tables("tblViewTempTs1")))
            End If
            If (Not (ds.Tables("GetAvailableDiscountsView")) Is Nothing) Then
                MyBase.Tables.Add(New GetAvailableDiscountsViewDataTable(ds.Tables("GetAvailableDiscountsView")))
            End If
            If (Not (ds.Tables("GetProductPricesView")) Is Nothing) Then
                MyBase.Tables.Add(New GetProductPricesViewDataTable(ds.Tables("GetProductPricesView")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGetTankWagonInventory = CType(MyBase.Tables("GetTankWagonInventory"),GetTankWagonInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTankWagonInventory) Is Nothing) Then
                Me.tableGetTankWagonInventory.InitVars
            End If
        End If
        Me.tableGetTransfersPrintDetail = CType(MyBase.Tables("GetTransfersPrintDetail"),GetTransfersPrintDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTransfersPrintDetail) Is Nothing) Then
                Me.tableGetTransfersPrintDetail.InitVars
            End If
        End If
        Me.tableGetCustomerSpecialPricingView = CType(MyBase.Tables("GetCustomerSpecialPricingView"),GetCustomerSpecialPricingViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerSpecialPricingView) Is Nothing) Then
                Me.tableGetCustomerSpecialPricingView.InitVars
            End If
        End If
        Me.tableGetCustomerRouteView = CType(MyBase.Tables("GetCustomerRouteView"),GetCustomerRouteViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerRouteView) Is Nothing) Then
                Me.tableGetCustomerRouteView.InitVars
            End If
        End If
        Me.tabletblMstCustomerRouteTemp = CType(MyBase.Tables("tblMstCustomerRouteTemp"),tblMstCustomerRouteTempDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMstCustomerRouteTemp) Is Nothing) Then
                Me.tabletblMstCustomerRouteTemp.InitVars
            End If
        End If
        Me.tableGetCustomerSplitsView = CType(MyBase.Tables("GetCustomerSplitsView"),GetCustomerSplitsViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetCustomerSplitsView) Is Nothing) Then
                Me.tableGetCustomerSplitsView.InitVars
            End If
        End If
        Me.tableGetFuelTaxesView = CType(MyBase.Tables("GetFuelTaxesView"),GetFuelTaxesViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetFuelTaxesView) Is Nothing) Then
                Me.tableGetFuelTaxesView.InitVars
            End If
        End If
        Me.tableGetTermsCodesView = CType(MyBase.Tables("GetTermsCodesView"),GetTermsCodesViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetTermsCodesView) Is Nothing) Then
                Me.tableGetTermsCodesView.InitVars
            End If
        End If
        Me.tabletblViewTempTs1 = CType(MyBase.Tables("tblViewTempTs1"),tblViewTempTs1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblViewTempTs1) Is Nothing) Then
                Me.tabletblViewTempTs1.InitVars
            End If
        End If
        Me.tableGetAvailableDiscountsView = CType(MyBase.Tables("GetAvailableDiscountsView"),GetAvailableDiscountsViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetAvailableDiscountsView) Is Nothing) Then
                Me.tableGetAvailableDiscountsView.InitVars
            End If
        End If
        Me.tableGetProductPricesView = CType(MyBase.Tables("GetProductPricesView"),GetProductPricesViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGetProductPricesView) Is Nothing) Then
                Me.tableGetProductPricesView.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ET2000TSDataSet3"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ET2000TSDataSet3.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGetTankWagonInventory = New GetTankWagonInventoryDataTable()
        MyBase.Tables.Add(Me.tableGetTankWagonInventory)
        Me.tableGetTransfersPrintDetail = New GetTransfersPrintDetailDataTable()
        MyBase.Tables.Add(Me.tableGetTransfersPrintDetail)
        Me.tableGetCustomerSpecialPricingView = New GetCustomerSpecialPricingViewDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerSpecialPricingView)
        Me.tableGetCustomerRouteView = New GetCustomerRouteViewDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerRouteView)
        Me.tabletblMstCustomerRouteTemp = New tblMstCustomerRouteTempDataTable()
        MyBase.Tables.Add(Me.tabletblMstCustomerRouteTemp)
        Me.tableGetCustomerSplitsView = New GetCustomerSplitsViewDataTable()
        MyBase.Tables.Add(Me.tableGetCustomerSplitsView)
        Me.tableGetFuelTaxesView = New GetFuelTaxesViewDataTable()
        MyBase.Tables.Add(Me.tableGetFuelTaxesView)
        Me.tableGetTermsCodesView = New GetTermsCodesViewDataTable()
        MyBase.Tables.Add(Me.tableGetTermsCodesView)
        Me.tabletblViewTempTs1 = New tblViewTempTs1DataTable()
        MyBase.Tables.Add(Me.tabletblViewTempTs1)
        Me.tableGetAvailableDiscountsView = New GetAvailableDiscountsViewDataTable()
        MyBase.Tables.Add(Me.tableGetAvailableDiscountsView)
        Me.tableGetProductPricesView = New GetProductPricesViewDataTable()
        MyBase.Tables.Add(Me.tableGetProductPricesView)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetTankWagonInventory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetTransfersPrintDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerSpecialPricingView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerRouteView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblMstCustomerRouteTemp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetCustomerSplitsView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetFuelTaxesView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetTermsCodesView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblViewTempTs1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetAvailableDiscountsView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGetProductPricesView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
