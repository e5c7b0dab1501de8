Partial Public Class TestSummitData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PetroCusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPTCUS_CUS_NO = New Global.System.Data.DataColumn("PTCUS_CUS_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_CUS_NO)
            Me.columnPTCUS_LAST_NAME = New Global.System.Data.DataColumn("PTCUS_LAST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_LAST_NAME)
            Me.columnPTCUS_FIRST_NAME = New Global.System.Data.DataColumn("PTCUS_FIRST_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_FIRST_NAME)
            Me.columnPTCUS_MID_INIT = New Global.System.Data.DataColumn("PTCUS_MID_INIT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_MID_INIT)
            Me.columnPTCUS_NAME_SUFFX = New Global.System.Data.DataColumn("PTCUS_NAME_SUFFX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_NAME_SUFFX)
            Me.columnPTCUS_ADDR = New Global.System.Data.DataColumn("PTCUS_ADDR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ADDR)
            Me.columnPTCUS_ADDR2 = New Global.System.Data.DataColumn("PTCUS_ADDR2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ADDR2)
            Me.columnPTCUS_CITY = New Global.System.Data.DataColumn("PTCUS_CITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_CITY)
            Me.columnPTCUS_STATE = New Global.System.Data.DataColumn("PTCUS_STATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_STATE)
            Me.columnPTCUS_ZIP = New Global.System.Data.DataColumn("PTCUS_ZIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ZIP)
            Me.columnPTCUS_LOCAL1 = New Global.System.Data.DataColumn("PTCUS_LOCAL1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_LOCAL1)
            Me.columnPTCUS_LOCAL2 = New Global.System.Data.DataColumn("PTCUS_LOCAL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_LOCAL2)
            Me.columnPTCUS_PHONE = New Global.System.Data.DataColumn("PTCUS_PHONE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_PHONE)
            Me.columnPTCUS_PHONE_EXT = New Global.System.Data.DataColumn("PTCUS_PHONE_EXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_PHONE_EXT)
            Me.columnPTCUS_BILL_TO = New Global.System.Data.DataColumn("PTCUS_BILL_TO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_BILL_TO)
            Me.columnPTCUS_CONTACT = New Global.System.Data.DataColumn("PTCUS_CONTACT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_CONTACT)
            Me.columnPTCUS_COMMENT = New Global.System.Data.DataColumn("PTCUS_COMMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_COMMENT)
            Me.columnPTCUS_SLSMN_ID = New Global.System.Data.DataColumn("PTCUS_SLSMN_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_SLSMN_ID)
            Me.columnPTCUS_ACCT_STAT_X_1 = New Global.System.Data.DataColumn("PTCUS_ACCT_STAT_X_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ACCT_STAT_X_1)
            Me.columnPTCUS_ACCT_STAT_X_2 = New Global.System.Data.DataColumn("PTCUS_ACCT_STAT_X_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ACCT_STAT_X_2)
            Me.columnPTCUS_ACCT_STAT_X_3 = New Global.System.Data.DataColumn("PTCUS_ACCT_STAT_X_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ACCT_STAT_X_3)
            Me.columnPTCUS_ACCT_STAT_X_4 = New Global.System.Data.DataColumn("PTCUS_ACCT_STAT_X_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ACCT_STAT_X_4)
            Me.columnPTCUS_ACCT_STAT_X_5 = New Global.System.Data.DataColumn("PTCUS_ACCT_STAT_X_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ACCT_STAT_X_5)
            Me.columnPTCUS_ACCT_STAT_X_6 = New Global.System.Data.DataColumn("PTCUS_ACCT_STAT_X_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ACCT_STAT_X_6)
            Me.columnPTCUS_ACCT_STAT_X_7 = New Global.System.Data.DataColumn("PTCUS_ACCT_STAT_X_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ACCT_STAT_X_7)
            Me.columnPTCUS_ACCT_STAT_X_8 = New Global.System.Data.DataColumn("PTCUS_ACCT_STAT_X_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ACCT_STAT_X_8)
            Me.columnPTCUS_ACCT_STAT_X_9 = New Global.System.Data.DataColumn("PTCUS_ACCT_STAT_X_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ACCT_STAT_X_9)
            Me.columnPTCUS_ACCT_STAT_X_10 = New Global.System.Data.DataColumn("PTCUS_ACCT_STAT_X_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ACCT_STAT_X_10)
            Me.columnPTCUS_TERMS_CODE = New Global.System.Data.DataColumn("PTCUS_TERMS_CODE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_TERMS_CODE)
            Me.columnPTCUS_PRC_LEVEL = New Global.System.Data.DataColumn("PTCUS_PRC_LEVEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_PRC_LEVEL)
            Me.columnPTCUS_ACTIVE_YN = New Global.System.Data.DataColumn("PTCUS_ACTIVE_YN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ACTIVE_YN)
            Me.columnPTCUS_LAST_LETTER = New Global.System.Data.DataColumn("PTCUS_LAST_LETTER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_LAST_LETTER)
            Me.columnPTCUS_STMT_FMT = New Global.System.Data.DataColumn("PTCUS_STMT_FMT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_STMT_FMT)
            Me.columnPTCUS_PST_YN = New Global.System.Data.DataColumn("PTCUS_PST_YN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_PST_YN)
            Me.columnPTCUS_AR_CURR = New Global.System.Data.DataColumn("PTCUS_AR_CURR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_AR_CURR)
            Me.columnPTCUS_AR_3160 = New Global.System.Data.DataColumn("PTCUS_AR_3160", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_AR_3160)
            Me.columnPTCUS_AR_6190 = New Global.System.Data.DataColumn("PTCUS_AR_6190", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_AR_6190)
            Me.columnPTCUS_AR_91120 = New Global.System.Data.DataColumn("PTCUS_AR_91120", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_AR_91120)
            Me.columnPTCUS_AR_OV120 = New Global.System.Data.DataColumn("PTCUS_AR_OV120", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_AR_OV120)
            Me.columnPTCUS_CRED_PPD = New Global.System.Data.DataColumn("PTCUS_CRED_PPD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_CRED_PPD)
            Me.columnPTCUS_CRED_REG = New Global.System.Data.DataColumn("PTCUS_CRED_REG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_CRED_REG)
            Me.columnPTCUS_UPD_QTE_YN = New Global.System.Data.DataColumn("PTCUS_UPD_QTE_YN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_UPD_QTE_YN)
            Me.columnPTCUS_DROP_SLIP_YN = New Global.System.Data.DataColumn("PTCUS_DROP_SLIP_YN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_DROP_SLIP_YN)
            Me.columnPTCUS_PURCHS_PTD = New Global.System.Data.DataColumn("PTCUS_PURCHS_PTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_PURCHS_PTD)
            Me.columnPTCUS_PTD_SALES = New Global.System.Data.DataColumn("PTCUS_PTD_SALES", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_PTD_SALES)
            Me.columnPTCUS_PTD_CGS = New Global.System.Data.DataColumn("PTCUS_PTD_CGS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_PTD_CGS)
            Me.columnPTCUS_PURCHS_YTD = New Global.System.Data.DataColumn("PTCUS_PURCHS_YTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_PURCHS_YTD)
            Me.columnPTCUS_YTD_SALES = New Global.System.Data.DataColumn("PTCUS_YTD_SALES", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_YTD_SALES)
            Me.columnPTCUS_YTD_CGS = New Global.System.Data.DataColumn("PTCUS_YTD_CGS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_YTD_CGS)
            Me.columnPTCUS_LAST_IVC_REV_DT = New Global.System.Data.DataColumn("PTCUS_LAST_IVC_REV_DT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_LAST_IVC_REV_DT)
            Me.columnPTCUS_LAST_PAY_REV_DT = New Global.System.Data.DataColumn("PTCUS_LAST_PAY_REV_DT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_LAST_PAY_REV_DT)
            Me.columnPTCUS_LAST_STMNT_REV_DT = New Global.System.Data.DataColumn("PTCUS_LAST_STMNT_REV_DT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_LAST_STMNT_REV_DT)
            Me.columnPTCUS_LAST_STMNT_BAL = New Global.System.Data.DataColumn("PTCUS_LAST_STMNT_BAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_LAST_STMNT_BAL)
            Me.columnPTCUS_CREDIT_CODE = New Global.System.Data.DataColumn("PTCUS_CREDIT_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_CREDIT_CODE)
            Me.columnPTCUS_CREDIT_LIMIT = New Global.System.Data.DataColumn("PTCUS_CREDIT_LIMIT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_CREDIT_LIMIT)
            Me.columnPTCUS_BUDGET_AMT = New Global.System.Data.DataColumn("PTCUS_BUDGET_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_BUDGET_AMT)
            Me.columnPTCUS_SALES_TAX_ID = New Global.System.Data.DataColumn("PTCUS_SALES_TAX_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_SALES_TAX_ID)
            Me.columnPTCUS_BUDGET_BEG_MM = New Global.System.Data.DataColumn("PTCUS_BUDGET_BEG_MM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_BUDGET_BEG_MM)
            Me.columnPTCUS_BUDGET_END_MM = New Global.System.Data.DataColumn("PTCUS_BUDGET_END_MM", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_BUDGET_END_MM)
            Me.columnPTCUS_SALES_TAX_YN = New Global.System.Data.DataColumn("PTCUS_SALES_TAX_YN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_SALES_TAX_YN)
            Me.columnPTCUS_PIC_PRC_YN = New Global.System.Data.DataColumn("PTCUS_PIC_PRC_YN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_PIC_PRC_YN)
            Me.columnPTCUS_TAX_ID1 = New Global.System.Data.DataColumn("PTCUS_TAX_ID1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_TAX_ID1)
            Me.columnPTCUS_TAX_ID2 = New Global.System.Data.DataColumn("PTCUS_TAX_ID2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_TAX_ID2)
            Me.columnPTCUS_TAX_ID3 = New Global.System.Data.DataColumn("PTCUS_TAX_ID3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_TAX_ID3)
            Me.columnPTCUS_PRT_STMNT_DTL_YN = New Global.System.Data.DataColumn("PTCUS_PRT_STMNT_DTL_YN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_PRT_STMNT_DTL_YN)
            Me.columnPTCUS_LAST_PAY_AMT = New Global.System.Data.DataColumn("PTCUS_LAST_PAY_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_LAST_PAY_AMT)
            Me.columnPTCUS_ORIGIN_REV_DT = New Global.System.Data.DataColumn("PTCUS_ORIGIN_REV_DT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_ORIGIN_REV_DT)
            Me.columnPTCUS_PHONE2 = New Global.System.Data.DataColumn("PTCUS_PHONE2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_PHONE2)
            Me.columnPTCUS_PHONE_EXT2 = New Global.System.Data.DataColumn("PTCUS_PHONE_EXT2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_PHONE_EXT2)
            Me.columnPTCUS_CO_PER_IND_CP = New Global.System.Data.DataColumn("PTCUS_CO_PER_IND_CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_CO_PER_IND_CP)
            Me.columnPTCUS_BUS_LOC_NO = New Global.System.Data.DataColumn("PTCUS_BUS_LOC_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_BUS_LOC_NO)
            Me.columnPTCUS_SRV_CD = New Global.System.Data.DataColumn("PTCUS_SRV_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_SRV_CD)
            Me.columnPTCUS_CALC_AUTO_FRT_YN = New Global.System.Data.DataColumn("PTCUS_CALC_AUTO_FRT_YN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_CALC_AUTO_FRT_YN)
            Me.columnPTCUS_LAST_CHG_REV_DT = New Global.System.Data.DataColumn("PTCUS_LAST_CHG_REV_DT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_LAST_CHG_REV_DT)
            Me.columnPTCUS_LAST_CHG_USER = New Global.System.Data.DataColumn("PTCUS_LAST_CHG_USER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_LAST_CHG_USER)
            Me.columnPTCUS_DISC_SCHD = New Global.System.Data.DataColumn("PTCUS_DISC_SCHD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_DISC_SCHD)
            Me.columnPTCUS_HIGH_CRED = New Global.System.Data.DataColumn("PTCUS_HIGH_CRED", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_HIGH_CRED)
            Me.columnPTCUS_HIGH_CRED_DT = New Global.System.Data.DataColumn("PTCUS_HIGH_CRED_DT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_HIGH_CRED_DT)
            Me.columnPTCUS_HIGH_PAST_DUE = New Global.System.Data.DataColumn("PTCUS_HIGH_PAST_DUE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_HIGH_PAST_DUE)
            Me.columnPTCUS_HIGH_PAST_DT = New Global.System.Data.DataColumn("PTCUS_HIGH_PAST_DT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_HIGH_PAST_DT)
            Me.columnPTCUS_AVG_DAYS_PAY = New Global.System.Data.DataColumn("PTCUS_AVG_DAYS_PAY", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_AVG_DAYS_PAY)
            Me.columnPTCUS_AVG_DAYS_NO_IVCS = New Global.System.Data.DataColumn("PTCUS_AVG_DAYS_NO_IVCS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_AVG_DAYS_NO_IVCS)
            Me.columnPTCUS_YTD_SRVCHR = New Global.System.Data.DataColumn("PTCUS_YTD_SRVCHR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_YTD_SRVCHR)
            Me.columnPTCUS_LAST_AGE_DT = New Global.System.Data.DataColumn("PTCUS_LAST_AGE_DT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_LAST_AGE_DT)
            Me.columnPTCUS_CRD_STOP_DAYS = New Global.System.Data.DataColumn("PTCUS_CRD_STOP_DAYS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_CRD_STOP_DAYS)
            Me.columnPTCUS_PRINT_INVOICE_YPTN = New Global.System.Data.DataColumn("PTCUS_PRINT_INVOICE_YPTN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_PRINT_INVOICE_YPTN)
            Me.columnPTCUS_SPC_PRC_GRP_YN = New Global.System.Data.DataColumn("PTCUS_SPC_PRC_GRP_YN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTCUS_SPC_PRC_GRP_YN)
            Me.columnPTCUS_CUS_NO.MaxLength = 10
            Me.columnPTCUS_LAST_NAME.MaxLength = 15
            Me.columnPTCUS_FIRST_NAME.MaxLength = 12
            Me.columnPTCUS_MID_INIT.MaxLength = 1
            Me.columnPTCUS_NAME_SUFFX.MaxLength = 2
            Me.columnPTCUS_ADDR.MaxLength = 30
            Me.columnPTCUS_ADDR2.MaxLength = 20
            Me.columnPTCUS_CITY.MaxLength = 20
            Me.columnPTCUS_STATE.MaxLength = 2
            Me.columnPTCUS_ZIP.MaxLength = 9
            Me.columnPTCUS_LOCAL1.MaxLength = 3
            Me.columnPTCUS_LOCAL2.MaxLength = 3
            Me.columnPTCUS_PHONE.MaxLength = 10
            Me.columnPTCUS_PHONE_EXT.MaxLength = 4
            Me.columnPTCUS_BILL_TO.MaxLength = 10
            Me.columnPTCUS_CONTACT.MaxLength = 20
            Me.columnPTCUS_COMMENT.MaxLength = 15
            Me.columnPTCUS_SLSMN_ID.MaxLength = 3
            Me.columnPTCUS_ACCT_STAT_X_1.MaxLength = 1
            Me.columnPTCUS_ACCT_STAT_X_2.MaxLength = 1
            Me.columnPTCUS_ACCT_STAT_X_3.MaxLength = 1
            Me.columnPTCUS_ACCT_STAT_X_4.MaxLength = 1
            Me.columnPTCUS_ACCT_STAT_X_5.MaxLength = 1
            Me.columnPTCUS_ACCT_STAT_X_6.MaxLength = 1
            Me.columnPTCUS_ACCT_STAT_X_7.MaxLength = 1
            Me.columnPTCUS_ACCT_STAT_X_8.MaxLength = 1
            Me.columnPTCUS_ACCT_STAT_X_9.MaxLength = 1
            Me.columnPTCUS_ACCT_STAT_X_10.MaxLength = 1
            Me.columnPTCUS_PRC_LEVEL.MaxLength = 1
            Me.columnPTCUS_ACTIVE_YN.MaxLength = 1
            Me.columnPTCUS_STMT_FMT.MaxLength = 1
            Me.columnPTCUS_PST_YN.MaxLength = 1
            Me.columnPTCUS_UPD_QTE_YN.MaxLength = 1
            Me.columnPTCUS_DROP_SLIP_YN.MaxLength = 1
            Me.columnPTCUS_CREDIT_CODE.MaxLength = 1
            Me.columnPTCUS_SALES_TAX_ID.MaxLength = 15
            Me.columnPTCUS_SALES_TAX_YN.MaxLength = 1
            Me.columnPTCUS_PIC_PRC_YN.MaxLength = 1
            Me.columnPTCUS_TAX_ID1.MaxLength = 15
            Me.columnPTCUS_TAX_ID2.MaxLength = 15
            Me.columnPTCUS_TAX_ID3.MaxLength = 15
            Me.columnPTCUS_PRT_STMNT_DTL_YN.MaxLength = 1
            Me.columnPTCUS_PHONE2.MaxLength = 10
            Me.columnPTCUS_PHONE_EXT2.MaxLength = 4
            Me.columnPTCUS_CO_PER_IND_CP.MaxLength = 1
            Me.columnPTCUS_BUS_LOC_NO.MaxLength = 3
            Me.columnPTCUS_SRV_CD.MaxLength = 2
            Me.columnPTCUS_CALC_AUTO_FRT_YN.MaxLength = 1
            Me.columnPTCUS_LAST_CHG_USER.MaxLength = 8
            Me.columnPTCUS_DISC_SCHD.MaxLength = 2
            Me.columnPTCUS_PRINT_INVOICE_YPTN.MaxLength = 1
            Me.columnPTCUS_SPC_PRC_GRP_YN.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPetroCusRow() As PetroCusRow
            Return CType(Me.NewRow,PetroCusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PetroCusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PetroCusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PetroCusRowChanged(Me, New PetroCusRowChangeEvent(CType(e.Row,PetroCusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PetroCusRowChanging(Me, New PetroCusRowChangeEvent(CType(e.Row,PetroCusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PetroCusRowDeleted(Me, New PetroCusRowChangeEvent(CType(e.Row,PetroCusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PetroCusRowDeleting(Me, New PetroCusRowChangeEvent(CType(e.Row,PetroCusRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePetroCusRow(ByVal row As PetroCusRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
