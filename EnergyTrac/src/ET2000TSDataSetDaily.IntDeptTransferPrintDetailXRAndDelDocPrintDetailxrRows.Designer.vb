Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSetDaily
    Inherits Global.System.Data.DataSet

    Partial Public Class GetIntDeptTransferPrintDetailXRRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMeterStamp1Null() As Boolean
            Return Me.IsNull(Me.tableGetIntDeptTransferPrintDetailXR.MeterStamp1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMeterStamp1Null()
            Me(Me.tableGetIntDeptTransferPrintDetailXR.MeterStamp1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMeterStamp2Null() As Boolean
            Return Me.IsNull(Me.tableGetIntDeptTransferPrintDetailXR.MeterStamp2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMeterStamp2Null()
            Me(Me.tableGetIntDeptTransferPrintDetailXR.MeterStamp2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMeterStamp11Null() As Boolean
            Return Me.IsNull(Me.tableGetIntDeptTransferPrintDetailXR.MeterStamp11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMeterStamp11Null()
            Me(Me.tableGetIntDeptTransferPrintDetailXR.MeterStamp11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMeterStamp21Null() As Boolean
            Return Me.IsNull(Me.tableGetIntDeptTransferPrintDetailXR.MeterStamp21Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMeterStamp21Null()
            Me(Me.tableGetIntDeptTransferPrintDetailXR.MeterStamp21Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class GetDelDocPrintDetailxrRow
        Inherits Global.System.Data.DataRow

        Private tableGetDelDocPrintDetailxr As GetDelDocPrintDetailxrDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetDelDocPrintDetailxr = CType(Me.Table,GetDelDocPrintDetailxrDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.CoopNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.CoopAddr1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.CoopAddr2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.TicketNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketNo' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.TicketNoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.BillingDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingDate' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.BillingDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BillingTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.BillingTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTime' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.BillingTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.DriverColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.CustomerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerID' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.CustomerIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.CustomerNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.CustomerAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerAddr1' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.CustomerAddr1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerCityStZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.CustomerCityStZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerCityStZip' in table 'GetDelDocPrintDetailxr' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.CustomerCityStZipColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceSubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.InvoiceSubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceSubTotal' in table 'GetDelDocPrintDetailxr' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.InvoiceSubTotalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalesTaxOn() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.SalesTaxOnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesTaxOn' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.SalesTaxOnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SalesTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.SalesTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesTax' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.SalesTaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InvoiceTotal() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.InvoiceTotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceTotal' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.InvoiceTotalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.ItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemID' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.ItemIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.DetailLineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.TicketMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketMessage' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.TicketMessageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TicketComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.TicketCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketComment' in table 'GetDelDocPrintDetailxr' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.TicketCommentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.intKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intKey' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.intKeyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustomerAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.CustomerAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerAddr2' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.CustomerAddr2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Item__() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr._Item__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item #' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr._Item__Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Legend() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.LegendColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Legend' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.LegendColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantity() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.QuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.QuantityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Unit_Price() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.Unit_PriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit Price' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.Unit_PriceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Item_Total() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.Item_TotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item Total' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.Item_TotalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Tank__() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr._Tank__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tank #' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr._Tank__Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property __Full_Gal() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.__Full_GalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '%Full/Gal' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.__Full_GalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ItemMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetDelDocPrintDetailxr.ItemMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemMessage' in table 'GetDelDocPrintDetailxr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetDelDocPrintDetailxr.ItemMessageColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.CoopNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetDelDocPrintDetailxr.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.CoopAddr1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetDelDocPrintDetailxr.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
