Partial Public Class TestSummitData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PetroCusDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TestSummitData = New TestSummitData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PetroCusDataTable"
            type.Attributes.Add(attribute2)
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function

        Private Sub PetroCusDataTable_PetroCusRowChanging(ByVal sender As System.Object, ByVal e As PetroCusRowChangeEvent) Handles Me.PetroCusRowChanging

        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PetroCusRow
        Inherits Global.System.Data.DataRow
        
        Private tablePetroCus As PetroCusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePetroCus = CType(Me.Table,PetroCusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_CUS_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_CUS_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_CUS_NO' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_CUS_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_LAST_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_LAST_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_LAST_NAME' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_LAST_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_FIRST_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_FIRST_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_FIRST_NAME' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_FIRST_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_MID_INIT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_MID_INITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_MID_INIT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_MID_INITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_NAME_SUFFX() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_NAME_SUFFXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_NAME_SUFFX' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_NAME_SUFFXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ADDR() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ADDRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ADDR' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ADDRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ADDR2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ADDR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ADDR2' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ADDR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_CITY() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_CITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_CITY' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_CITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_STATE' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ZIP' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ZIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_LOCAL1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_LOCAL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_LOCAL1' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_LOCAL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_LOCAL2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_LOCAL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_LOCAL2' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_LOCAL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_PHONE' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_PHONE_EXT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_PHONE_EXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_PHONE_EXT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_PHONE_EXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_BILL_TO() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_BILL_TOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_BILL_TO' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_BILL_TOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_CONTACT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_CONTACTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_CONTACT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_CONTACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_COMMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_COMMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_COMMENT' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_COMMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_SLSMN_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_SLSMN_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_SLSMN_ID' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_SLSMN_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ACCT_STAT_X_1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ACCT_STAT_X_1' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ACCT_STAT_X_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ACCT_STAT_X_2' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ACCT_STAT_X_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ACCT_STAT_X_3' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ACCT_STAT_X_4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ACCT_STAT_X_4' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ACCT_STAT_X_5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ACCT_STAT_X_5' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ACCT_STAT_X_6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ACCT_STAT_X_6' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ACCT_STAT_X_7() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ACCT_STAT_X_7' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ACCT_STAT_X_8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ACCT_STAT_X_8' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ACCT_STAT_X_9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ACCT_STAT_X_9' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_ACCT_STAT_X_10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_ACCT_STAT_X_10' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_ACCT_STAT_X_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_TERMS_CODE() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_TERMS_CODEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_TERMS_CODE' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_TERMS_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PTCUS_PRC_LEVEL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePetroCus.PTCUS_PRC_LEVELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTCUS_PRC_LEVEL' in table 'PetroCus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePetroCus.PTCUS_PRC_LEVELColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
