Option Strict Off
Option Explicit On

Namespace ET2000TSDataSetTableAdapters
    
    Partial Public Class QueriesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function InsertDeliveryDocumentHeader(ByVal chrTicketID As String, ByVal chrCustomerID As String, ByVal decTankNo As String, ByVal dtBillingDate As Global.System.Nullable(Of Date), ByVal chrRecType As String, ByVal chrDriverID As String, ByVal chrItemID As String, ByVal decQuantity As Global.System.Nullable(Of Decimal), ByVal decUnitPrice As Global.System.Nullable(Of Decimal), ByVal chrTax As String, ByVal chrPriceSchd As String, ByVal chrOvrDesc As String, ByVal chrMinorNo As String, ByVal chrSupplNo As String, ByVal chrOtherNo As String, ByVal chrReserved As String, ByVal bitTransmited As Global.System.Nullable(Of Boolean), ByVal chrTermCode As String, ByVal chrDetOrTax As String, ByVal chrTranType As String, ByVal intPBKey As Global.System.Nullable(Of Integer), ByVal chrStatusCode As String, ByVal chrComment As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(72),Global.System.Data.SqlClient.SqlCommand)
            If (chrTicketID Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(chrTicketID,String)
            End If
            If (chrCustomerID Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(chrCustomerID,String)
            End If
            If (decTankNo Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(decTankNo,String)
            End If
            If (dtBillingDate.HasValue = true) Then
                command.Parameters(4).Value = CType(dtBillingDate.Value,Date)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (chrRecType Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(chrRecType,String)
            End If
            If (chrDriverID Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(chrDriverID,String)
            End If
            If (chrItemID Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(chrItemID,String)
            End If
            If (decQuantity.HasValue = true) Then
                command.Parameters(8).Value = CType(decQuantity.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (decUnitPrice.HasValue = true) Then
                command.Parameters(9).Value = CType(decUnitPrice.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (chrTax Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(chrTax,String)
            End If
            If (chrPriceSchd Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(chrPriceSchd,String)
            End If
            If (chrOvrDesc Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(chrOvrDesc,String)
            End If
            If (chrMinorNo Is Nothing) Then
                command.Parameters(13).Value = Global.System.DBNull.Value
            Else
                command.Parameters(13).Value = CType(chrMinorNo,String)
            End If
            If (chrSupplNo Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(chrSupplNo,String)
            End If
            If (chrOtherNo Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(chrOtherNo,String)
            End If
            If (chrReserved Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(chrReserved,String)
            End If
            If (bitTransmited.HasValue = true) Then
                command.Parameters(17).Value = CType(bitTransmited.Value,Boolean)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (chrTermCode Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(chrTermCode,String)
            End If
            If (chrDetOrTax Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(chrDetOrTax,String)
            End If
            If (chrTranType Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(chrTranType,String)
            End If
            If (intPBKey.HasValue = true) Then
                command.Parameters(21).Value = CType(intPBKey.Value,Integer)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (chrStatusCode Is Nothing) Then
                command.Parameters(22).Value = Global.System.DBNull.Value
            Else
                command.Parameters(22).Value = CType(chrStatusCode,String)
            End If
            If (chrComment Is Nothing) Then
                command.Parameters(23).Value = Global.System.DBNull.Value
            Else
                command.Parameters(23).Value = CType(chrComment,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function InsertDeliveryDocumentSplits(ByVal chrRecType As String, ByVal chrTicketNo As String, ByVal chrPatr1 As String, ByVal chrPatr2 As String, ByVal chrPatr3 As String, ByVal chrPatr4 As String, ByVal chrPatr5 As String, ByVal chrPatr6 As String, ByVal chrPatr7 As String, ByVal decPatr1Share As Global.System.Nullable(Of Decimal), ByVal decPatr2Share As Global.System.Nullable(Of Decimal), ByVal decPatr3Share As Global.System.Nullable(Of Decimal), ByVal decPatr4Share As Global.System.Nullable(Of Decimal), ByVal decPatr5Share As Global.System.Nullable(Of Decimal), ByVal decPatr6Share As Global.System.Nullable(Of Decimal), ByVal decPatr7Share As Global.System.Nullable(Of Decimal), ByVal chrPatr1Book As String, ByVal chrPatr2Book As String, ByVal chrPatr3Book As String, ByVal chrPatr4Book As String, ByVal chrPatr5Book As String, ByVal chrPatr6Book As String, ByVal chrPatr7Book As String, ByVal chrReserved As String, ByVal bitTransmitd As Global.System.Nullable(Of Boolean)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(73),Global.System.Data.SqlClient.SqlCommand)
            If (chrRecType Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(chrRecType,String)
            End If
            If (chrTicketNo Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(chrTicketNo,String)
            End If
            If (chrPatr1 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(chrPatr1,String)
            End If
            If (chrPatr2 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(chrPatr2,String)
            End If
            If (chrPatr3 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(chrPatr3,String)
            End If
            If (chrPatr4 Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(chrPatr4,String)
            End If
            If (chrPatr5 Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(chrPatr5,String)
            End If
            If (chrPatr6 Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(chrPatr6,String)
            End If
            If (chrPatr7 Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(chrPatr7,String)
            End If
            If (decPatr1Share.HasValue = true) Then
                command.Parameters(10).Value = CType(decPatr1Share.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (decPatr2Share.HasValue = true) Then
                command.Parameters(11).Value = CType(decPatr2Share.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (decPatr3Share.HasValue = true) Then
                command.Parameters(12).Value = CType(decPatr3Share.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (decPatr4Share.HasValue = true) Then
                command.Parameters(13).Value = CType(decPatr4Share.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (decPatr5Share.HasValue = true) Then
                command.Parameters(14).Value = CType(decPatr5Share.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (decPatr6Share.HasValue = true) Then
                command.Parameters(15).Value = CType(decPatr6Share.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (decPatr7Share.HasValue = true) Then
                command.Parameters(16).Value = CType(decPatr7Share.Value,Decimal)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (chrPatr1Book Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(chrPatr1Book,String)
            End If
            If (chrPatr2Book Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(chrPatr2Book,String)
            End If
            If (chrPatr3Book Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(chrPatr3Book,String)
            End If
            If (chrPatr4Book Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(chrPatr4Book,String)
            End If
            If (chrPatr5Book Is Nothing) Then
                command.Parameters(21).Value = Global.System.DBNull.Value
            Else
                command.Parameters(21).Value = CType(chrPatr5Book,String)
            End If
            If (chrPatr6Book Is Nothing) Then
                command.Parameters(22).Value = Global.System.DBNull.Value
            Else
                command.Parameters(22).Value = CType(chrPatr6Book,String)
            End If
            If (chrPatr7Book Is Nothing) Then
                command.Parameters(23).Value = Global.System.DBNull.Value
            Else
                command.Parameters(23).Value = CType(chrPatr7Book,String)
            End If
            If (chrReserved Is Nothing) Then
                command.Parameters(24).Value = Global.System.DBNull.Value
            Else
                command.Parameters(24).Value = CType(chrReserved,String)
            End If
            If (bitTransmitd.HasValue = true) Then
                command.Parameters(25).Value = CType(bitTransmitd.Value,Boolean)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function InsertDeliveryDocumentTaxes(ByVal chrTicketID As String, ByVal chrCustomerID As String, ByVal decTankNo As String, ByVal dtBillingDate As Global.System.Nullable(Of Date), ByVal decAmount As Global.System.Nullable(Of Decimal), ByVal decQuantity As Global.System.Nullable(Of Decimal), ByVal decUnitPrice As Global.System.Nullable(Of Decimal), ByVal chrUOM As String, ByVal chrDescription As String, ByVal decTankFull As Global.System.Nullable(Of Decimal), ByVal chrRecType As String, ByVal chrDriverID As String, ByVal chrPayType As String, ByVal decDiscountPU As Global.System.Nullable(Of Decimal), ByVal chrTermCode As String, ByVal chrSalesAcct As String, ByVal chrItemID As String, ByVal chrCardNo As String, ByVal chrDiscountDesc1 As String, ByVal decDiscountPU1 As Global.System.Nullable(Of Decimal), ByVal decDiscountAmount1 As Global.System.Nullable(Of Decimal), ByVal chrDiscountDesc2 As String, ByVal decDiscountPU2 As Global.System.Nullable(Of Decimal), ByVal decDiscountAmount2 As Global.System.Nullable(Of Decimal), ByVal chrDiscountDesc3 As String, ByVal decDiscountPU3 As Global.System.Nullable(Of Decimal), ByVal decDiscountAmount3 As Global.System.Nullable(Of Decimal), ByVal decDiscAvail As Global.System.Nullable(Of Decimal), ByVal chrSplitLocation As String, ByVal chrSplitLot As String, ByVal chrDetOrTax As String, ByVal chrLegend As String, ByVal chrTermsDesc As String, ByVal decPpdApplied As Global.System.Nullable(Of Decimal), ByVal bitVoid As Global.System.Nullable(Of Boolean), ByVal bitTransmited As Global.System.Nullable(Of Boolean), ByVal chrDiscountAcct As String, ByVal chrSalesTaxAcct As String, ByVal decAmountTaxed As Global.System.Nullable(Of Decimal), ByVal chrSalesTaxID As String, ByVal chrFuelTaxID As String, ByVal intPBKey As Global.System.Nullable(Of Integer), ByVal chrStatusCode As String, ByVal chrComment As String, ByVal dblSalesTaxRate As Global.System.Nullable(Of Decimal)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(74),Global.System.Data.SqlClient.SqlCommand)
            If (chrTicketID Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(chrTicketID,String)
            End If
            If (chrCustomerID Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(chrCustomerID,String)
            End If
            If (decTankNo Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(decTankNo,String)
            End If
            If (dtBillingDate.HasValue = true) Then
                command.Parameters(4).Value = CType(dtBillingDate.Value,Date)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (decAmount.HasValue = true) Then
                command.Parameters(5).Value = CType(decAmount.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (decQuantity.HasValue = true) Then
                command.Parameters(6).Value = CType(decQuantity.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (decUnitPrice.HasValue = true) Then
                command.Parameters(7).Value = CType(decUnitPrice.Value,Decimal)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (chrUOM Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(chrUOM,String)
            End If
            If (chrDescription Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(chrDescription,String)
            End If
            If (decTankFull.HasValue = true) Then
                command.Parameters(10).Value = CType(decTankFull.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (chrRecType Is Nothing) Then
                command.Parameters(11).Value = Global.System.DBNull.Value
            Else
                command.Parameters(11).Value = CType(chrRecType,String)
            End If
            If (chrDriverID Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(chrDriverID,String)
            End If
            If (chrPayType Is Nothing) Then
                command.Parameters(13).Value = Global.System.DBNull.Value
            Else
                command.Parameters(13).Value = CType(chrPayType,String)
            End If
            If (decDiscountPU.HasValue = true) Then
                command.Parameters(14).Value = CType(decDiscountPU.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (chrTermCode Is Nothing) Then
                command.Parameters(15).Value = Global.System.DBNull.Value
            Else
                command.Parameters(15).Value = CType(chrTermCode,String)
            End If
            If (chrSalesAcct Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(chrSalesAcct,String)
            End If
            If (chrItemID Is Nothing) Then
                command.Parameters(17).Value = Global.System.DBNull.Value
            Else
                command.Parameters(17).Value = CType(chrItemID,String)
            End If
            If (chrCardNo Is Nothing) Then
                command.Parameters(18).Value = Global.System.DBNull.Value
            Else
                command.Parameters(18).Value = CType(chrCardNo,String)
            End If
            If (chrDiscountDesc1 Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(chrDiscountDesc1,String)
            End If
            If (decDiscountPU1.HasValue = true) Then
                command.Parameters(20).Value = CType(decDiscountPU1.Value,Decimal)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (decDiscountAmount1.HasValue = true) Then
                command.Parameters(21).Value = CType(decDiscountAmount1.Value,Decimal)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (chrDiscountDesc2 Is Nothing) Then
                command.Parameters(22).Value = Global.System.DBNull.Value
            Else
                command.Parameters(22).Value = CType(chrDiscountDesc2,String)
            End If
            If (decDiscountPU2.HasValue = true) Then
                command.Parameters(23).Value = CType(decDiscountPU2.Value,Decimal)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (decDiscountAmount2.HasValue = true) Then
                command.Parameters(24).Value = CType(decDiscountAmount2.Value,Decimal)
            Else
                command.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (chrDiscountDesc3 Is Nothing) Then
                command.Parameters(25).Value = Global.System.DBNull.Value
            Else
                command.Parameters(25).Value = CType(chrDiscountDesc3,String)
            End If
            If (decDiscountPU3.HasValue = true) Then
                command.Parameters(26).Value = CType(decDiscountPU3.Value,Decimal)
            Else
                command.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (decDiscountAmount3.HasValue = true) Then
                command.Parameters(27).Value = CType(decDiscountAmount3.Value,Decimal)
            Else
                command.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (decDiscAvail.HasValue = true) Then
                command.Parameters(28).Value = CType(decDiscAvail.Value,Decimal)
            Else
                command.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (chrSplitLocation Is Nothing) Then
                command.Parameters(29).Value = Global.System.DBNull.Value
            Else
                command.Parameters(29).Value = CType(chrSplitLocation,String)
            End If
            If (chrSplitLot Is Nothing) Then
                command.Parameters(30).Value = Global.System.DBNull.Value
            Else
                command.Parameters(30).Value = CType(chrSplitLot,String)
            End If
            If (chrDetOrTax Is Nothing) Then
                command.Parameters(31).Value = Global.System.DBNull.Value
            Else
                command.Parameters(31).Value = CType(chrDetOrTax,String)
            End If
            If (chrLegend Is Nothing) Then
                command.Parameters(32).Value = Global.System.DBNull.Value
            Else
                command.Parameters(32).Value = CType(chrLegend,String)
            End If
            If (chrTermsDesc Is Nothing) Then
                command.Parameters(33).Value = Global.System.DBNull.Value
            Else
                command.Parameters(33).Value = CType(chrTermsDesc,String)
            End If
            If (decPpdApplied.HasValue = true) Then
                command.Parameters(34).Value = CType(decPpdApplied.Value,Decimal)
            Else
                command.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (bitVoid.HasValue = true) Then
                command.Parameters(35).Value = CType(bitVoid.Value,Boolean)
            Else
                command.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (bitTransmited.HasValue = true) Then
                command.Parameters(36).Value = CType(bitTransmited.Value,Boolean)
            Else
                command.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (chrDiscountAcct Is Nothing) Then
                command.Parameters(37).Value = Global.System.DBNull.Value
            Else
                command.Parameters(37).Value = CType(chrDiscountAcct,String)
            End If
            If (chrSalesTaxAcct Is Nothing) Then
                command.Parameters(38).Value = Global.System.DBNull.Value
            Else
                command.Parameters(38).Value = CType(chrSalesTaxAcct,String)
            End If
            If (decAmountTaxed.HasValue = true) Then
                command.Parameters(39).Value = CType(decAmountTaxed.Value,Decimal)
            Else
                command.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (chrSalesTaxID Is Nothing) Then
                command.Parameters(40).Value = Global.System.DBNull.Value
            Else
                command.Parameters(40).Value = CType(chrSalesTaxID,String)
            End If
            If (chrFuelTaxID Is Nothing) Then
                command.Parameters(41).Value = Global.System.DBNull.Value
            Else
                command.Parameters(41).Value = CType(chrFuelTaxID,String)
            End If
            If (intPBKey.HasValue = true) Then
                command.Parameters(42).Value = CType(intPBKey.Value,Integer)
            Else
                command.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (chrStatusCode Is Nothing) Then
                command.Parameters(43).Value = Global.System.DBNull.Value
            Else
                command.Parameters(43).Value = CType(chrStatusCode,String)
            End If
            If (chrComment Is Nothing) Then
                command.Parameters(44).Value = Global.System.DBNull.Value
            Else
                command.Parameters(44).Value = CType(chrComment,String)
            End If
            If (dblSalesTaxRate.HasValue = true) Then
                command.Parameters(45).Value = CType(dblSalesTaxRate.Value,Decimal)
            Else
                command.Parameters(45).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function InsertDriverRoutes(ByVal chrDmDriv As String, ByVal chrDmrTpr As String, ByVal chrRmRte As String, ByVal intMinDDay As Global.System.Nullable(Of Integer), ByVal intMaxDDay As Global.System.Nullable(Of Integer), ByVal intWillCall As Global.System.Nullable(Of Integer), ByVal chrHostType As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(75),Global.System.Data.SqlClient.SqlCommand)
            If (chrDmDriv Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(chrDmDriv,String)
            End If
            If (chrDmrTpr Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(chrDmrTpr,String)
            End If
            If (chrRmRte Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(chrRmRte,String)
            End If
            If (intMinDDay.HasValue = true) Then
                command.Parameters(4).Value = CType(intMinDDay.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (intMaxDDay.HasValue = true) Then
                command.Parameters(5).Value = CType(intMaxDDay.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (intWillCall.HasValue = true) Then
                command.Parameters(6).Value = CType(intWillCall.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (chrHostType Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(chrHostType,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function InsertHosePipingInspectionRecord(ByVal dtBillingDate As Global.System.Nullable(Of Date)) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(76),Global.System.Data.SqlClient.SqlCommand)
            If (dtBillingDate.HasValue = true) Then
                command.Parameters(1).Value = CType(dtBillingDate.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function InsertInitialSubstituteItem(ByVal chrInitialItem As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(77),Global.System.Data.SqlClient.SqlCommand)
            If (chrInitialItem Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(chrInitialItem,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function InsertInventoryItem(ByVal chrDriverID As String, ByVal chrItemID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(78),Global.System.Data.SqlClient.SqlCommand)
            If (chrDriverID Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(chrDriverID,String)
            End If
            If (chrItemID Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(chrItemID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function InsertInvoiceComment(ByVal chrTicketNo As String, ByVal chrComment As String, ByVal chrCommentType As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(79),Global.System.Data.SqlClient.SqlCommand)
            If (chrTicketNo Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(chrTicketNo,String)
            End If
            If (chrComment Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(chrComment,String)
            End If
            If (chrCommentType Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(chrCommentType,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
    End Class
    
End Namespace
