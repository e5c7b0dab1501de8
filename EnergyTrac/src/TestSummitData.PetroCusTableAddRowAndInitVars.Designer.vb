Option Strict Off
Option Explicit On

Partial Public Class TestSummitData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PetroCusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPetroCusRow( _
                    ByVal PTCUS_CUS_NO As String,  _
                    ByVal PTCUS_LAST_NAME As String,  _
                    ByVal PTCUS_FIRST_NAME As String,  _
                    ByVal PTCUS_MID_INIT As String,  _
                    ByVal PTCUS_NAME_SUFFX As String,  _
                    ByVal PTCUS_ADDR As String,  _
                    ByVal PTCUS_ADDR2 As String,  _
                    ByVal PTCUS_CITY As String,  _
                    ByVal PTCUS_STATE As String,  _
                    ByVal PTCUS_ZIP As String,  _
                    ByVal PTCUS_LOCAL1 As String,  _
                    ByVal PTCUS_LOCAL2 As String,  _
                    ByVal PTCUS_PHONE As String,  _
                    ByVal PTCUS_PHONE_EXT As String,  _
                    ByVal PTCUS_BILL_TO As String,  _
                    ByVal PTCUS_CONTACT As String,  _
                    ByVal PTCUS_COMMENT As String,  _
                    ByVal PTCUS_SLSMN_ID As String,  _
                    ByVal PTCUS_ACCT_STAT_X_1 As String,  _
                    ByVal PTCUS_ACCT_STAT_X_2 As String,  _
                    ByVal PTCUS_ACCT_STAT_X_3 As String,  _
                    ByVal PTCUS_ACCT_STAT_X_4 As String,  _
                    ByVal PTCUS_ACCT_STAT_X_5 As String,  _
                    ByVal PTCUS_ACCT_STAT_X_6 As String,  _
                    ByVal PTCUS_ACCT_STAT_X_7 As String,  _
                    ByVal PTCUS_ACCT_STAT_X_8 As String,  _
                    ByVal PTCUS_ACCT_STAT_X_9 As String,  _
                    ByVal PTCUS_ACCT_STAT_X_10 As String,  _
                    ByVal PTCUS_TERMS_CODE As Short,  _
                    ByVal PTCUS_PRC_LEVEL As String,  _
                    ByVal PTCUS_ACTIVE_YN As String,  _
                    ByVal PTCUS_LAST_LETTER As Short,  _
                    ByVal PTCUS_STMT_FMT As String,  _
                    ByVal PTCUS_PST_YN As String,  _
                    ByVal PTCUS_AR_CURR As Decimal,  _
                    ByVal PTCUS_AR_3160 As Decimal,  _
                    ByVal PTCUS_AR_6190 As Decimal,  _
                    ByVal PTCUS_AR_91120 As Decimal,  _
                    ByVal PTCUS_AR_OV120 As Decimal,  _
                    ByVal PTCUS_CRED_PPD As Decimal,  _
                    ByVal PTCUS_CRED_REG As Decimal,  _
                    ByVal PTCUS_UPD_QTE_YN As String,  _
                    ByVal PTCUS_DROP_SLIP_YN As String,  _
                    ByVal PTCUS_PURCHS_PTD As Decimal,  _
                    ByVal PTCUS_PTD_SALES As Decimal,  _
                    ByVal PTCUS_PTD_CGS As Decimal,  _
                    ByVal PTCUS_PURCHS_YTD As Decimal,  _
                    ByVal PTCUS_YTD_SALES As Decimal,  _
                    ByVal PTCUS_YTD_CGS As Decimal,  _
                    ByVal PTCUS_LAST_IVC_REV_DT As Integer,  _
                    ByVal PTCUS_LAST_PAY_REV_DT As Integer,  _
                    ByVal PTCUS_LAST_STMNT_REV_DT As Integer,  _
                    ByVal PTCUS_LAST_STMNT_BAL As Decimal,  _
                    ByVal PTCUS_CREDIT_CODE As String,  _
                    ByVal PTCUS_CREDIT_LIMIT As Decimal,  _
                    ByVal PTCUS_BUDGET_AMT As Decimal,  _
                    ByVal PTCUS_SALES_TAX_ID As String,  _
                    ByVal PTCUS_BUDGET_BEG_MM As Short,  _
                    ByVal PTCUS_BUDGET_END_MM As Short,  _
                    ByVal PTCUS_SALES_TAX_YN As String,  _
                    ByVal PTCUS_PIC_PRC_YN As String,  _
                    ByVal PTCUS_TAX_ID1 As String,  _
                    ByVal PTCUS_TAX_ID2 As String,  _
                    ByVal PTCUS_TAX_ID3 As String,  _
                    ByVal PTCUS_PRT_STMNT_DTL_YN As String,  _
                    ByVal PTCUS_LAST_PAY_AMT As Decimal,  _
                    ByVal PTCUS_ORIGIN_REV_DT As Integer,  _
                    ByVal PTCUS_PHONE2 As String,  _
                    ByVal PTCUS_PHONE_EXT2 As String,  _
                    ByVal PTCUS_CO_PER_IND_CP As String,  _
                    ByVal PTCUS_BUS_LOC_NO As String,  _
                    ByVal PTCUS_SRV_CD As String,  _
                    ByVal PTCUS_CALC_AUTO_FRT_YN As String,  _
                    ByVal PTCUS_LAST_CHG_REV_DT As Integer,  _
                    ByVal PTCUS_LAST_CHG_USER As String,  _
                    ByVal PTCUS_DISC_SCHD As String,  _
                    ByVal PTCUS_HIGH_CRED As Decimal,  _
                    ByVal PTCUS_HIGH_CRED_DT As Integer,  _
                    ByVal PTCUS_HIGH_PAST_DUE As Decimal,  _
                    ByVal PTCUS_HIGH_PAST_DT As Integer,  _
                    ByVal PTCUS_AVG_DAYS_PAY As Short,  _
                    ByVal PTCUS_AVG_DAYS_NO_IVCS As Short,  _
                    ByVal PTCUS_YTD_SRVCHR As Decimal,  _
                    ByVal PTCUS_LAST_AGE_DT As Integer,  _
                    ByVal PTCUS_CRD_STOP_DAYS As Short,  _
                    ByVal PTCUS_PRINT_INVOICE_YPTN As String,  _
                    ByVal PTCUS_SPC_PRC_GRP_YN As String) As PetroCusRow
            Dim rowPetroCusRow As PetroCusRow = CType(Me.NewRow,PetroCusRow)
            Dim columnValuesArray() As Object = New Object() {PTCUS_CUS_NO, PTCUS_LAST_NAME, PTCUS_FIRST_NAME, PTCUS_MID_INIT, PTCUS_NAME_SUFFX, PTCUS_ADDR, PTCUS_ADDR2, PTCUS_CITY, PTCUS_STATE, PTCUS_ZIP, PTCUS_LOCAL1, PTCUS_LOCAL2, PTCUS_PHONE, PTCUS_PHONE_EXT, PTCUS_BILL_TO, PTCUS_CONTACT, PTCUS_COMMENT, PTCUS_SLSMN_ID, PTCUS_ACCT_STAT_X_1, PTCUS_ACCT_STAT_X_2, PTCUS_ACCT_STAT_X_3, PTCUS_ACCT_STAT_X_4, PTCUS_ACCT_STAT_X_5, PTCUS_ACCT_STAT_X_6, PTCUS_ACCT_STAT_X_7, PTCUS_ACCT_STAT_X_8, PTCUS_ACCT_STAT_X_9, PTCUS_ACCT_STAT_X_10, PTCUS_TERMS_CODE, PTCUS_PRC_LEVEL, PTCUS_ACTIVE_YN, PTCUS_LAST_LETTER, PTCUS_STMT_FMT, PTCUS_PST_YN, PTCUS_AR_CURR, PTCUS_AR_3160, PTCUS_AR_6190, PTCUS_AR_91120, PTCUS_AR_OV120, PTCUS_CRED_PPD, PTCUS_CRED_REG, PTCUS_UPD_QTE_YN, PTCUS_DROP_SLIP_YN, PTCUS_PURCHS_PTD, PTCUS_PTD_SALES, PTCUS_PTD_CGS, PTCUS_PURCHS_YTD, PTCUS_YTD_SALES, PTCUS_YTD_CGS, PTCUS_LAST_IVC_REV_DT, PTCUS_LAST_PAY_REV_DT, PTCUS_LAST_STMNT_REV_DT, PTCUS_LAST_STMNT_BAL, PTCUS_CREDIT_CODE, PTCUS_CREDIT_LIMIT, PTCUS_BUDGET_AMT, PTCUS_SALES_TAX_ID, PTCUS_BUDGET_BEG_MM, PTCUS_BUDGET_END_MM, PTCUS_SALES_TAX_YN, PTCUS_PIC_PRC_YN, PTCUS_TAX_ID1, PTCUS_TAX_ID2, PTCUS_TAX_ID3, PTCUS_PRT_STMNT_DTL_YN, PTCUS_LAST_PAY_AMT, PTCUS_ORIGIN_REV_DT, PTCUS_PHONE2, PTCUS_PHONE_EXT2, PTCUS_CO_PER_IND_CP, PTCUS_BUS_LOC_NO, PTCUS_SRV_CD, PTCUS_CALC_AUTO_FRT_YN, PTCUS_LAST_CHG_REV_DT, PTCUS_LAST_CHG_USER, PTCUS_DISC_SCHD, PTCUS_HIGH_CRED, PTCUS_HIGH_CRED_DT, PTCUS_HIGH_PAST_DUE, PTCUS_HIGH_PAST_DT, PTCUS_AVG_DAYS_PAY, PTCUS_AVG_DAYS_NO_IVCS, PTCUS_YTD_SRVCHR, PTCUS_LAST_AGE_DT, PTCUS_CRD_STOP_DAYS, PTCUS_PRINT_INVOICE_YPTN, PTCUS_SPC_PRC_GRP_YN}
            rowPetroCusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPetroCusRow)
            Return rowPetroCusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PetroCusDataTable = CType(MyBase.Clone,PetroCusDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PetroCusDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPTCUS_CUS_NO = MyBase.Columns("PTCUS_CUS_NO")
            Me.columnPTCUS_LAST_NAME = MyBase.Columns("PTCUS_LAST_NAME")
            Me.columnPTCUS_FIRST_NAME = MyBase.Columns("PTCUS_FIRST_NAME")
            Me.columnPTCUS_MID_INIT = MyBase.Columns("PTCUS_MID_INIT")
            Me.columnPTCUS_NAME_SUFFX = MyBase.Columns("PTCUS_NAME_SUFFX")
            Me.columnPTCUS_ADDR = MyBase.Columns("PTCUS_ADDR")
            Me.columnPTCUS_ADDR2 = MyBase.Columns("PTCUS_ADDR2")
            Me.columnPTCUS_CITY = MyBase.Columns("PTCUS_CITY")
            Me.columnPTCUS_STATE = MyBase.Columns("PTCUS_STATE")
            Me.columnPTCUS_ZIP = MyBase.Columns("PTCUS_ZIP")
            Me.columnPTCUS_LOCAL1 = MyBase.Columns("PTCUS_LOCAL1")
            Me.columnPTCUS_LOCAL2 = MyBase.Columns("PTCUS_LOCAL2")
            Me.columnPTCUS_PHONE = MyBase.Columns("PTCUS_PHONE")
            Me.columnPTCUS_PHONE_EXT = MyBase.Columns("PTCUS_PHONE_EXT")
            Me.columnPTCUS_BILL_TO = MyBase.Columns("PTCUS_BILL_TO")
            Me.columnPTCUS_CONTACT = MyBase.Columns("PTCUS_CONTACT")
            Me.columnPTCUS_COMMENT = MyBase.Columns("PTCUS_COMMENT")
            Me.columnPTCUS_SLSMN_ID = MyBase.Columns("PTCUS_SLSMN_ID")
            Me.columnPTCUS_ACCT_STAT_X_1 = MyBase.Columns("PTCUS_ACCT_STAT_X_1")
            Me.columnPTCUS_ACCT_STAT_X_2 = MyBase.Columns("PTCUS_ACCT_STAT_X_2")
            Me.columnPTCUS_ACCT_STAT_X_3 = MyBase.Columns("PTCUS_ACCT_STAT_X_3")
            Me.columnPTCUS_ACCT_STAT_X_4 = MyBase.Columns("PTCUS_ACCT_STAT_X_4")
            Me.columnPTCUS_ACCT_STAT_X_5 = MyBase.Columns("PTCUS_ACCT_STAT_X_5")
            Me.columnPTCUS_ACCT_STAT_X_6 = MyBase.Columns("PTCUS_ACCT_STAT_X_6")
            Me.columnPTCUS_ACCT_STAT_X_7 = MyBase.Columns("PTCUS_ACCT_STAT_X_7")
            Me.columnPTCUS_ACCT_STAT_X_8 = MyBase.Columns("PTCUS_ACCT_STAT_X_8")
            Me.columnPTCUS_ACCT_STAT_X_9 = MyBase.Columns("PTCUS_ACCT_STAT_X_9")
            Me.columnPTCUS_ACCT_STAT_X_10 = MyBase.Columns("PTCUS_ACCT_STAT_X_10")
            Me.columnPTCUS_TERMS_CODE = MyBase.Columns("PTCUS_TERMS_CODE")
            Me.columnPTCUS_PRC_LEVEL = MyBase.Columns("PTCUS_PRC_LEVEL")
            Me.columnPTCUS_ACTIVE_YN = MyBase.Columns("PTCUS_ACTIVE_YN")
            Me.columnPTCUS_LAST_LETTER = MyBase.Columns("PTCUS_LAST_LETTER")
            Me.columnPTCUS_STMT_FMT = MyBase.Columns("PTCUS_STMT_FMT")
            Me.columnPTCUS_PST_YN = MyBase.Columns("PTCUS_PST_YN")
            Me.columnPTCUS_AR_CURR = MyBase.Columns("PTCUS_AR_CURR")
            Me.columnPTCUS_AR_3160 = MyBase.Columns("PTCUS_AR_3160")
            Me.columnPTCUS_AR_6190 = MyBase.Columns("PTCUS_AR_6190")
            Me.columnPTCUS_AR_91120 = MyBase.Columns("PTCUS_AR_91120")
            Me.columnPTCUS_AR_OV120 = MyBase.Columns("PTCUS_AR_OV120")
            Me.columnPTCUS_CRED_PPD = MyBase.Columns("PTCUS_CRED_PPD")
            Me.columnPTCUS_CRED_REG = MyBase.Columns("PTCUS_CRED_REG")
            Me.columnPTCUS_UPD_QTE_YN = MyBase.Columns("PTCUS_UPD_QTE_YN")
            Me.columnPTCUS_DROP_SLIP_YN = MyBase.Columns("PTCUS_DROP_SLIP_YN")
            Me.columnPTCUS_PURCHS_PTD = MyBase.Columns("PTCUS_PURCHS_PTD")
            Me.columnPTCUS_PTD_SALES = MyBase.Columns("PTCUS_PTD_SALES")
            Me.columnPTCUS_PTD_CGS = MyBase.Columns("PTCUS_PTD_CGS")
            Me.columnPTCUS_PURCHS_YTD = MyBase.Columns("PTCUS_PURCHS_YTD")
            Me.columnPTCUS_YTD_SALES = MyBase.Columns("PTCUS_YTD_SALES")
            Me.columnPTCUS_YTD_CGS = MyBase.Columns("PTCUS_YTD_CGS")
            Me.columnPTCUS_LAST_IVC_REV_DT = MyBase.Columns("PTCUS_LAST_IVC_REV_DT")
            Me.columnPTCUS_LAST_PAY_REV_DT = MyBase.Columns("PTCUS_LAST_PAY_REV_DT")
            Me.columnPTCUS_LAST_STMNT_REV_DT = MyBase.Columns("PTCUS_LAST_STMNT_REV_DT")
            Me.columnPTCUS_LAST_STMNT_BAL = MyBase.Columns("PTCUS_LAST_STMNT_BAL")
            Me.columnPTCUS_CREDIT_CODE = MyBase.Columns("PTCUS_CREDIT_CODE")
            Me.columnPTCUS_CREDIT_LIMIT = MyBase.Columns("PTCUS_CREDIT_LIMIT")
            Me.columnPTCUS_BUDGET_AMT = MyBase.Columns("PTCUS_BUDGET_AMT")
            Me.columnPTCUS_SALES_TAX_ID = MyBase.Columns("PTCUS_SALES_TAX_ID")
            Me.columnPTCUS_BUDGET_BEG_MM = MyBase.Columns("PTCUS_BUDGET_BEG_MM")
            Me.columnPTCUS_BUDGET_END_MM = MyBase.Columns("PTCUS_BUDGET_END_MM")
            Me.columnPTCUS_SALES_TAX_YN = MyBase.Columns("PTCUS_SALES_TAX_YN")
            Me.columnPTCUS_PIC_PRC_YN = MyBase.Columns("PTCUS_PIC_PRC_YN")
            Me.columnPTCUS_TAX_ID1 = MyBase.Columns("PTCUS_TAX_ID1")
            Me.columnPTCUS_TAX_ID2 = MyBase.Columns("PTCUS_TAX_ID2")
            Me.columnPTCUS_TAX_ID3 = MyBase.Columns("PTCUS_TAX_ID3")
            Me.columnPTCUS_PRT_STMNT_DTL_YN = MyBase.Columns("PTCUS_PRT_STMNT_DTL_YN")
            Me.columnPTCUS_LAST_PAY_AMT = MyBase.Columns("PTCUS_LAST_PAY_AMT")
            Me.columnPTCUS_ORIGIN_REV_DT = MyBase.Columns("PTCUS_ORIGIN_REV_DT")
            Me.columnPTCUS_PHONE2 = MyBase.Columns("PTCUS_PHONE2")
            Me.columnPTCUS_PHONE_EXT2 = MyBase.Columns("PTCUS_PHONE_EXT2")
            Me.columnPTCUS_CO_PER_IND_CP = MyBase.Columns("PTCUS_CO_PER_IND_CP")
            Me.columnPTCUS_BUS_LOC_NO = MyBase.Columns("PTCUS_BUS_LOC_NO")
            Me.columnPTCUS_SRV_CD = MyBase.Columns("PTCUS_SRV_CD")
            Me.columnPTCUS_CALC_AUTO_FRT_YN = MyBase.Columns("PTCUS_CALC_AUTO_FRT_YN")
            Me.columnPTCUS_LAST_CHG_REV_DT = MyBase.Columns("PTCUS_LAST_CHG_REV_DT")
            Me.columnPTCUS_LAST_CHG_USER = MyBase.Columns("PTCUS_LAST_CHG_USER")
            Me.columnPTCUS_DISC_SCHD = MyBase.Columns("PTCUS_DISC_SCHD")
            Me.columnPTCUS_HIGH_CRED = MyBase.Columns("PTCUS_HIGH_CRED")
            Me.columnPTCUS_HIGH_CRED_DT = MyBase.Columns("PTCUS_HIGH_CRED_DT")
            Me.columnPTCUS_HIGH_PAST_DUE = MyBase.Columns("PTCUS_HIGH_PAST_DUE")
            Me.columnPTCUS_HIGH_PAST_DT = MyBase.Columns("PTCUS_HIGH_PAST_DT")
            Me.columnPTCUS_AVG_DAYS_PAY = MyBase.Columns("PTCUS_AVG_DAYS_PAY")
            Me.columnPTCUS_AVG_DAYS_NO_IVCS = MyBase.Columns("PTCUS_AVG_DAYS_NO_IVCS")
            Me.columnPTCUS_YTD_SRVCHR = MyBase.Columns("PTCUS_YTD_SRVCHR")
            Me.columnPTCUS_LAST_AGE_DT = MyBase.Columns("PTCUS_LAST_AGE_DT")
            Me.columnPTCUS_CRD_STOP_DAYS = MyBase.Columns("PTCUS_CRD_STOP_DAYS")
            Me.columnPTCUS_PRINT_INVOICE_YPTN = MyBase.Columns("PTCUS_PRINT_INVOICE_YPTN")
            Me.columnPTCUS_SPC_PRC_GRP_YN = MyBase.Columns("PTCUS_SPC_PRC_GRP_YN")
        End Sub
        
    End Class
    
End Class
