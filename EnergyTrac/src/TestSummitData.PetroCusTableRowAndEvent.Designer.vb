Option Strict Off
Option Explicit On

Partial Public Class TestSummitData
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub PetroCusRowChangeEventHandler(ByVal sender As Object, ByVal e As PetroCusRowChangeEvent)

    Partial Public Class PetroCusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_ACCT_STAT_X_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ACCT_STAT_X_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_ACCT_STAT_X_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ACCT_STAT_X_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_ACCT_STAT_X_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ACCT_STAT_X_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_ACCT_STAT_X_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ACCT_STAT_X_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_ACCT_STAT_X_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ACCT_STAT_X_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_ACCT_STAT_X_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ACCT_STAT_X_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_TERMS_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_TERMS_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_PRC_LEVELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_PRC_LEVEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_ACTIVE_YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ACTIVE_YN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_LAST_LETTERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_LAST_LETTER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_STMT_FMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_STMT_FMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_PST_YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_PST_YN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_AR_CURRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_AR_CURR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_AR_3160Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_AR_3160
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_AR_6190Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_AR_6190
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_AR_91120Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_AR_91120
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_AR_OV120Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_AR_OV120
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_CRED_PPDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_CRED_PPD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_CRED_REGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_CRED_REG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_UPD_QTE_YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_UPD_QTE_YN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_DROP_SLIP_YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_DROP_SLIP_YN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_PURCHS_PTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_PURCHS_PTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_PTD_SALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_PTD_SALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_PTD_CGSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_PTD_CGS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_PURCHS_YTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_PURCHS_YTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_YTD_SALESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_YTD_SALES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_YTD_CGSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_YTD_CGS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_LAST_IVC_REV_DTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_LAST_IVC_REV_DT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_LAST_PAY_REV_DTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_LAST_PAY_REV_DT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_LAST_STMNT_REV_DTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_LAST_STMNT_REV_DT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_LAST_STMNT_BALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_LAST_STMNT_BAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_CREDIT_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_CREDIT_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_CREDIT_LIMITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_CREDIT_LIMIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_BUDGET_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_BUDGET_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_SALES_TAX_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_SALES_TAX_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_BUDGET_BEG_MMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_BUDGET_BEG_MM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_BUDGET_END_MMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_BUDGET_END_MM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_SALES_TAX_YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_SALES_TAX_YN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_PIC_PRC_YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_PIC_PRC_YN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_TAX_ID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_TAX_ID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_TAX_ID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_TAX_ID2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_TAX_ID3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_TAX_ID3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_PRT_STMNT_DTL_YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_PRT_STMNT_DTL_YN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_LAST_PAY_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_LAST_PAY_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_ORIGIN_REV_DTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_ORIGIN_REV_DT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_PHONE2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_PHONE2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_PHONE_EXT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_PHONE_EXT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_CO_PER_IND_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_CO_PER_IND_CP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_BUS_LOC_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_BUS_LOC_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_SRV_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_SRV_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_CALC_AUTO_FRT_YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_CALC_AUTO_FRT_YN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_LAST_CHG_REV_DTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_LAST_CHG_REV_DT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_LAST_CHG_USERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_LAST_CHG_USER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_DISC_SCHDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_DISC_SCHD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_HIGH_CREDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_HIGH_CRED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_HIGH_CRED_DTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_HIGH_CRED_DT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_HIGH_PAST_DUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_HIGH_PAST_DUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_HIGH_PAST_DTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_HIGH_PAST_DT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_AVG_DAYS_PAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_AVG_DAYS_PAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_AVG_DAYS_NO_IVCSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_AVG_DAYS_NO_IVCS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_YTD_SRVCHRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_YTD_SRVCHR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_LAST_AGE_DTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_LAST_AGE_DT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_CRD_STOP_DAYSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_CRD_STOP_DAYS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_PRINT_INVOICE_YPTNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_PRINT_INVOICE_YPTN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTCUS_SPC_PRC_GRP_YNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTCUS_SPC_PRC_GRP_YN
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PetroCusRow
            Get
                Return CType(Me.Rows(index),PetroCusRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPetroCusRow(ByVal row As PetroCusRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class PetroCusRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_CONTACTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_CONTACTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_CONTACTNull()
            Me(Me.tablePetroCus.PTCUS_CONTACTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_COMMENTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_COMMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_COMMENTNull()
            Me(Me.tablePetroCus.PTCUS_COMMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_SLSMN_IDNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_SLSMN_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_SLSMN_IDNull()
            Me(Me.tablePetroCus.PTCUS_SLSMN_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_ACCT_STAT_X_1Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ACCT_STAT_X_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_ACCT_STAT_X_1Null()
            Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_ACCT_STAT_X_2Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ACCT_STAT_X_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_ACCT_STAT_X_2Null()
            Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_ACCT_STAT_X_3Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ACCT_STAT_X_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_ACCT_STAT_X_3Null()
            Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_ACCT_STAT_X_4Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ACCT_STAT_X_4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_ACCT_STAT_X_4Null()
            Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_ACCT_STAT_X_5Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ACCT_STAT_X_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_ACCT_STAT_X_5Null()
            Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_ACCT_STAT_X_6Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ACCT_STAT_X_6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_ACCT_STAT_X_6Null()
            Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_ACCT_STAT_X_7Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ACCT_STAT_X_7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_ACCT_STAT_X_7Null()
            Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_ACCT_STAT_X_8Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ACCT_STAT_X_8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_ACCT_STAT_X_8Null()
            Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_ACCT_STAT_X_9Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ACCT_STAT_X_9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_ACCT_STAT_X_9Null()
            Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_ACCT_STAT_X_10Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ACCT_STAT_X_10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_ACCT_STAT_X_10Null()
            Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_TERMS_CODENull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_TERMS_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_TERMS_CODENull()
            Me(Me.tablePetroCus.PTCUS_TERMS_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_PRC_LEVELNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_PRC_LEVELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_PRC_LEVELNull()
            Me(Me.tablePetroCus.PTCUS_PRC_LEVELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_ACTIVE_YNNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ACTIVE_YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_ACTIVE_YNNull()
            Me(Me.tablePetroCus.PTCUS_ACTIVE_YNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_LAST_LETTERNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_LAST_LETTERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_LAST_LETTERNull()
            Me(Me.tablePetroCus.PTCUS_LAST_LETTERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_STMT_FMTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_STMT_FMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_STMT_FMTNull()
            Me(Me.tablePetroCus.PTCUS_STMT_FMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_PST_YNNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_PST_YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_PST_YNNull()
            Me(Me.tablePetroCus.PTCUS_PST_YNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_AR_CURRNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_AR_CURRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_AR_CURRNull()
            Me(Me.tablePetroCus.PTCUS_AR_CURRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_AR_3160Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_AR_3160Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_AR_3160Null()
            Me(Me.tablePetroCus.PTCUS_AR_3160Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_AR_6190Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_AR_6190Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_AR_6190Null()
            Me(Me.tablePetroCus.PTCUS_AR_6190Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_AR_91120Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_AR_91120Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_AR_91120Null()
            Me(Me.tablePetroCus.PTCUS_AR_91120Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_AR_OV120Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_AR_OV120Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_AR_OV120Null()
            Me(Me.tablePetroCus.PTCUS_AR_OV120Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_CRED_PPDNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_CRED_PPDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_CRED_PPDNull()
            Me(Me.tablePetroCus.PTCUS_CRED_PPDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_CRED_REGNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_CRED_REGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_CRED_REGNull()
            Me(Me.tablePetroCus.PTCUS_CRED_REGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_UPD_QTE_YNNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_UPD_QTE_YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_UPD_QTE_YNNull()
            Me(Me.tablePetroCus.PTCUS_UPD_QTE_YNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_DROP_SLIP_YNNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_DROP_SLIP_YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_DROP_SLIP_YNNull()
            Me(Me.tablePetroCus.PTCUS_DROP_SLIP_YNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_PURCHS_PTDNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_PURCHS_PTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_PURCHS_PTDNull()
            Me(Me.tablePetroCus.PTCUS_PURCHS_PTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_PTD_SALESNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_PTD_SALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_PTD_SALESNull()
            Me(Me.tablePetroCus.PTCUS_PTD_SALESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_PTD_CGSNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_PTD_CGSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_PTD_CGSNull()
            Me(Me.tablePetroCus.PTCUS_PTD_CGSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_PURCHS_YTDNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_PURCHS_YTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_PURCHS_YTDNull()
            Me(Me.tablePetroCus.PTCUS_PURCHS_YTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_YTD_SALESNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_YTD_SALESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_YTD_SALESNull()
            Me(Me.tablePetroCus.PTCUS_YTD_SALESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_YTD_CGSNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_YTD_CGSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_YTD_CGSNull()
            Me(Me.tablePetroCus.PTCUS_YTD_CGSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_LAST_IVC_REV_DTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_LAST_IVC_REV_DTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_LAST_IVC_REV_DTNull()
            Me(Me.tablePetroCus.PTCUS_LAST_IVC_REV_DTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_LAST_PAY_REV_DTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_LAST_PAY_REV_DTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_LAST_PAY_REV_DTNull()
            Me(Me.tablePetroCus.PTCUS_LAST_PAY_REV_DTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_LAST_STMNT_REV_DTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_LAST_STMNT_REV_DTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_LAST_STMNT_REV_DTNull()
            Me(Me.tablePetroCus.PTCUS_LAST_STMNT_REV_DTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_LAST_STMNT_BALNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_LAST_STMNT_BALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_LAST_STMNT_BALNull()
            Me(Me.tablePetroCus.PTCUS_LAST_STMNT_BALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_CREDIT_CODENull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_CREDIT_CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_CREDIT_CODENull()
            Me(Me.tablePetroCus.PTCUS_CREDIT_CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_CREDIT_LIMITNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_CREDIT_LIMITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_CREDIT_LIMITNull()
            Me(Me.tablePetroCus.PTCUS_CREDIT_LIMITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_BUDGET_AMTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_BUDGET_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_BUDGET_AMTNull()
            Me(Me.tablePetroCus.PTCUS_BUDGET_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_SALES_TAX_IDNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_SALES_TAX_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_SALES_TAX_IDNull()
            Me(Me.tablePetroCus.PTCUS_SALES_TAX_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_BUDGET_BEG_MMNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_BUDGET_BEG_MMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_BUDGET_BEG_MMNull()
            Me(Me.tablePetroCus.PTCUS_BUDGET_BEG_MMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_BUDGET_END_MMNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_BUDGET_END_MMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_BUDGET_END_MMNull()
            Me(Me.tablePetroCus.PTCUS_BUDGET_END_MMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_SALES_TAX_YNNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_SALES_TAX_YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_SALES_TAX_YNNull()
            Me(Me.tablePetroCus.PTCUS_SALES_TAX_YNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_PIC_PRC_YNNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_PIC_PRC_YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_PIC_PRC_YNNull()
            Me(Me.tablePetroCus.PTCUS_PIC_PRC_YNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_TAX_ID1Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_TAX_ID1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_TAX_ID1Null()
            Me(Me.tablePetroCus.PTCUS_TAX_ID1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_TAX_ID2Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_TAX_ID2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_TAX_ID2Null()
            Me(Me.tablePetroCus.PTCUS_TAX_ID2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_TAX_ID3Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_TAX_ID3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_TAX_ID3Null()
            Me(Me.tablePetroCus.PTCUS_TAX_ID3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_PRT_STMNT_DTL_YNNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_PRT_STMNT_DTL_YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_PRT_STMNT_DTL_YNNull()
            Me(Me.tablePetroCus.PTCUS_PRT_STMNT_DTL_YNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_LAST_PAY_AMTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_LAST_PAY_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_LAST_PAY_AMTNull()
            Me(Me.tablePetroCus.PTCUS_LAST_PAY_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_ORIGIN_REV_DTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ORIGIN_REV_DTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_ORIGIN_REV_DTNull()
            Me(Me.tablePetroCus.PTCUS_ORIGIN_REV_DTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_PHONE2Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_PHONE2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_PHONE2Null()
            Me(Me.tablePetroCus.PTCUS_PHONE2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_PHONE_EXT2Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_PHONE_EXT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_PHONE_EXT2Null()
            Me(Me.tablePetroCus.PTCUS_PHONE_EXT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_CO_PER_IND_CPNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_CO_PER_IND_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_CO_PER_IND_CPNull()
            Me(Me.tablePetroCus.PTCUS_CO_PER_IND_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_BUS_LOC_NONull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_BUS_LOC_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_BUS_LOC_NONull()
            Me(Me.tablePetroCus.PTCUS_BUS_LOC_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_SRV_CDNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_SRV_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_SRV_CDNull()
            Me(Me.tablePetroCus.PTCUS_SRV_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_CALC_AUTO_FRT_YNNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_CALC_AUTO_FRT_YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_CALC_AUTO_FRT_YNNull()
            Me(Me.tablePetroCus.PTCUS_CALC_AUTO_FRT_YNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_LAST_CHG_REV_DTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_LAST_CHG_REV_DTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_LAST_CHG_REV_DTNull()
            Me(Me.tablePetroCus.PTCUS_LAST_CHG_REV_DTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_LAST_CHG_USERNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_LAST_CHG_USERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_LAST_CHG_USERNull()
            Me(Me.tablePetroCus.PTCUS_LAST_CHG_USERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_DISC_SCHDNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_DISC_SCHDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_DISC_SCHDNull()
            Me(Me.tablePetroCus.PTCUS_DISC_SCHDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_HIGH_CREDNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_HIGH_CREDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_HIGH_CREDNull()
            Me(Me.tablePetroCus.PTCUS_HIGH_CREDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_HIGH_CRED_DTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_HIGH_CRED_DTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_HIGH_CRED_DTNull()
            Me(Me.tablePetroCus.PTCUS_HIGH_CRED_DTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_HIGH_PAST_DUENull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_HIGH_PAST_DUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_HIGH_PAST_DUENull()
            Me(Me.tablePetroCus.PTCUS_HIGH_PAST_DUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_HIGH_PAST_DTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_HIGH_PAST_DTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_HIGH_PAST_DTNull()
            Me(Me.tablePetroCus.PTCUS_HIGH_PAST_DTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_AVG_DAYS_PAYNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_AVG_DAYS_PAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_AVG_DAYS_PAYNull()
            Me(Me.tablePetroCus.PTCUS_AVG_DAYS_PAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_AVG_DAYS_NO_IVCSNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_AVG_DAYS_NO_IVCSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_AVG_DAYS_NO_IVCSNull()
            Me(Me.tablePetroCus.PTCUS_AVG_DAYS_NO_IVCSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_YTD_SRVCHRNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_YTD_SRVCHRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_YTD_SRVCHRNull()
            Me(Me.tablePetroCus.PTCUS_YTD_SRVCHRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_LAST_AGE_DTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_LAST_AGE_DTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_LAST_AGE_DTNull()
            Me(Me.tablePetroCus.PTCUS_LAST_AGE_DTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_CRD_STOP_DAYSNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_CRD_STOP_DAYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_CRD_STOP_DAYSNull()
            Me(Me.tablePetroCus.PTCUS_CRD_STOP_DAYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_PRINT_INVOICE_YPTNNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_PRINT_INVOICE_YPTNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_PRINT_INVOICE_YPTNNull()
            Me(Me.tablePetroCus.PTCUS_PRINT_INVOICE_YPTNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTCUS_SPC_PRC_GRP_YNNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_SPC_PRC_GRP_YNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTCUS_SPC_PRC_GRP_YNNull()
            Me(Me.tablePetroCus.PTCUS_SPC_PRC_GRP_YNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class PetroCusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PetroCusRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PetroCusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PetroCusRow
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
