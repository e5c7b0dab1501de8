Namespace TestSummitDataTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PetroCusTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.Odbc.OdbcDataAdapter
        
        Private _connection As Global.System.Data.Odbc.OdbcConnection
        
        Private _transaction As Global.System.Data.Odbc.OdbcTransaction
        
        Private _commandCollection() As Global.System.Data.Odbc.OdbcCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.Odbc.OdbcDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Connection() As Global.System.Data.Odbc.OdbcConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.Odbc.OdbcCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.Odbc.OdbcTransaction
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
        Protected ReadOnly Property CommandCollection() As Global.System.Data.Odbc.OdbcCommand()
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
            Me._adapter = New Global.System.Data.Odbc.OdbcDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PetroCus"
            tableMapping.ColumnMappings.Add("PTCUS_CUS_NO", "PTCUS_CUS_NO")
            tableMapping.ColumnMappings.Add("PTCUS_LAST_NAME", "PTCUS_LAST_NAME")
            tableMapping.ColumnMappings.Add("PTCUS_FIRST_NAME", "PTCUS_FIRST_NAME")
            tableMapping.ColumnMappings.Add("PTCUS_MID_INIT", "PTCUS_MID_INIT")
            tableMapping.ColumnMappings.Add("PTCUS_NAME_SUFFX", "PTCUS_NAME_SUFFX")
            tableMapping.ColumnMappings.Add("PTCUS_ADDR", "PTCUS_ADDR")
            tableMapping.ColumnMappings.Add("PTCUS_ADDR2", "PTCUS_ADDR2")
            tableMapping.ColumnMappings.Add("PTCUS_CITY", "PTCUS_CITY")
            tableMapping.ColumnMappings.Add("PTCUS_STATE", "PTCUS_STATE")
            tableMapping.ColumnMappings.Add("PTCUS_ZIP", "PTCUS_ZIP")
            tableMapping.ColumnMappings.Add("PTCUS_LOCAL1", "PTCUS_LOCAL1")
            tableMapping.ColumnMappings.Add("PTCUS_LOCAL2", "PTCUS_LOCAL2")
            tableMapping.ColumnMappings.Add("PTCUS_PHONE", "PTCUS_PHONE")
            tableMapping.ColumnMappings.Add("PTCUS_PHONE_EXT", "PTCUS_PHONE_EXT")
            tableMapping.ColumnMappings.Add("PTCUS_BILL_TO", "PTCUS_BILL_TO")
            tableMapping.ColumnMappings.Add("PTCUS_CONTACT", "PTCUS_CONTACT")
            tableMapping.ColumnMappings.Add("PTCUS_COMMENT", "PTCUS_COMMENT")
            tableMapping.ColumnMappings.Add("PTCUS_SLSMN_ID", "PTCUS_SLSMN_ID")
            tableMapping.ColumnMappings.Add("PTCUS_ACCT_STAT_X_1", "PTCUS_ACCT_STAT_X_1")
            tableMapping.ColumnMappings.Add("PTCUS_ACCT_STAT_X_2", "PTCUS_ACCT_STAT_X_2")
            tableMapping.ColumnMappings.Add("PTCUS_ACCT_STAT_X_3", "PTCUS_ACCT_STAT_X_3")
            tableMapping.ColumnMappings.Add("PTCUS_ACCT_STAT_X_4", "PTCUS_ACCT_STAT_X_4")
            tableMapping.ColumnMappings.Add("PTCUS_ACCT_STAT_X_5", "PTCUS_ACCT_STAT_X_5")
            tableMapping.ColumnMappings.Add("PTCUS_ACCT_STAT_X_6", "PTCUS_ACCT_STAT_X_6")
            tableMapping.ColumnMappings.Add("PTCUS_ACCT_STAT_X_7", "PTCUS_ACCT_STAT_X_7")
            tableMapping.ColumnMappings.Add("PTCUS_ACCT_STAT_X_8", "PTCUS_ACCT_STAT_X_8")
            tableMapping.ColumnMappings.Add("PTCUS_ACCT_STAT_X_9", "PTCUS_ACCT_STAT_X_9")
            tableMapping.ColumnMappings.Add("PTCUS_ACCT_STAT_X_10", "PTCUS_ACCT_STAT_X_10")
            tableMapping.ColumnMappings.Add("PTCUS_TERMS_CODE", "PTCUS_TERMS_CODE")
            tableMapping.ColumnMappings.Add("PTCUS_PRC_LEVEL", "PTCUS_PRC_LEVEL")
            tableMapping.ColumnMappings.Add("PTCUS_ACTIVE_YN", "PTCUS_ACTIVE_YN")
            tableMapping.ColumnMappings.Add("PTCUS_LAST_LETTER", "PTCUS_LAST_LETTER")
            tableMapping.ColumnMappings.Add("PTCUS_STMT_FMT", "PTCUS_STMT_FMT")
            tableMapping.ColumnMappings.Add("PTCUS_PST_YN", "PTCUS_PST_YN")
            tableMapping.ColumnMappings.Add("PTCUS_AR_CURR", "PTCUS_AR_CURR")
            tableMapping.ColumnMappings.Add("PTCUS_AR_3160", "PTCUS_AR_3160")
            tableMapping.ColumnMappings.Add("PTCUS_AR_6190", "PTCUS_AR_6190")
            tableMapping.ColumnMappings.Add("PTCUS_AR_91120", "PTCUS_AR_91120")
            tableMapping.ColumnMappings.Add("PTCUS_AR_OV120", "PTCUS_AR_OV120")
            tableMapping.ColumnMappings.Add("PTCUS_CRED_PPD", "PTCUS_CRED_PPD")
            tableMapping.ColumnMappings.Add("PTCUS_CRED_REG", "PTCUS_CRED_REG")
            tableMapping.ColumnMappings.Add("PTCUS_UPD_QTE_YN", "PTCUS_UPD_QTE_YN")
            tableMapping.ColumnMappings.Add("PTCUS_DROP_SLIP_YN", "PTCUS_DROP_SLIP_YN")
            tableMapping.ColumnMappings.Add("PTCUS_PURCHS_PTD", "PTCUS_PURCHS_PTD")
            tableMapping.ColumnMappings.Add("PTCUS_PTD_SALES", "PTCUS_PTD_SALES")
            tableMapping.ColumnMappings.Add("PTCUS_PTD_CGS", "PTCUS_PTD_CGS")
            tableMapping.ColumnMappings.Add("PTCUS_PURCHS_YTD", "PTCUS_PURCHS_YTD")
            tableMapping.ColumnMappings.Add("PTCUS_YTD_SALES", "PTCUS_YTD_SALES")
            tableMapping.ColumnMappings.Add("PTCUS_YTD_CGS", "PTCUS_YTD_CGS")
            tableMapping.ColumnMappings.Add("PTCUS_LAST_IVC_REV_DT", "PTCUS_LAST_IVC_REV_DT")
            tableMapping.ColumnMappings.Add("PTCUS_LAST_PAY_REV_DT", "PTCUS_LAST_PAY_REV_DT")
            tableMapping.ColumnMappings.Add("PTCUS_LAST_STMNT_REV_DT", "PTCUS_LAST_STMNT_REV_DT")
            tableMapping.ColumnMappings.Add("PTCUS_LAST_STMNT_BAL", "PTCUS_LAST_STMNT_BAL")
            tableMapping.ColumnMappings.Add("PTCUS_CREDIT_CODE", "PTCUS_CREDIT_CODE")
            tableMapping.ColumnMappings.Add("PTCUS_CREDIT_LIMIT", "PTCUS_CREDIT_LIMIT")
            tableMapping.ColumnMappings.Add("PTCUS_BUDGET_AMT", "PTCUS_BUDGET_AMT")
            tableMapping.ColumnMappings.Add("PTCUS_SALES_TAX_ID", "PTCUS_SALES_TAX_ID")
            tableMapping.ColumnMappings.Add("PTCUS_BUDGET_BEG_MM", "PTCUS_BUDGET_BEG_MM")
            tableMapping.ColumnMappings.Add("PTCUS_BUDGET_END_MM", "PTCUS_BUDGET_END_MM")
            tableMapping.ColumnMappings.Add("PTCUS_SALES_TAX_YN", "PTCUS_SALES_TAX_YN")
            tableMapping.ColumnMappings.Add("PTCUS_PIC_PRC_YN", "PTCUS_PIC_PRC_YN")
            tableMapping.ColumnMappings.Add("PTCUS_TAX_ID1", "PTCUS_TAX_ID1")
            tableMapping.ColumnMappings.Add("PTCUS_TAX_ID2", "PTCUS_TAX_ID2")
            tableMapping.ColumnMappings.Add("PTCUS_TAX_ID3", "PTCUS_TAX_ID3")
            tableMapping.ColumnMappings.Add("PTCUS_PRT_STMNT_DTL_YN", "PTCUS_PRT_STMNT_DTL_YN")
            tableMapping.ColumnMappings.Add("PTCUS_LAST_PAY_AMT", "PTCUS_LAST_PAY_AMT")
            tableMapping.ColumnMappings.Add("PTCUS_ORIGIN_REV_DT", "PTCUS_ORIGIN_REV_DT")
            tableMapping.ColumnMappings.Add("PTCUS_PHONE2", "PTCUS_PHONE2")
            tableMapping.ColumnMappings.Add("PTCUS_PHONE_EXT2", "PTCUS_PHONE_EXT2")
            tableMapping.ColumnMappings.Add("PTCUS_CO_PER_IND_CP", "PTCUS_CO_PER_IND_CP")
            tableMapping.ColumnMappings.Add("PTCUS_BUS_LOC_NO", "PTCUS_BUS_LOC_NO")
            tableMapping.ColumnMappings.Add("PTCUS_SRV_CD", "PTCUS_SRV_CD")
            tableMapping.ColumnMappings.Add("PTCUS_CALC_AUTO_FRT_YN", "PTCUS_CALC_AUTO_FRT_YN")
            tableMapping.ColumnMappings.Add("PTCUS_LAST_CHG_REV_DT", "PTCUS_LAST_CHG_REV_DT")
            tableMapping.ColumnMappings.Add("PTCUS_LAST_CHG_USER", "PTCUS_LAST_CHG_USER")
            tableMapping.ColumnMappings.Add("PTCUS_DISC_SCHD", "PTCUS_DISC_SCHD")
            tableMapping.ColumnMappings.Add("PTCUS_HIGH_CRED", "PTCUS_HIGH_CRED")
            tableMapping.ColumnMappings.Add("PTCUS_HIGH_CRED_DT", "PTCUS_HIGH_CRED_DT")
            tableMapping.ColumnMappings.Add("PTCUS_HIGH_PAST_DUE", "PTCUS_HIGH_PAST_DUE")
            tableMapping.ColumnMappings.Add("PTCUS_HIGH_PAST_DT", "PTCUS_HIGH_PAST_DT")
            tableMapping.ColumnMappings.Add("PTCUS_AVG_DAYS_PAY", "PTCUS_AVG_DAYS_PAY")
            tableMapping.ColumnMappings.Add("PTCUS_AVG_DAYS_NO_IVCS", "PTCUS_AVG_DAYS_NO_IVCS")
            tableMapping.ColumnMappings.Add("PTCUS_YTD_SRVCHR", "PTCUS_YTD_SRVCHR")
            tableMapping.ColumnMappings.Add("PTCUS_LAST_AGE_DT", "PTCUS_LAST_AGE_DT")
            tableMapping.ColumnMappings.Add("PTCUS_CRD_STOP_DAYS", "PTCUS_CRD_STOP_DAYS")
            tableMapping.ColumnMappings.Add("PTCUS_PRINT_INVOICE_YPTN", "PTCUS_PRINT_INVOICE_YPTN")
            tableMapping.ColumnMappings.Add("PTCUS_SPC_PRC_GRP_YN", "PTCUS_SPC_PRC_GRP_YN")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.Odbc.OdbcConnection()
            Me._connection.ConnectionString = "Dsn=Belnerex;uid=ecommerce"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.Odbc.OdbcCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.Odbc.OdbcCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     SUMMIT.PTCUSMST.*" &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         SUMMIT.PTCUSMST"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TestSummitData.PetroCusDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
        Public Overloads Overridable Function GetData() As TestSummitData.PetroCusDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TestSummitData.PetroCusDataTable = New TestSummitData.PetroCusDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
