Partial Public Class TestSummitData
    Inherits Global.System.Data.DataSet

    Partial Public Class PetroCusRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_LAST_PAY_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_LAST_PAY_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_LAST_PAY_AMT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_LAST_PAY_AMTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ORIGIN_REV_DT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ORIGIN_REV_DTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ORIGIN_REV_DT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ORIGIN_REV_DTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_PHONE2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_PHONE2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_PHONE2' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_PHONE2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_PHONE_EXT2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_PHONE_EXT2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_PHONE_EXT2' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_PHONE_EXT2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_CO_PER_IND_CP() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_CO_PER_IND_CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_CO_PER_IND_CP' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_CO_PER_IND_CPColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_BUS_LOC_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_BUS_LOC_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_BUS_LOC_NO' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_BUS_LOC_NOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_SRV_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_SRV_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_SRV_CD' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_SRV_CDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_CALC_AUTO_FRT_YN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_CALC_AUTO_FRT_YNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_CALC_AUTO_FRT_YN' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_CALC_AUTO_FRT_YNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_LAST_CHG_REV_DT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_LAST_CHG_REV_DTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_LAST_CHG_REV_DT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_LAST_CHG_REV_DTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_LAST_CHG_USER() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_LAST_CHG_USERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_LAST_CHG_USER' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_LAST_CHG_USERColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_DISC_SCHD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_DISC_SCHDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_DISC_SCHD' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_DISC_SCHDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_HIGH_CRED() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_HIGH_CREDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_HIGH_CRED' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_HIGH_CREDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_HIGH_CRED_DT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_HIGH_CRED_DTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_HIGH_CRED_DT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_HIGH_CRED_DTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_HIGH_PAST_DUE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_HIGH_PAST_DUEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_HIGH_PAST_DUE' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_HIGH_PAST_DUEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_HIGH_PAST_DT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_HIGH_PAST_DTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_HIGH_PAST_DT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_HIGH_PAST_DTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_AVG_DAYS_PAY() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_AVG_DAYS_PAYColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_AVG_DAYS_PAY' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_AVG_DAYS_PAYColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_AVG_DAYS_NO_IVCS() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_AVG_DAYS_NO_IVCSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_AVG_DAYS_NO_IVCS' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_AVG_DAYS_NO_IVCSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_YTD_SRVCHR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_YTD_SRVCHRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_YTD_SRVCHR' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_YTD_SRVCHRColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_LAST_AGE_DT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_LAST_AGE_DTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_LAST_AGE_DT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_LAST_AGE_DTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_CRD_STOP_DAYS() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_CRD_STOP_DAYSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_CRD_STOP_DAYS' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_CRD_STOP_DAYSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_PRINT_INVOICE_YPTN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_PRINT_INVOICE_YPTNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_PRINT_INVOICE_YPTN' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_PRINT_INVOICE_YPTNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_SPC_PRC_GRP_YN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_SPC_PRC_GRP_YNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_SPC_PRC_GRP_YN' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_SPC_PRC_GRP_YNColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_CUS_NONull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_CUS_NOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_CUS_NONull()
            Me(Me.tablePetroCus.PTCUS_CUS_NOColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_LAST_NAMENull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_LAST_NAMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_LAST_NAMENull()
            Me(Me.tablePetroCus.PTCUS_LAST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_FIRST_NAMENull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_FIRST_NAMEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_FIRST_NAMENull()
            Me(Me.tablePetroCus.PTCUS_FIRST_NAMEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_MID_INITNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_MID_INITColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_MID_INITNull()
            Me(Me.tablePetroCus.PTCUS_MID_INITColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_NAME_SUFFXNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_NAME_SUFFXColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_NAME_SUFFXNull()
            Me(Me.tablePetroCus.PTCUS_NAME_SUFFXColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_ADDRNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ADDRColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_ADDRNull()
            Me(Me.tablePetroCus.PTCUS_ADDRColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_ADDR2Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ADDR2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_ADDR2Null()
            Me(Me.tablePetroCus.PTCUS_ADDR2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_CITYNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_CITYColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_CITYNull()
            Me(Me.tablePetroCus.PTCUS_CITYColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_STATENull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_STATEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_STATENull()
            Me(Me.tablePetroCus.PTCUS_STATEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_ZIPNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_ZIPColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_ZIPNull()
            Me(Me.tablePetroCus.PTCUS_ZIPColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_LOCAL1Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_LOCAL1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_LOCAL1Null()
            Me(Me.tablePetroCus.PTCUS_LOCAL1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_LOCAL2Null() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_LOCAL2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_LOCAL2Null()
            Me(Me.tablePetroCus.PTCUS_LOCAL2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_PHONENull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_PHONEColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_PHONENull()
            Me(Me.tablePetroCus.PTCUS_PHONEColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_PHONE_EXTNull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_PHONE_EXTColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_PHONE_EXTNull()
            Me(Me.tablePetroCus.PTCUS_PHONE_EXTColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPTCUS_BILL_TONull() As Boolean
            Return Me.IsNull(Me.tablePetroCus.PTCUS_BILL_TOColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPTCUS_BILL_TONull()
            Me(Me.tablePetroCus.PTCUS_BILL_TOColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
