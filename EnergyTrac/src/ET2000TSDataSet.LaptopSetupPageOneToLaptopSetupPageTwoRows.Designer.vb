Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetLaptopSetupPageOneRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetLaptopSetupPageOne As GetLaptopSetupPageOneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrParamDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageOne.chrParamDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamDesc' in table 'GetLaptopSetupPageOne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageOne.chrParamDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrParamValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageOne.chrParamValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamValue' in table 'GetLaptopSetupPageOne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageOne.chrParamValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrParamType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageOne.chrParamTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamType' in table 'GetLaptopSetupPageOne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageOne.chrParamTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intDisplaySize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageOne.intDisplaySizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intDisplaySize' in table 'GetLaptopSetupPageOne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageOne.intDisplaySizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intSortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageOne.intSortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intSortOrder' in table 'GetLaptopSetupPageOne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageOne.intSortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intPageNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageOne.intPageNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intPageNumber' in table 'GetLaptopSetupPageOne' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageOne.intPageNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrValidationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageOne.chrValidationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrValidationCode' in table 'GetLaptopSetupPageOne' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageOne.chrValidationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrShowValidation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageOne.chrShowValidationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrShowValidation' in table 'GetLaptopSetupPageOne' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageOne.chrShowValidationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrIDNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageOne.chrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrIDNull()
            Me(Me.tableGetLaptopSetupPageOne.chrIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrParamDescNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageOne.chrParamDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrParamDescNull()
            Me(Me.tableGetLaptopSetupPageOne.chrParamDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrParamValueNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageOne.chrParamValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrParamValueNull()
            Me(Me.tableGetLaptopSetupPageOne.chrParamValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrParamTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageOne.chrParamTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrParamTypeNull()
            Me(Me.tableGetLaptopSetupPageOne.chrParamTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsintDisplaySizeNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageOne.intDisplaySizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetintDisplaySizeNull()
            Me(Me.tableGetLaptopSetupPageOne.intDisplaySizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsintSortOrderNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageOne.intSortOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetintSortOrderNull()
            Me(Me.tableGetLaptopSetupPageOne.intSortOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsintPageNumberNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageOne.intPageNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetintPageNumberNull()
            Me(Me.tableGetLaptopSetupPageOne.intPageNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrValidationCodeNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageOne.chrValidationCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrValidationCodeNull()
            Me(Me.tableGetLaptopSetupPageOne.chrValidationCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrShowValidationNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageOne.chrShowValidationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrShowValidationNull()
            Me(Me.tableGetLaptopSetupPageOne.chrShowValidationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class GetLaptopSetupPageThreeRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetLaptopSetupPageThree As GetLaptopSetupPageThreeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetLaptopSetupPageThree = CType(Me.Table,GetLaptopSetupPageThreeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intID() As Integer
            Get
                Return CType(Me(Me.tableGetLaptopSetupPageThree.intIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageThree.intIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageThree.chrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrID' in table 'GetLaptopSetupPageThree' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageThree.chrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrParamDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageThree.chrParamDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamDesc' in table 'GetLaptopSetupPageThree' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageThree.chrParamDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrParamValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageThree.chrParamValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamValue' in table 'GetLaptopSetupPageThree' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageThree.chrParamValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrParamType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageThree.chrParamTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrParamType' in table 'GetLaptopSetupPageThree' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageThree.chrParamTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intDisplaySize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageThree.intDisplaySizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intDisplaySize' in table 'GetLaptopSetupPageThree' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageThree.intDisplaySizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intSortOrder() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageThree.intSortOrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intSortOrder' in table 'GetLaptopSetupPageThree' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageThree.intSortOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intPageNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageThree.intPageNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intPageNumber' in table 'GetLaptopSetupPageThree' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageThree.intPageNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrValidationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageThree.chrValidationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrValidationCode' in table 'GetLaptopSetupPageThree' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageThree.chrValidationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrShowValidation() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageThree.chrShowValidationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrShowValidation' in table 'GetLaptopSetupPageThree' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageThree.chrShowValidationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrIDNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageThree.chrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrIDNull()
            Me(Me.tableGetLaptopSetupPageThree.chrIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrParamDescNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageThree.chrParamDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrParamDescNull()
            Me(Me.tableGetLaptopSetupPageThree.chrParamDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrParamValueNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageThree.chrParamValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrParamValueNull()
            Me(Me.tableGetLaptopSetupPageThree.chrParamValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrParamTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageThree.chrParamTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrParamTypeNull()
            Me(Me.tableGetLaptopSetupPageThree.chrParamTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsintDisplaySizeNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageThree.intDisplaySizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetintDisplaySizeNull()
            Me(Me.tableGetLaptopSetupPageThree.intDisplaySizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsintSortOrderNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageThree.intSortOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetintSortOrderNull()
            Me(Me.tableGetLaptopSetupPageThree.intSortOrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsintPageNumberNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageThree.intPageNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetintPageNumberNull()
            Me(Me.tableGetLaptopSetupPageThree.intPageNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrValidationCodeNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageThree.chrValidationCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrValidationCodeNull()
            Me(Me.tableGetLaptopSetupPageThree.chrValidationCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IschrShowValidationNull() As Boolean
            Return Me.IsNull(Me.tableGetLaptopSetupPageThree.chrShowValidationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetchrShowValidationNull()
            Me(Me.tableGetLaptopSetupPageThree.chrShowValidationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetLaptopSetupPageTwoRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetLaptopSetupPageTwo As GetLaptopSetupPageTwoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetLaptopSetupPageTwo = CType(Me.Table,GetLaptopSetupPageTwoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intID() As Integer
            Get
                Return CType(Me(Me.tableGetLaptopSetupPageTwo.intIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageTwo.intIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property chrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetLaptopSetupPageTwo.chrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrID' in table 'GetLaptopSetupPageTwo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetLaptopSetupPageTwo.chrIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
