Partial Public Class ET2000TSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetHosePipingInspectionDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose5d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose5dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose5d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose5dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose5ex() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose5exColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose5ex' in table 'GetHosePipingInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose5exColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose6o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose6oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose6o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose6oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose6d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose6dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose6d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose6dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose6ex() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose6exColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose6ex' in table 'GetHosePipingInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose6exColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose7o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose7oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose7o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose7oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose7d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose7dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose7d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose7dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose7ex() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose7exColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose7ex' in table 'GetHosePipingInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose7exColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose8o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose8oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose8o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose8oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose8d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose8dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose8d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose8dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose8ex() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose8exColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose8ex' in table 'GetHosePipingInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose8exColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose9o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose9oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose9o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose9oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose9d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose9dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose9d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose9dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property delhose9ex() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.delhose9exColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delhose9ex' in table 'GetHosePipingInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.delhose9exColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping1o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping1oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping1o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping1oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping1d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping1dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping1d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping1dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping1exp() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping1expColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping1exp' in table 'GetHosePipingInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping1expColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping2o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping2oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping2o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping2oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping2d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping2dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping2d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping2dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping2exp() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping2expColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping2exp' in table 'GetHosePipingInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping2expColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping3o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping3oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping3o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping3oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping3d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping3dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping3d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping3dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping3exp() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping3expColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping3exp' in table 'GetHosePipingInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping3expColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping4o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping4oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping4o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping4oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping4d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping4dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping4d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping4dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping4exp() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping4expColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping4exp' in table 'GetHosePipingInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping4expColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping5o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping5oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping5o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping5oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping5d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping5dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping5d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping5dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping5exp() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping5expColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping5exp' in table 'GetHosePipingInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping5expColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping6o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping6oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping6o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping6oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping6d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping6dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping6d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping6dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping6exp() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping6expColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping6exp' in table 'GetHosePipingInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping6expColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping7o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping7oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping7o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping7oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping7d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping7dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping7d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping7dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping7exp() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping7expColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping7exp' in table 'GetHosePipingInspectionData' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping7expColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping8o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping8oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping8o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping8oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property piping8d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.piping8dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'piping8d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.piping8dColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
