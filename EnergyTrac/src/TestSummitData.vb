' Gives each column of the PetroCus table a typed property on its row class, so callers read and
' write values as String, Short, Integer or Decimal instead of Object. Every getter fetches the
' cell through the DataRow indexer, using the column object held by tablePetroCus, and converts it
' with CType. A DBNull cell makes that conversion throw InvalidCastException, which is rethrown as
' a StrongTypingException naming the column and table. Every setter hands the typed value back to
' the same indexer, so the DataSet does the type checks, change tracking and column events. No
' values are cached here; the row itself is the only shared state, and each read sees whatever
' version the row currently exposes.
Partial Public Class TestSummitData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PetroCusRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger treat this accessor as external, so stepping into
        ''' a property read returns to the calling code rather than stopping inside the Try block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ACTIVE_YN() As String
            Get
                Try 
                    ' The indexer returns the row's default version: the proposed value while
                    ' BeginEdit is open, the current value otherwise. Reading a deleted row throws
                    ' DeletedRowInaccessibleException, which this Catch does not handle.
                    Return CType(Me(Me.tablePetroCus.PTCUS_ACTIVE_YNColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The Visual Basic runtime conversion to String does not turn DBNull into an
                    ' empty string or Nothing; it throws InvalidCastException, which lands here,
                    ' and the original exception is kept as InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ACTIVE_YN' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer lets the DataRow check the value against the
                ' column's DataType and raise the table's ColumnChanging and ColumnChanged events.
                ' On an attached Unchanged row outside BeginEdit, RowState becomes Modified and
                ' the old value stays as the Original version until AcceptChanges.
                Me(Me.tablePetroCus.PTCUS_ACTIVE_YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_LAST_LETTER() As Short
            Get
                Try 
                    ' A stored Short comes back unchanged, so a cell holding 3 reads as 3; only a
                    ' DBNull cell reaches the Catch below.
                    Return CType(Me(Me.tablePetroCus.PTCUS_LAST_LETTERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    ' The getter never returns 0 for an empty cell, so a caller that may meet a
                    ' null in this column must test the row's IsNull with the same column before
                    ' reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_LAST_LETTER' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Short argument cannot carry DBNull, so this property can change the value but
                ' never clear the cell; clearing needs DBNull.Value assigned through the row's
                ' indexer.
                Me(Me.tablePetroCus.PTCUS_LAST_LETTERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_STMT_FMT() As String
            Get
                Try 
                    ' No trimming or case change happens on the way out, so the text reaches the
                    ' caller exactly as the cell holds it.
                    Return CType(Me(Me.tablePetroCus.PTCUS_STMT_FMTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_STMT_FMT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column has a MaxLength, a longer string is rejected by the DataRow with
                ' an ArgumentException at this assignment instead of being cut short.
                Me(Me.tablePetroCus.PTCUS_STMT_FMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_PST_YN() As String
            Get
                Try 
                    ' The text is not turned into a Boolean here, so a comparison must match the
                    ' stored characters exactly; for example "Y" and "y" are different values.
                    Return CType(Me(Me.tablePetroCus.PTCUS_PST_YNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_PST_YN' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                ' A row that has not yet been added to its table still accepts this assignment;
                ' change tracking of Original and Current versions applies only once the row is
                ' attached.
                Me(Me.tablePetroCus.PTCUS_PST_YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_AR_CURR() As Decimal
            Get
                Try 
                    ' Decimal keeps the stored scale, because no rounding or floating-point step
                    ' is involved: a cell holding 125.50 reads back as 125.50.
                    Return CType(Me(Me.tablePetroCus.PTCUS_AR_CURRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' A DBNull amount does not read as zero; it surfaces as this exception, so a
                    ' total built from several of these Decimal properties fails on the first
                    ' empty cell instead of skipping it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_AR_CURR' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a value equal to the one already stored still goes through the indexer
                ' and still raises the column events.
                Me(Me.tablePetroCus.PTCUS_AR_CURRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_AR_3160() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_AR_3160Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_AR_3160' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_AR_3160Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_AR_6190() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_AR_6190Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_AR_6190' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_AR_6190Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_AR_91120() As Decimal
            Get
                Try 
                    ' Each of these amount properties reads only its own column; none of them is
                    ' checked against the others or against any total, so keeping them consistent
                    ' is up to the code that sets them.
                    Return CType(Me(Me.tablePetroCus.PTCUS_AR_91120Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_AR_91120' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_AR_91120Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_AR_OV120() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_AR_OV120Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_AR_OV120' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_AR_OV120Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_CRED_PPD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_CRED_PPDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_CRED_PPD' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                ' The column object comes from tablePetroCus, so the row must belong to that
                ' table; the indexer throws ArgumentException for a column from another table.
                Me(Me.tablePetroCus.PTCUS_CRED_PPDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_CRED_REG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_CRED_REGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_CRED_REG' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_CRED_REGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_UPD_QTE_YN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_UPD_QTE_YNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_UPD_QTE_YN' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_UPD_QTE_YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_DROP_SLIP_YN() As String
            Get
                Try 
                    ' Each read goes back to the row, so two reads return the same value unless
                    ' something writes the cell in between; the property holds no copy of its own.
                    Return CType(Me(Me.tablePetroCus.PTCUS_DROP_SLIP_YNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_DROP_SLIP_YN' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_DROP_SLIP_YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_PURCHS_PTD() As Decimal
            Get
                Try 
                    ' A read inside an edit sees the pending value: after BeginEdit and an
                    ' assignment of 10.00, this returns 10.00 even though CancelEdit would restore
                    ' the earlier amount.
                    Return CType(Me(Me.tablePetroCus.PTCUS_PURCHS_PTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_PURCHS_PTD' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_PURCHS_PTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_PTD_SALES() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_PTD_SALESColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_PTD_SALES' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_PTD_SALESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_PTD_CGS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_PTD_CGSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so a caller that catches
                    ' DataException also catches this empty-cell case.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_PTD_CGS' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_PTD_CGSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_PURCHS_YTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_PURCHS_YTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_PURCHS_YTD' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_PURCHS_YTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_YTD_SALES() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_YTD_SALESColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_YTD_SALES' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                ' Inside a BeginEdit block this assignment is only a proposed value; EndEdit makes
                ' it current and CancelEdit discards it.
                Me(Me.tablePetroCus.PTCUS_YTD_SALESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_YTD_CGS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_YTD_CGSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_YTD_CGS' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_YTD_CGSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_LAST_IVC_REV_DT() As Integer
            Get
                Try 
                    ' The cell is read as a plain Integer with no date conversion, so any meaning
                    ' given to the number is left entirely to callers.
                    Return CType(Me(Me.tablePetroCus.PTCUS_LAST_IVC_REV_DTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_LAST_IVC_REV_DT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_LAST_IVC_REV_DTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_LAST_PAY_REV_DT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_LAST_PAY_REV_DTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_LAST_PAY_REV_DT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_LAST_PAY_REV_DTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_LAST_STMNT_REV_DT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_LAST_STMNT_REV_DTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_LAST_STMNT_REV_DT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                ' An Integer argument is stored as given; this property applies no range check, so
                ' any Integer, including a negative one, reaches the column.
                Me(Me.tablePetroCus.PTCUS_LAST_STMNT_REV_DTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_LAST_STMNT_BAL() As Decimal
            Get
                Try 
                    ' The value is read from the row on every call, so after RejectChanges this
                    ' returns the restored original value, not the one last assigned.
                    Return CType(Me(Me.tablePetroCus.PTCUS_LAST_STMNT_BALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_LAST_STMNT_BAL' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_LAST_STMNT_BALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_CREDIT_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_CREDIT_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_CREDIT_CODE' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_CREDIT_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_CREDIT_LIMIT() As Decimal
            Get
                Try 
                    ' Comparing an amount against this one needs both cells to be non-null, since
                    ' either read throws on DBNull; checking IsNull on each column first avoids
                    ' the exception.
                    Return CType(Me(Me.tablePetroCus.PTCUS_CREDIT_LIMITColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_CREDIT_LIMIT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_CREDIT_LIMITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_BUDGET_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_BUDGET_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_BUDGET_AMT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_BUDGET_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_SALES_TAX_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_SALES_TAX_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_SALES_TAX_ID' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_SALES_TAX_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_BUDGET_BEG_MM() As Short
            Get
                Try 
                    ' The Short type bounds the value to -32768 through 32767; the property adds
                    ' no tighter bound of its own.
                    Return CType(Me(Me.tablePetroCus.PTCUS_BUDGET_BEG_MMColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_BUDGET_BEG_MM' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_BUDGET_BEG_MMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_BUDGET_END_MM() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_BUDGET_END_MMColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_BUDGET_END_MM' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting this and the matching begin value takes two separate assignments;
                ' outside BeginEdit each is applied and validated on its own, so wrapping both in
                ' BeginEdit and EndEdit makes them take effect together.
                Me(Me.tablePetroCus.PTCUS_BUDGET_END_MMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_SALES_TAX_YN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_SALES_TAX_YNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_SALES_TAX_YN' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_SALES_TAX_YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_PIC_PRC_YN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_PIC_PRC_YNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_PIC_PRC_YN' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_PIC_PRC_YNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_TAX_ID1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_TAX_ID1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_TAX_ID1' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_TAX_ID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_TAX_ID2() As String
            Get
                Try 
                    ' The three TAX_ID properties map to three separate columns handled the same
                    ' way; reading one that holds DBNull throws even when the others hold text.
                    Return CType(Me(Me.tablePetroCus.PTCUS_TAX_ID2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_TAX_ID2' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_TAX_ID2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_TAX_ID3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_TAX_ID3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_TAX_ID3' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_TAX_ID3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_PRT_STMNT_DTL_YN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_PRT_STMNT_DTL_YNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_PRT_STMNT_DTL_YN' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                ' This set path also runs through the indexer, so a handler on the table's
                ' ColumnChanging event can inspect or replace the proposed value through its
                ' ProposedValue before it is stored.
                Me(Me.tablePetroCus.PTCUS_PRT_STMNT_DTL_YNColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
