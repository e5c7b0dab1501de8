Option Strict Off
Option Explicit On

Partial Public Class ET2000TSDataSetDaily
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub GetHosePipingInspectionDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetHosePipingInspectionDataRowChangeEvent)

    Public Delegate Sub GetTranDayMonthInspectionDataRowChangeEventHandler(ByVal sender As Object, ByVal e As GetTranDayMonthInspectionDataRowChangeEvent)

    Public Delegate Sub GetBillOfLadingRowChangeEventHandler(ByVal sender As Object, ByVal e As GetBillOfLadingRowChangeEvent)

    Public Delegate Sub GetFuelTaxExemptViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetFuelTaxExemptViewRowChangeEvent)

    Public Delegate Sub GetRouteViewDSXrRowChangeEventHandler(ByVal sender As Object, ByVal e As GetRouteViewDSXrRowChangeEvent)

    Public Delegate Sub GetInventoryViewRowChangeEventHandler(ByVal sender As Object, ByVal e As GetInventoryViewRowChangeEvent)

    Public Delegate Sub CustomerReportXrRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomerReportXrRowChangeEvent)

    Public Delegate Sub GetCustomerSalesViewxrRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerSalesViewxrRowChangeEvent)

    Public Delegate Sub GetSalesJournalRemittancePrintDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalRemittancePrintDetailRowChangeEvent)

    Public Delegate Sub GetSalesJournalGalPrintDetailXrRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalGalPrintDetailXrRowChangeEvent)

    Public Delegate Sub GetSalesJournalSalesPrintDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalSalesPrintDetailRowChangeEvent)

    Public Delegate Sub GetSalesJournalSalesGridDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalSalesGridDetailRowChangeEvent)

    Public Delegate Sub GetSalesJournalReceiptPrintDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalReceiptPrintDetailRowChangeEvent)

    Public Delegate Sub GetMTDGallonSummaryXrRowChangeEventHandler(ByVal sender As Object, ByVal e As GetMTDGallonSummaryXrRowChangeEvent)

    Public Delegate Sub GetCustomerNotesRowChangeEventHandler(ByVal sender As Object, ByVal e As GetCustomerNotesRowChangeEvent)

    Public Delegate Sub GetMeterRecordRowChangeEventHandler(ByVal sender As Object, ByVal e As GetMeterRecordRowChangeEvent)

    Public Delegate Sub GetInvoicePrintDetailXRRowChangeEventHandler(ByVal sender As Object, ByVal e As GetInvoicePrintDetailXRRowChangeEvent)

    Public Delegate Sub GetIntDeptTransferPrintDetailXRRowChangeEventHandler(ByVal sender As Object, ByVal e As GetIntDeptTransferPrintDetailXRRowChangeEvent)

    Public Delegate Sub GetDelDocPrintDetailxrRowChangeEventHandler(ByVal sender As Object, ByVal e As GetDelDocPrintDetailxrRowChangeEvent)

    Public Delegate Sub GetSalesJournalSalesGridDetailXtraReportRowChangeEventHandler(ByVal sender As Object, ByVal e As GetSalesJournalSalesGridDetailXtraReportRowChangeEvent)

    Public Delegate Sub MeterStampPrintRowChangeEventHandler(ByVal sender As Object, ByVal e As MeterStampPrintRowChangeEvent)

    Public Delegate Sub GetPrintDetailMeterReconcilation1RowChangeEventHandler(ByVal sender As Object, ByVal e As GetPrintDetailMeterReconcilation1RowChangeEvent)

    Public Delegate Sub GetPrintDetailMeterReconcilation2RowChangeEventHandler(ByVal sender As Object, ByVal e As GetPrintDetailMeterReconcilation2RowChangeEvent)

    Public Delegate Sub GETReceiptPrintDetailXRRowChangeEventHandler(ByVal sender As Object, ByVal e As GETReceiptPrintDetailXRRowChangeEvent)

    Partial Public Class GetHosePipingInspectionDataDataTable
        
        Private columncurrentdate As Global.System.Data.DataColumn
        
        Private columntrcktnknum As Global.System.Data.DataColumn
        
        Private columndelhose1o As Global.System.Data.DataColumn
        
        Private columndelhose1d As Global.System.Data.DataColumn
        
        Private columndelhose1ex As Global.System.Data.DataColumn
        
        Private columndelhose2o As Global.System.Data.DataColumn
        
        Private columndelhose2d As Global.System.Data.DataColumn
        
        Private columndelhose2ex As Global.System.Data.DataColumn
        
        Private columndelhose3o As Global.System.Data.DataColumn
        
        Private columndelhose3d As Global.System.Data.DataColumn
        
        Private columndelhose3ex As Global.System.Data.DataColumn
        
        Private columndelhose4o As Global.System.Data.DataColumn
        
        Private columndelhose4d As Global.System.Data.DataColumn
        
        Private columndelhose4ex As Global.System.Data.DataColumn
        
        Private columndelhose5o As Global.System.Data.DataColumn
        
        Private columndelhose5d As Global.System.Data.DataColumn
        
        Private columndelhose5ex As Global.System.Data.DataColumn
        
        Private columndelhose6o As Global.System.Data.DataColumn
        
        Private columndelhose6d As Global.System.Data.DataColumn
        
        Private columndelhose6ex As Global.System.Data.DataColumn
        
        Private columndelhose7o As Global.System.Data.DataColumn
        
        Private columndelhose7d As Global.System.Data.DataColumn
        
        Private columndelhose7ex As Global.System.Data.DataColumn
        
        Private columndelhose8o As Global.System.Data.DataColumn
        
        Private columndelhose8d As Global.System.Data.DataColumn
        
        Private columndelhose8ex As Global.System.Data.DataColumn
        
        Private columndelhose9o As Global.System.Data.DataColumn
        
        Private columndelhose9d As Global.System.Data.DataColumn
        
        Private columndelhose9ex As Global.System.Data.DataColumn
        
        Private columnpiping1o As Global.System.Data.DataColumn
        
        Private columnpiping1d As Global.System.Data.DataColumn
        
        Private columnpiping1exp As Global.System.Data.DataColumn
        
        Private columnpiping2o As Global.System.Data.DataColumn
        
        Private columnpiping2d As Global.System.Data.DataColumn
        
        Private columnpiping2exp As Global.System.Data.DataColumn
        
        Private columnpiping3o As Global.System.Data.DataColumn
        
        Private columnpiping3d As Global.System.Data.DataColumn
        
        Private columnpiping3exp As Global.System.Data.DataColumn
        
        Private columnpiping4o As Global.System.Data.DataColumn
        
        Private columnpiping4d As Global.System.Data.DataColumn
        
        Private columnpiping4exp As Global.System.Data.DataColumn
        
        Private columnpiping5o As Global.System.Data.DataColumn
        
        Private columnpiping5d As Global.System.Data.DataColumn
        
        Private columnpiping5exp As Global.System.Data.DataColumn
        
        Private columnpiping6o As Global.System.Data.DataColumn
        
        Private columnpiping6d As Global.System.Data.DataColumn
        
        Private columnpiping6exp As Global.System.Data.DataColumn
        
        Private columnpiping7o As Global.System.Data.DataColumn
        
        Private columnpiping7d As Global.System.Data.DataColumn
        
        Private columnpiping7exp As Global.System.Data.DataColumn
        
        Private columnpiping8o As Global.System.Data.DataColumn
        
        Private columnpiping8d As Global.System.Data.DataColumn
        
        Private columnpiping8exp As Global.System.Data.DataColumn
        
        Private columnevalveo As Global.System.Data.DataColumn
        
        Private columnevalved As Global.System.Data.DataColumn
        
        Private columnevalveexpl As Global.System.Data.DataColumn
        
        Private columntank1o As Global.System.Data.DataColumn
        
        Private columntank1d As Global.System.Data.DataColumn
        
        Private columntank1expl As Global.System.Data.DataColumn
        
        Private columntank2o As Global.System.Data.DataColumn
        
        Private columntank2d As Global.System.Data.DataColumn
        
        Private columntank2expl As Global.System.Data.DataColumn
        
        Private columntank3o As Global.System.Data.DataColumn
        
        Private columntank3d As Global.System.Data.DataColumn
        
        Private columntank3expl As Global.System.Data.DataColumn
        
        Private columntank4o As Global.System.Data.DataColumn
        
        Private columntank4d As Global.System.Data.DataColumn
        
        Private columntank4expl As Global.System.Data.DataColumn
        
        Private columnhoseidnum As Global.System.Data.DataColumn
        
        Private columnhosedate As Global.System.Data.DataColumn
        
        Private columntankok As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetHosePipingInspectionData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property currentdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrentdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property trcktnknumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntrcktnknum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose1oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose1o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose1dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose1d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose1exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose1ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose2oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose2o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose2dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose2d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose2exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose2ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose3oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose3o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose3dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose3d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose3exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose3ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose4oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose4o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose4dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose4d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose4exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose4ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose5oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose5o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose5dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose5d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose5exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose5ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose6oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose6o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose6dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose6d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose6exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose6ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose7oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose7o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose7dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose7d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose7exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose7ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose8oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose8o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose8dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose8d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose8exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose8ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose9oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose9o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose9dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose9d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property delhose9exColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelhose9ex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping1oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping1o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping1dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping1d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping1expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping1exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping2oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping2o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping2dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping2d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping2expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping2exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping3oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping3o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping3dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping3d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping3expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping3exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping4oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping4o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping4dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping4d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping4expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping4exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping5oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping5o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping5dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping5d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping5expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping5exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping6oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping6o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping6dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping6d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping6expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping6exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping7oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping7o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping7dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping7d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping7expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping7exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping8oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping8o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping8dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping8d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property piping8expColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpiping8exp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evalveoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevalveo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evalvedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevalved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property evalveexplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnevalveexpl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tank1oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank1o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tank1dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank1d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tank1explColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank1expl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tank2oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank2o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tank2dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank2d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tank2explColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank2expl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tank3oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank3o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tank3dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank3d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tank3explColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank3expl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tank4oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank4o
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tank4dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank4d
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tank4explColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntank4expl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hoseidnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhoseidnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hosedateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhosedate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tankokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntankok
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetHosePipingInspectionDataRow
            Get
                Return CType(Me.Rows(index),GetHosePipingInspectionDataRow)
            End Get
        End Property
        
        Public Event GetHosePipingInspectionDataRowChanging As GetHosePipingInspectionDataRowChangeEventHandler
        
        Public Event GetHosePipingInspectionDataRowChanged As GetHosePipingInspectionDataRowChangeEventHandler
    End Class
    
    Partial Public Class GetHosePipingInspectionDataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank1o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank1oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank1o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank1oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank1d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank1dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank1d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank1dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank1expl() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank1explColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank1expl' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank1explColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank2o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank2oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank2o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank2oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank2d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank2dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank2d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank2dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank2expl() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank2explColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank2expl' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank2explColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank3o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank3oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank3o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank3oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank3d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank3dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank3d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank3dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank3expl() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank3explColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank3expl' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank3explColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank4o() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank4oColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank4o' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank4oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank4d() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank4dColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank4d' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank4dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tank4expl() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tank4explColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tank4expl' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tank4explColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hoseidnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.hoseidnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hoseidnum' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.hoseidnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hosedate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.hosedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hosedate' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.hosedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tankok() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableGetHosePipingInspectionData.tankokColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tankok' in table 'GetHosePipingInspectionData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetHosePipingInspectionData.tankokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurrentdateNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.currentdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurrentdateNull()
            Me(Me.tableGetHosePipingInspectionData.currentdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstrcktnknumNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.trcktnknumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettrcktnknumNull()
            Me(Me.tableGetHosePipingInspectionData.trcktnknumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose1oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose1oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose1oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose1oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose1dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose1dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose1dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose1dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose1exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose1exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose1exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose1exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose2oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose2oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose2oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose2oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose2dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose2dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose2dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose2dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose2exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose2exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose2exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose2exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose3oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose3oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose3oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose3oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose3dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose3dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose3dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose3dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose3exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose3exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose3exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose3exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose4oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose4oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose4oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose4oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose4dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose4dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose4dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose4dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose4exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose4exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose4exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose4exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose5oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose5oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose5oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose5oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose5dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose5dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose5dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose5dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose5exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose5exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose5exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose5exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose6oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose6oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose6oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose6oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose6dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose6dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose6dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose6dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose6exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose6exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose6exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose6exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose7oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose7oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose7oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose7oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose7dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose7dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose7dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose7dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose7exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose7exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose7exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose7exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose8oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose8oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose8oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose8oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose8dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose8dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose8dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose8dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose8exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose8exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose8exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose8exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose9oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose9oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose9oNull()
            Me(Me.tableGetHosePipingInspectionData.delhose9oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose9dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose9dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose9dNull()
            Me(Me.tableGetHosePipingInspectionData.delhose9dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdelhose9exNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.delhose9exColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdelhose9exNull()
            Me(Me.tableGetHosePipingInspectionData.delhose9exColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping1oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping1oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping1oNull()
            Me(Me.tableGetHosePipingInspectionData.piping1oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping1dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping1dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping1dNull()
            Me(Me.tableGetHosePipingInspectionData.piping1dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping1expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping1expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping1expNull()
            Me(Me.tableGetHosePipingInspectionData.piping1expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping2oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping2oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping2oNull()
            Me(Me.tableGetHosePipingInspectionData.piping2oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping2dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping2dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping2dNull()
            Me(Me.tableGetHosePipingInspectionData.piping2dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping2expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping2expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping2expNull()
            Me(Me.tableGetHosePipingInspectionData.piping2expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping3oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping3oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping3oNull()
            Me(Me.tableGetHosePipingInspectionData.piping3oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping3dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping3dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping3dNull()
            Me(Me.tableGetHosePipingInspectionData.piping3dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping3expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping3expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping3expNull()
            Me(Me.tableGetHosePipingInspectionData.piping3expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping4oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping4oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping4oNull()
            Me(Me.tableGetHosePipingInspectionData.piping4oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping4dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping4dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping4dNull()
            Me(Me.tableGetHosePipingInspectionData.piping4dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping4expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping4expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping4expNull()
            Me(Me.tableGetHosePipingInspectionData.piping4expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping5oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping5oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping5oNull()
            Me(Me.tableGetHosePipingInspectionData.piping5oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping5dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping5dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping5dNull()
            Me(Me.tableGetHosePipingInspectionData.piping5dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping5expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping5expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping5expNull()
            Me(Me.tableGetHosePipingInspectionData.piping5expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping6oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping6oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping6oNull()
            Me(Me.tableGetHosePipingInspectionData.piping6oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping6dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping6dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping6dNull()
            Me(Me.tableGetHosePipingInspectionData.piping6dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping6expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping6expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping6expNull()
            Me(Me.tableGetHosePipingInspectionData.piping6expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping7oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping7oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping7oNull()
            Me(Me.tableGetHosePipingInspectionData.piping7oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping7dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping7dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping7dNull()
            Me(Me.tableGetHosePipingInspectionData.piping7dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping7expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping7expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping7expNull()
            Me(Me.tableGetHosePipingInspectionData.piping7expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping8oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping8oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping8oNull()
            Me(Me.tableGetHosePipingInspectionData.piping8oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping8dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping8dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping8dNull()
            Me(Me.tableGetHosePipingInspectionData.piping8dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispiping8expNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.piping8expColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpiping8expNull()
            Me(Me.tableGetHosePipingInspectionData.piping8expColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsevalveoNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.evalveoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetevalveoNull()
            Me(Me.tableGetHosePipingInspectionData.evalveoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsevalvedNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.evalvedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetevalvedNull()
            Me(Me.tableGetHosePipingInspectionData.evalvedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsevalveexplNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.evalveexplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetevalveexplNull()
            Me(Me.tableGetHosePipingInspectionData.evalveexplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank1oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank1oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank1oNull()
            Me(Me.tableGetHosePipingInspectionData.tank1oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank1dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank1dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank1dNull()
            Me(Me.tableGetHosePipingInspectionData.tank1dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank1explNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank1explColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank1explNull()
            Me(Me.tableGetHosePipingInspectionData.tank1explColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank2oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank2oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank2oNull()
            Me(Me.tableGetHosePipingInspectionData.tank2oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank2dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank2dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank2dNull()
            Me(Me.tableGetHosePipingInspectionData.tank2dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank2explNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank2explColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank2explNull()
            Me(Me.tableGetHosePipingInspectionData.tank2explColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank3oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank3oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank3oNull()
            Me(Me.tableGetHosePipingInspectionData.tank3oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank3dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank3dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank3dNull()
            Me(Me.tableGetHosePipingInspectionData.tank3dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank3explNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank3explColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank3explNull()
            Me(Me.tableGetHosePipingInspectionData.tank3explColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank4oNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank4oColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank4oNull()
            Me(Me.tableGetHosePipingInspectionData.tank4oColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank4dNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank4dColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank4dNull()
            Me(Me.tableGetHosePipingInspectionData.tank4dColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istank4explNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.tank4explColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settank4explNull()
            Me(Me.tableGetHosePipingInspectionData.tank4explColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshoseidnumNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.hoseidnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethoseidnumNull()
            Me(Me.tableGetHosePipingInspectionData.hoseidnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshosedateNull() As Boolean
            Return Me.IsNull(Me.tableGetHosePipingInspectionData.hosedateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethosedateNull()
            Me(Me.tableGetHosePipingInspectionData.hosedateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetHosePipingInspectionDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetHosePipingInspectionDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetHosePipingInspectionDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetHosePipingInspectionDataRow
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
    
    Partial Public Class GetTranDayMonthInspectionDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetTranDayMonthInspectionDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetTranDayMonthInspectionDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetTranDayMonthInspectionDataRow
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
    
    Partial Public Class GetBillOfLadingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetBillOfLadingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetBillOfLadingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetBillOfLadingRow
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
    
    Partial Public Class GetFuelTaxExemptViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetFuelTaxExemptViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetFuelTaxExemptViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetFuelTaxExemptViewRow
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
    
    Partial Public Class GetRouteViewDSXrRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Delivery_Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteViewDSXr.Delivery_Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Delivery Address1' in table 'GetRouteViewDSXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteViewDSXr.Delivery_Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Delivery_Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteViewDSXr.Delivery_Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Delivery Address2' in table 'GetRouteViewDSXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteViewDSXr.Delivery_Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special_Instructions1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteViewDSXr.Special_Instructions1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special Instructions1' in table 'GetRouteViewDSXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteViewDSXr.Special_Instructions1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Special_Instructions2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetRouteViewDSXr.Special_Instructions2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Special Instructions2' in table 'GetRouteViewDSXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetRouteViewDSXr.Special_Instructions2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRouteNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.RouteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRouteNull()
            Me(Me.tableGetRouteViewDSXr.RouteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCust_IDNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.Cust_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCust_IDNull()
            Me(Me.tableGetRouteViewDSXr.Cust_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableGetRouteViewDSXr.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTankNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.TankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTankNull()
            Me(Me.tableGetRouteViewDSXr.TankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSizeNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSizeNull()
            Me(Me.tableGetRouteViewDSXr.SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.CommColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommNull()
            Me(Me.tableGetRouteViewDSXr.CommColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDDayNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.DDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDDayNull()
            Me(Me.tableGetRouteViewDSXr.DDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.WColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWNull()
            Me(Me.tableGetRouteViewDSXr.WColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGalNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.GalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGalNull()
            Me(Me.tableGetRouteViewDSXr.GalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableGetRouteViewDSXr.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKFacNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.KFacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKFacNull()
            Me(Me.tableGetRouteViewDSXr.KFacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.CoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoNull()
            Me(Me.tableGetRouteViewDSXr.CoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.CreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditNull()
            Me(Me.tableGetRouteViewDSXr.CreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintkeyNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.intkeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintkeyNull()
            Me(Me.tableGetRouteViewDSXr.intkeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelivery_AddressNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.Delivery_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelivery_AddressNull()
            Me(Me.tableGetRouteViewDSXr.Delivery_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial_InstructionsNull() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.Special_InstructionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial_InstructionsNull()
            Me(Me.tableGetRouteViewDSXr.Special_InstructionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelivery_Address1Null() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.Delivery_Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelivery_Address1Null()
            Me(Me.tableGetRouteViewDSXr.Delivery_Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelivery_Address2Null() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.Delivery_Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelivery_Address2Null()
            Me(Me.tableGetRouteViewDSXr.Delivery_Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial_Instructions1Null() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.Special_Instructions1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial_Instructions1Null()
            Me(Me.tableGetRouteViewDSXr.Special_Instructions1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecial_Instructions2Null() As Boolean
            Return Me.IsNull(Me.tableGetRouteViewDSXr.Special_Instructions2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecial_Instructions2Null()
            Me(Me.tableGetRouteViewDSXr.Special_Instructions2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetRouteViewDSXrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetRouteViewDSXrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetRouteViewDSXrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetRouteViewDSXrRow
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
    
    Partial Public Class GetInventoryViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetInventoryView As GetInventoryViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetInventoryView = CType(Me.Table,GetInventoryViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Item__() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInventoryView._Item__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Item #' in table 'GetInventoryView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventoryView._Item__Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInventoryView.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'GetInventoryView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventoryView.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInventoryView.TaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax' in table 'GetInventoryView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventoryView.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Terms() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInventoryView.TermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terms' in table 'GetInventoryView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventoryView.TermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ledger() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInventoryView.LedgerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ledger' in table 'GetInventoryView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventoryView.LedgerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetInventoryView.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'GetInventoryView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInventoryView.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Item__Null() As Boolean
            Return Me.IsNull(Me.tableGetInventoryView._Item__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Item__Null()
            Me(Me.tableGetInventoryView._Item__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetInventoryView.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableGetInventoryView.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNull() As Boolean
            Return Me.IsNull(Me.tableGetInventoryView.TaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNull()
            Me(Me.tableGetInventoryView.TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTermsNull() As Boolean
            Return Me.IsNull(Me.tableGetInventoryView.TermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTermsNull()
            Me(Me.tableGetInventoryView.TermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLedgerNull() As Boolean
            Return Me.IsNull(Me.tableGetInventoryView.LedgerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLedgerNull()
            Me(Me.tableGetInventoryView.LedgerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableGetInventoryView.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableGetInventoryView.PriceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetInventoryViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetInventoryViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetInventoryViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetInventoryViewRow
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
    
    Partial Public Class CustomerReportXrRow
        Inherits Global.System.Data.DataRow
        
        Private tableCustomerReportXr As CustomerReportXrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomerReportXr = CType(Me.Table,CustomerReportXrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bldept() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.bldeptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bldept' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.bldeptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.cust_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_id' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.cust_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fname() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.fnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fname' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.fnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lname() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.lnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lname' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.lnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.addr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr1' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property addr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.addr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'addr2' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'city' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property state() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.stateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'state' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.stateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.zipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zip' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.zipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.phoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'phone' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.phoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property member() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.memberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'member' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.memberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property terms() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.termsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terms' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.termsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cshonl() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.cshonlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cshonl' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.cshonlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tax() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.taxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tax' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.taxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lien() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.lienColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lien' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.lienColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cr() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.crColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cr' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.crColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property currentbal() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.currentbalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currentbal' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.currentbalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cpay() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.cpayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cpay' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.cpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d31() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.d31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd31' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.d31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d61() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.d61Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd61' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.d61Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d91() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.d91Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd91' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.d91Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrLastPaymentAmt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.chrLastPaymentAmtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrLastPaymentAmt' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.chrLastPaymentAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chrLastPaymentDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomerReportXr.chrLastPaymentDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chrLastPaymentDate' in table 'CustomerReportXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomerReportXr.chrLastPaymentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbldeptNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.bldeptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbldeptNull()
            Me(Me.tableCustomerReportXr.bldeptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_idNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.cust_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_idNull()
            Me(Me.tableCustomerReportXr.cust_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfnameNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.fnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfnameNull()
            Me(Me.tableCustomerReportXr.fnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslnameNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.lnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlnameNull()
            Me(Me.tableCustomerReportXr.lnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr1Null() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr1Null()
            Me(Me.tableCustomerReportXr.addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isaddr2Null() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setaddr2Null()
            Me(Me.tableCustomerReportXr.addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscityNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.cityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcityNull()
            Me(Me.tableCustomerReportXr.cityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstateNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.stateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstateNull()
            Me(Me.tableCustomerReportXr.stateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IszipNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.zipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetzipNull()
            Me(Me.tableCustomerReportXr.zipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsphoneNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.phoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetphoneNull()
            Me(Me.tableCustomerReportXr.phoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmemberNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.memberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmemberNull()
            Me(Me.tableCustomerReportXr.memberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstermsNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.termsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettermsNull()
            Me(Me.tableCustomerReportXr.termsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscshonlNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.cshonlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcshonlNull()
            Me(Me.tableCustomerReportXr.cshonlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.taxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxNull()
            Me(Me.tableCustomerReportXr.taxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslienNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.lienColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlienNull()
            Me(Me.tableCustomerReportXr.lienColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscrNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.crColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcrNull()
            Me(Me.tableCustomerReportXr.crColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscurrentbalNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.currentbalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcurrentbalNull()
            Me(Me.tableCustomerReportXr.currentbalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscpayNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.cpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcpayNull()
            Me(Me.tableCustomerReportXr.cpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd31Null() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.d31Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd31Null()
            Me(Me.tableCustomerReportXr.d31Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd61Null() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.d61Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd61Null()
            Me(Me.tableCustomerReportXr.d61Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isd91Null() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.d91Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setd91Null()
            Me(Me.tableCustomerReportXr.d91Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrLastPaymentAmtNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.chrLastPaymentAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrLastPaymentAmtNull()
            Me(Me.tableCustomerReportXr.chrLastPaymentAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschrLastPaymentDateNull() As Boolean
            Return Me.IsNull(Me.tableCustomerReportXr.chrLastPaymentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchrLastPaymentDateNull()
            Me(Me.tableCustomerReportXr.chrLastPaymentDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class CustomerReportXrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CustomerReportXrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CustomerReportXrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CustomerReportXrRow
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
    
    Partial Public Class GetCustomerSalesViewxrRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerSalesViewxr = CType(Me.Table,GetCustomerSalesViewxrDataTable)
        End Sub
    End Class
    
    Partial Public Class GetCustomerSalesViewxrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerSalesViewxrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerSalesViewxrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerSalesViewxrRow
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
    
    Partial Public Class GetSalesJournalRemittancePrintDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalRemittancePrintDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalRemittancePrintDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalRemittancePrintDetailRow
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
    
    Partial Public Class GetSalesJournalGalPrintDetailXrRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mtdmisctotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetailXr.MtdmisctotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mtdmisctotal' in table 'GetSalesJournalGalPrintDetailXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetailXr.MtdmisctotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpenInv() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetailXr.OpenInvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenInv' in table 'GetSalesJournalGalPrintDetailXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetailXr.OpenInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalReturned() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetailXr.TotalReturnedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalReturned' in table 'GetSalesJournalGalPrintDetailXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetailXr.TotalReturnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetailXr.TotalSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSales' in table 'GetSalesJournalGalPrintDetailXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetailXr.TotalSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalTransfers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetailXr.TotalTransfersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTransfers' in table 'GetSalesJournalGalPrintDetailXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetailXr.TotalTransfersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAccountFor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetailXr.TotalAccountForColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAccountFor' in table 'GetSalesJournalGalPrintDetailXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetailXr.TotalAccountForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountLoaded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetailXr.AmountLoadedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountLoaded' in table 'GetSalesJournalGalPrintDetailXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetailXr.AmountLoadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalEndOfDay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetailXr.BalEndOfDayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalEndOfDay' in table 'GetSalesJournalGalPrintDetailXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetailXr.BalEndOfDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActualInventory() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetailXr.ActualInventoryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualInventory' in table 'GetSalesJournalGalPrintDetailXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetailXr.ActualInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverShort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetailXr.OverShortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverShort' in table 'GetSalesJournalGalPrintDetailXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetailXr.OverShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DailyLG1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalGalPrintDetailXr.DailyLG1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DailyLG1' in table 'GetSalesJournalGalPrintDetailXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalGalPrintDetailXr.DailyLG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.intKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintKeyNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.intKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.ItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.ItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem_DescNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.Item_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem_DescNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.Item_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalYesterdayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.BalYesterdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalYesterdayNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.BalYesterdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.ReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnedNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.ReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.LoadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadedNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.LoadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountForNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.AccountForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountForNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.AccountForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDailyLGNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.DailyLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDailyLGNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.DailyLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMtoDSummaryNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.MtoDSummaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMtoDSummaryNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.MtoDSummaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIdNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.ItemIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIdNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.ItemIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssalesNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.salesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsalesNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.salesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbookingNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.bookingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbookingNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.bookingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransferNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.TransferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransferNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.TransferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsflushNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.flushColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetflushNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.flushColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalToNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.TotalToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalToNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.TotalToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMtdTotalNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.MtdTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMtdTotalNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.MtdTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssalestotalNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.salestotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsalestotalNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.salestotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbooktotalNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.booktotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbooktotalNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.booktotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstransfertotalNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.transfertotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettransfertotalNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.transfertotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsflushtotalNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.flushtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetflushtotalNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.flushtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMtdFuelTotalNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.MtdFuelTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMtdFuelTotalNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.MtdFuelTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnonsalestotalNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.nonsalestotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnonsalestotalNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.nonsalestotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnonbooktotalNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.nonbooktotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnonbooktotalNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.nonbooktotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnontransferstotalNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.nontransferstotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnontransferstotalNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.nontransferstotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnonflushtotalNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.nonflushtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnonflushtotalNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.nonflushtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMtdmisctotalNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.MtdmisctotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMtdmisctotalNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.MtdmisctotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpenInvNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.OpenInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpenInvNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.OpenInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalReturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.TotalReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalReturnedNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.TotalReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSalesNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.TotalSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalSalesNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.TotalSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTransfersNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.TotalTransfersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTransfersNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.TotalTransfersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAccountForNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.TotalAccountForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAccountForNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.TotalAccountForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountLoadedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.AmountLoadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountLoadedNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.AmountLoadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalEndOfDayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.BalEndOfDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalEndOfDayNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.BalEndOfDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualInventoryNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.ActualInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualInventoryNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.ActualInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverShortNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.OverShortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverShortNull()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.OverShortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDailyLG1Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalGalPrintDetailXr.DailyLG1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDailyLG1Null()
            Me(Me.tableGetSalesJournalGalPrintDetailXr.DailyLG1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSalesJournalGalPrintDetailXrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalGalPrintDetailXrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalGalPrintDetailXrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalGalPrintDetailXrRow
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
    
    Partial Public Class GetSalesJournalSalesPrintDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSalesJournalSalesPrintDetail As GetSalesJournalSalesPrintDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSalesJournalSalesPrintDetail = CType(Me.Table,GetSalesJournalSalesPrintDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.intKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intKey' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.intKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.CoopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.CoopAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.CoopAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.BillingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingDate' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.BillingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.BillingTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTime' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.BillingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.DetailLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalYesterday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.BalYesterdayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalYesterday' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.BalYesterdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalReturned() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.TotalReturnedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalReturned' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.TotalReturnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.TotalSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSales' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.TotalSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalTransfers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.TotalTransfersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTransfers' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.TotalTransfersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAccountFor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.TotalAccountForColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAccountFor' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.TotalAccountForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountLoaded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.AmountLoadedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountLoaded' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.AmountLoadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalEndOfDay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.BalEndOfDayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalEndOfDay' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.BalEndOfDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActualInventory() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.ActualInventoryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualInventory' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.ActualInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverShort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesPrintDetail.OverShortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverShort' in table 'GetSalesJournalSalesPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesPrintDetail.OverShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.intKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintKeyNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.intKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetSalesJournalSalesPrintDetail.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetSalesJournalSalesPrintDetail.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalYesterdayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.BalYesterdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalYesterdayNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.BalYesterdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalReturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.TotalReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalReturnedNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.TotalReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSalesNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.TotalSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalSalesNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.TotalSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTransfersNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.TotalTransfersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTransfersNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.TotalTransfersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAccountForNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.TotalAccountForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAccountForNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.TotalAccountForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountLoadedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.AmountLoadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountLoadedNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.AmountLoadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalEndOfDayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.BalEndOfDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalEndOfDayNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.BalEndOfDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualInventoryNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.ActualInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualInventoryNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.ActualInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverShortNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesPrintDetail.OverShortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverShortNull()
            Me(Me.tableGetSalesJournalSalesPrintDetail.OverShortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSalesJournalSalesPrintDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalSalesPrintDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalSalesPrintDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalSalesPrintDetailRow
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
    
    Partial Public Class GetSalesJournalSalesGridDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetSalesJournalSalesGridDetail As GetSalesJournalSalesGridDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSalesJournalSalesGridDetail = CType(Me.Table,GetSalesJournalSalesGridDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.intKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intKey' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.intKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.CoopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.CoopAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.CoopAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.BillingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingDate' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.BillingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.BillingTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTime' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.BillingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.DetailLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalYesterday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.BalYesterdayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalYesterday' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.BalYesterdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalReturned() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.TotalReturnedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalReturned' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.TotalReturnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.TotalSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSales' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.TotalSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalTransfers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.TotalTransfersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTransfers' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.TotalTransfersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAccountFor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.TotalAccountForColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAccountFor' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.TotalAccountForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountLoaded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.AmountLoadedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountLoaded' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.AmountLoadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalEndOfDay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.BalEndOfDayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalEndOfDay' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.BalEndOfDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActualInventory() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.ActualInventoryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualInventory' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.ActualInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverShort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetail.OverShortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverShort' in table 'GetSalesJournalSalesGridDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetail.OverShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.intKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintKeyNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.intKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetSalesJournalSalesGridDetail.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetSalesJournalSalesGridDetail.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalYesterdayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.BalYesterdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalYesterdayNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.BalYesterdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalReturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.TotalReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalReturnedNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.TotalReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSalesNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.TotalSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalSalesNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.TotalSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTransfersNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.TotalTransfersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTransfersNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.TotalTransfersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAccountForNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.TotalAccountForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAccountForNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.TotalAccountForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountLoadedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.AmountLoadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountLoadedNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.AmountLoadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalEndOfDayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.BalEndOfDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalEndOfDayNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.BalEndOfDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualInventoryNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.ActualInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualInventoryNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.ActualInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverShortNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetail.OverShortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverShortNull()
            Me(Me.tableGetSalesJournalSalesGridDetail.OverShortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSalesJournalSalesGridDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalSalesGridDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalSalesGridDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalSalesGridDetailRow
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

    Partial Public Class GetSalesJournalReceiptPrintDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GetSalesJournalReceiptPrintDetailRowChanged(Me, New GetSalesJournalReceiptPrintDetailRowChangeEvent(CType(e.Row,GetSalesJournalReceiptPrintDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GetSalesJournalReceiptPrintDetailRowChanging(Me, New GetSalesJournalReceiptPrintDetailRowChangeEvent(CType(e.Row,GetSalesJournalReceiptPrintDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GetSalesJournalReceiptPrintDetailRowDeleted(Me, New GetSalesJournalReceiptPrintDetailRowChangeEvent(CType(e.Row,GetSalesJournalReceiptPrintDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GetSalesJournalReceiptPrintDetailRowDeleting(Me, New GetSalesJournalReceiptPrintDetailRowChangeEvent(CType(e.Row,GetSalesJournalReceiptPrintDetailRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetSalesJournalReceiptPrintDetailRow(ByVal row As GetSalesJournalReceiptPrintDetailRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ET2000TSDataSetDaily = New ET2000TSDataSetDaily()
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
            attribute2.FixedValue = "GetSalesJournalReceiptPrintDetailDataTable"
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
    End Class
    
    Partial Public Class GetSalesJournalReceiptPrintDetailRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSalesJournalReceiptPrintDetail = CType(Me.Table,GetSalesJournalReceiptPrintDetailDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.intKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intKey' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.intKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.BillingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingDate' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.BillingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.BillingTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTime' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.BillingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.DetailLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalYesterday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.BalYesterdayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalYesterday' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.BalYesterdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalReturned() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.TotalReturnedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalReturned' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.TotalReturnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.TotalSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSales' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.TotalSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalTransfers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.TotalTransfersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTransfers' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.TotalTransfersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAccountFor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.TotalAccountForColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAccountFor' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.TotalAccountForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountLoaded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.AmountLoadedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountLoaded' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.AmountLoadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalEndOfDay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.BalEndOfDayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalEndOfDay' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.BalEndOfDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActualInventory() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.ActualInventoryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualInventory' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.ActualInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverShort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalReceiptPrintDetail.OverShortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverShort' in table 'GetSalesJournalReceiptPrintDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalReceiptPrintDetail.OverShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalReceiptPrintDetail.intKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintKeyNull()
            Me(Me.tableGetSalesJournalReceiptPrintDetail.intKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalReceiptPrintDetail.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalReceiptPrintDetail.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalReceiptPrintDetail.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetSalesJournalReceiptPrintDetail.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalReceiptPrintDetail.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetSalesJournalReceiptPrintDetail.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalReceiptPrintDetail.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetSalesJournalReceiptPrintDetail.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalReceiptPrintDetail.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetSalesJournalReceiptPrintDetail.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalReceiptPrintDetail.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetSalesJournalReceiptPrintDetail.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalYesterdayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalReceiptPrintDetail.BalYesterdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalYesterdayNull()
            Me(Me.tableGetSalesJournalReceiptPrintDetail.BalYesterdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalReturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalReceiptPrintDetail.TotalReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalReturnedNull()
            Me(Me.tableGetSalesJournalReceiptPrintDetail.TotalReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSalesNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalReceiptPrintDetail.TotalSalesColumn)
        End Function
    End Class
    
    Partial Public Class GetSalesJournalReceiptPrintDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalReceiptPrintDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalReceiptPrintDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalReceiptPrintDetailRow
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

    Partial Public Class GetMTDGallonSummaryXrDataTable
        
        Private columnintKey As Global.System.Data.DataColumn
        
        Private columnCoopName As Global.System.Data.DataColumn
        
        Private columnCoopAddr1 As Global.System.Data.DataColumn
        
        Private columnCoopAddr2 As Global.System.Data.DataColumn
        
        Private columnBillingDate As Global.System.Data.DataColumn
        
        Private columnBillingTime As Global.System.Data.DataColumn
        
        Private columnDriver As Global.System.Data.DataColumn
        
        Private columnDetailLine As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnItem As Global.System.Data.DataColumn
        
        Private columnItem_Desc As Global.System.Data.DataColumn
        
        Private columnBalYesterday As Global.System.Data.DataColumn
        
        Private columnReturned As Global.System.Data.DataColumn
        
        Private columnLoaded As Global.System.Data.DataColumn
        
        Private columnAccountFor As Global.System.Data.DataColumn
        
        Private columnDailyLG As Global.System.Data.DataColumn
        
        Private columnMtoDSummary As Global.System.Data.DataColumn
        
        Private columnItemId As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnsales As Global.System.Data.DataColumn
        
        Private columnbooking As Global.System.Data.DataColumn
        
        Private columnTransfer As Global.System.Data.DataColumn
        
        Private columnflush As Global.System.Data.DataColumn
        
        Private columnTotalTo As Global.System.Data.DataColumn
        
        Private columnMtdTotal As Global.System.Data.DataColumn
        
        Private columnsalestotal As Global.System.Data.DataColumn
        
        Private columnbooktotal As Global.System.Data.DataColumn
        
        Private columntransfertotal As Global.System.Data.DataColumn
        
        Private columnflushtotal As Global.System.Data.DataColumn
        
        Private columnMtdFuelTotal As Global.System.Data.DataColumn
        
        Private columnnonsalestotal As Global.System.Data.DataColumn
        
        Private columnnonbooktotal As Global.System.Data.DataColumn
        
        Private columnnontransferstotal As Global.System.Data.DataColumn
        
        Private columnnonflushtotal As Global.System.Data.DataColumn
        
        Private columnMtdmisctotal As Global.System.Data.DataColumn
        
        Private columnOpenInv As Global.System.Data.DataColumn
        
        Private columnTotalReturned As Global.System.Data.DataColumn
        
        Private columnTotalSales As Global.System.Data.DataColumn
        
        Private columnTotalTransfers As Global.System.Data.DataColumn
        
        Private columnTotalAccountFor As Global.System.Data.DataColumn
        
        Private columnAmountLoaded As Global.System.Data.DataColumn
        
        Private columnBalEndOfDay As Global.System.Data.DataColumn
        
        Private columnActualInventory As Global.System.Data.DataColumn
        
        Private columnOverShort As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetMTDGallonSummaryXr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetailLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Item_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem_Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalYesterdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalYesterday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReturnedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoadedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoaded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AccountForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DailyLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDailyLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MtoDSummaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoDSummary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property salesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bookingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbooking
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransferColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransfer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property flushColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflush
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MtdTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtdTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property salestotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsalestotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property booktotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbooktotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property transfertotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransfertotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property flushtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflushtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MtdFuelTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtdFuelTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nonsalestotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonsalestotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nonbooktotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonbooktotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nontransferstotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnontransferstotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nonflushtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnonflushtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MtdmisctotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtdmisctotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpenInvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenInv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalReturnedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalReturned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalTransfersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalTransfers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalAccountForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalAccountFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountLoadedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountLoaded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalEndOfDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalEndOfDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActualInventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualInventory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OverShortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverShort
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetMTDGallonSummaryXrRow
            Get
                Return CType(Me.Rows(index),GetMTDGallonSummaryXrRow)
            End Get
        End Property
        
        Public Event GetMTDGallonSummaryXrRowChanging As GetMTDGallonSummaryXrRowChangeEventHandler
        
        Public Event GetMTDGallonSummaryXrRowChanged As GetMTDGallonSummaryXrRowChangeEventHandler
        
        Public Event GetMTDGallonSummaryXrRowDeleting As GetMTDGallonSummaryXrRowChangeEventHandler
        
        Public Event GetMTDGallonSummaryXrRowDeleted As GetMTDGallonSummaryXrRowChangeEventHandler
    End Class
    
    Partial Public Class GetMTDGallonSummaryXrRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MtdFuelTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.MtdFuelTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MtdFuelTotal' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.MtdFuelTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nonsalestotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.nonsalestotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonsalestotal' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.nonsalestotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nonbooktotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.nonbooktotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonbooktotal' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.nonbooktotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nontransferstotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.nontransferstotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nontransferstotal' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.nontransferstotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nonflushtotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.nonflushtotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonflushtotal' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.nonflushtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mtdmisctotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.MtdmisctotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mtdmisctotal' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.MtdmisctotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OpenInv() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.OpenInvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenInv' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.OpenInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalReturned() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.TotalReturnedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalReturned' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.TotalReturnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.TotalSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSales' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.TotalSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalTransfers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.TotalTransfersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalTransfers' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.TotalTransfersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAccountFor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.TotalAccountForColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAccountFor' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.TotalAccountForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmountLoaded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.AmountLoadedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmountLoaded' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.AmountLoadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalEndOfDay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.BalEndOfDayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalEndOfDay' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.BalEndOfDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActualInventory() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.ActualInventoryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualInventory' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.ActualInventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OverShort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMTDGallonSummaryXr.OverShortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OverShort' in table 'GetMTDGallonSummaryXr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMTDGallonSummaryXr.OverShortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.intKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintKeyNull()
            Me(Me.tableGetMTDGallonSummaryXr.intKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetMTDGallonSummaryXr.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetMTDGallonSummaryXr.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetMTDGallonSummaryXr.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetMTDGallonSummaryXr.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetMTDGallonSummaryXr.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetMTDGallonSummaryXr.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetMTDGallonSummaryXr.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableGetMTDGallonSummaryXr.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.ItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemNull()
            Me(Me.tableGetMTDGallonSummaryXr.ItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem_DescNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.Item_DescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem_DescNull()
            Me(Me.tableGetMTDGallonSummaryXr.Item_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalYesterdayNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.BalYesterdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalYesterdayNull()
            Me(Me.tableGetMTDGallonSummaryXr.BalYesterdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.ReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReturnedNull()
            Me(Me.tableGetMTDGallonSummaryXr.ReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadedNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.LoadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadedNull()
            Me(Me.tableGetMTDGallonSummaryXr.LoadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAccountForNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.AccountForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAccountForNull()
            Me(Me.tableGetMTDGallonSummaryXr.AccountForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDailyLGNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.DailyLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDailyLGNull()
            Me(Me.tableGetMTDGallonSummaryXr.DailyLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMtoDSummaryNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.MtoDSummaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMtoDSummaryNull()
            Me(Me.tableGetMTDGallonSummaryXr.MtoDSummaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIdNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.ItemIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIdNull()
            Me(Me.tableGetMTDGallonSummaryXr.ItemIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableGetMTDGallonSummaryXr.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssalesNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.salesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsalesNull()
            Me(Me.tableGetMTDGallonSummaryXr.salesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbookingNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.bookingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbookingNull()
            Me(Me.tableGetMTDGallonSummaryXr.bookingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransferNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.TransferColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransferNull()
            Me(Me.tableGetMTDGallonSummaryXr.TransferColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsflushNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.flushColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetflushNull()
            Me(Me.tableGetMTDGallonSummaryXr.flushColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalToNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.TotalToColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalToNull()
            Me(Me.tableGetMTDGallonSummaryXr.TotalToColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMtdTotalNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.MtdTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMtdTotalNull()
            Me(Me.tableGetMTDGallonSummaryXr.MtdTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssalestotalNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.salestotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsalestotalNull()
            Me(Me.tableGetMTDGallonSummaryXr.salestotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbooktotalNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.booktotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbooktotalNull()
            Me(Me.tableGetMTDGallonSummaryXr.booktotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstransfertotalNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.transfertotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettransfertotalNull()
            Me(Me.tableGetMTDGallonSummaryXr.transfertotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsflushtotalNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.flushtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetflushtotalNull()
            Me(Me.tableGetMTDGallonSummaryXr.flushtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMtdFuelTotalNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.MtdFuelTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMtdFuelTotalNull()
            Me(Me.tableGetMTDGallonSummaryXr.MtdFuelTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnonsalestotalNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.nonsalestotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnonsalestotalNull()
            Me(Me.tableGetMTDGallonSummaryXr.nonsalestotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnonbooktotalNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.nonbooktotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnonbooktotalNull()
            Me(Me.tableGetMTDGallonSummaryXr.nonbooktotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnontransferstotalNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.nontransferstotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnontransferstotalNull()
            Me(Me.tableGetMTDGallonSummaryXr.nontransferstotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnonflushtotalNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.nonflushtotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnonflushtotalNull()
            Me(Me.tableGetMTDGallonSummaryXr.nonflushtotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMtdmisctotalNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.MtdmisctotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMtdmisctotalNull()
            Me(Me.tableGetMTDGallonSummaryXr.MtdmisctotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOpenInvNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.OpenInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOpenInvNull()
            Me(Me.tableGetMTDGallonSummaryXr.OpenInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalReturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.TotalReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalReturnedNull()
            Me(Me.tableGetMTDGallonSummaryXr.TotalReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSalesNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.TotalSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalSalesNull()
            Me(Me.tableGetMTDGallonSummaryXr.TotalSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTransfersNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.TotalTransfersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTransfersNull()
            Me(Me.tableGetMTDGallonSummaryXr.TotalTransfersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAccountForNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.TotalAccountForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAccountForNull()
            Me(Me.tableGetMTDGallonSummaryXr.TotalAccountForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountLoadedNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.AmountLoadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountLoadedNull()
            Me(Me.tableGetMTDGallonSummaryXr.AmountLoadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalEndOfDayNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.BalEndOfDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalEndOfDayNull()
            Me(Me.tableGetMTDGallonSummaryXr.BalEndOfDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualInventoryNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.ActualInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualInventoryNull()
            Me(Me.tableGetMTDGallonSummaryXr.ActualInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverShortNull() As Boolean
            Return Me.IsNull(Me.tableGetMTDGallonSummaryXr.OverShortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverShortNull()
            Me(Me.tableGetMTDGallonSummaryXr.OverShortColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetMTDGallonSummaryXrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetMTDGallonSummaryXrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetMTDGallonSummaryXrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetMTDGallonSummaryXrRow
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
    
    Partial Public Class GetCustomerNotesRow
        Inherits Global.System.Data.DataRow
        
        Private tableGetCustomerNotes As GetCustomerNotesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetCustomerNotes = CType(Me.Table,GetCustomerNotesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCustomerNotes.commentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comment' in table 'GetCustomerNotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCustomerNotes.commentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscommentNull() As Boolean
            Return Me.IsNull(Me.tableGetCustomerNotes.commentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcommentNull()
            Me(Me.tableGetCustomerNotes.commentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetCustomerNotesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetCustomerNotesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetCustomerNotesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetCustomerNotesRow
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

    Partial Public Class GetMeterRecordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMeterRecordID = New Global.System.Data.DataColumn("MeterRecordID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterRecordID)
            Me.columnMeterRecordDate = New Global.System.Data.DataColumn("MeterRecordDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterRecordDate)
            Me._columnTicket_ = New Global.System.Data.DataColumn("Ticket#", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnTicket_)
            Me.columnStartGallons = New Global.System.Data.DataColumn("StartGallons", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartGallons)
            Me.columnEndGallons = New Global.System.Data.DataColumn("EndGallons", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndGallons)
            Me.columnTotalizerRegister = New Global.System.Data.DataColumn("TotalizerRegister", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalizerRegister)
            Me.columnMeterSaleTicket = New Global.System.Data.DataColumn("MeterSaleTicket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterSaleTicket)
            Me.columnMeterTruckNumber = New Global.System.Data.DataColumn("MeterTruckNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterTruckNumber)
            Me.columnMeterDriverNumber = New Global.System.Data.DataColumn("MeterDriverNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterDriverNumber)
            Me.columnMeterNumber = New Global.System.Data.DataColumn("MeterNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterNumber)
            Me.columnMeterUsedInID = New Global.System.Data.DataColumn("MeterUsedInID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeterUsedInID)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMeterRecordID}, true))
            Me.columnMeterRecordID.AutoIncrement = true
            Me.columnMeterRecordID.AutoIncrementSeed = -1
            Me.columnMeterRecordID.AutoIncrementStep = -1
            Me.columnMeterRecordID.AllowDBNull = false
            Me.columnMeterRecordID.ReadOnly = true
            Me.columnMeterRecordID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGetMeterRecordRow() As GetMeterRecordRow
            Return CType(Me.NewRow,GetMeterRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetMeterRecordRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetMeterRecordRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GetMeterRecordRowChanged(Me, New GetMeterRecordRowChangeEvent(CType(e.Row,GetMeterRecordRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GetMeterRecordRowChanging(Me, New GetMeterRecordRowChangeEvent(CType(e.Row,GetMeterRecordRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GetMeterRecordRowDeleted(Me, New GetMeterRecordRowChangeEvent(CType(e.Row,GetMeterRecordRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GetMeterRecordRowDeleting(Me, New GetMeterRecordRowChangeEvent(CType(e.Row,GetMeterRecordRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGetMeterRecordRow(ByVal row As GetMeterRecordRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ET2000TSDataSetDaily = New ET2000TSDataSetDaily()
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
            attribute2.FixedValue = "GetMeterRecordDataTable"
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
    End Class
    
    Partial Public Class GetMeterRecordRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetMeterRecord = CType(Me.Table,GetMeterRecordDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterRecordID() As Integer
            Get
                Return CType(Me(Me.tableGetMeterRecord.MeterRecordIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGetMeterRecord.MeterRecordIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterRecordDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetMeterRecord.MeterRecordDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterRecordDate' in table 'GetMeterRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMeterRecord.MeterRecordDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Ticket_() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetMeterRecord._Ticket_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ticket#' in table 'GetMeterRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMeterRecord._Ticket_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartGallons() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMeterRecord.StartGallonsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartGallons' in table 'GetMeterRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMeterRecord.StartGallonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndGallons() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMeterRecord.EndGallonsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndGallons' in table 'GetMeterRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMeterRecord.EndGallonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalizerRegister() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetMeterRecord.TotalizerRegisterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalizerRegister' in table 'GetMeterRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMeterRecord.TotalizerRegisterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterSaleTicket() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetMeterRecord.MeterSaleTicketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterSaleTicket' in table 'GetMeterRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMeterRecord.MeterSaleTicketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterTruckNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetMeterRecord.MeterTruckNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterTruckNumber' in table 'GetMeterRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMeterRecord.MeterTruckNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterDriverNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetMeterRecord.MeterDriverNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterDriverNumber' in table 'GetMeterRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMeterRecord.MeterDriverNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetMeterRecord.MeterNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterNumber' in table 'GetMeterRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMeterRecord.MeterNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterUsedInID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetMeterRecord.MeterUsedInIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterUsedInID' in table 'GetMeterRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMeterRecord.MeterUsedInIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetMeterRecord.ItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemID' in table 'GetMeterRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMeterRecord.ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetMeterRecord.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'GetMeterRecord' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetMeterRecord.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeterRecordDateNull() As Boolean
            Return Me.IsNull(Me.tableGetMeterRecord.MeterRecordDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeterRecordDateNull()
            Me(Me.tableGetMeterRecord.MeterRecordDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Ticket_Null() As Boolean
            Return Me.IsNull(Me.tableGetMeterRecord._Ticket_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Ticket_Null()
            Me(Me.tableGetMeterRecord._Ticket_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartGallonsNull() As Boolean
            Return Me.IsNull(Me.tableGetMeterRecord.StartGallonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartGallonsNull()
            Me(Me.tableGetMeterRecord.StartGallonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndGallonsNull() As Boolean
            Return Me.IsNull(Me.tableGetMeterRecord.EndGallonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndGallonsNull()
            Me(Me.tableGetMeterRecord.EndGallonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalizerRegisterNull() As Boolean
            Return Me.IsNull(Me.tableGetMeterRecord.TotalizerRegisterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalizerRegisterNull()
            Me(Me.tableGetMeterRecord.TotalizerRegisterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeterSaleTicketNull() As Boolean
            Return Me.IsNull(Me.tableGetMeterRecord.MeterSaleTicketColumn)
        End Function
    End Class
    
    Partial Public Class GetMeterRecordRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetMeterRecordRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetMeterRecordRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetMeterRecordRow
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

    Partial Public Class GetInvoicePrintDetailXRDataTable
        
        Private columnCoopName As Global.System.Data.DataColumn
        
        Private columnCoopAddr1 As Global.System.Data.DataColumn
        
        Private columnCoopAddr2 As Global.System.Data.DataColumn
        
        Private columnTicketNo As Global.System.Data.DataColumn
        
        Private columnBillingDate As Global.System.Data.DataColumn
        
        Private columnBillingTime As Global.System.Data.DataColumn
        
        Private columnDriver As Global.System.Data.DataColumn
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnCustomerAddr1 As Global.System.Data.DataColumn
        
        Private columnCustomerCityStZip As Global.System.Data.DataColumn
        
        Private columnInvoiceSubTotal As Global.System.Data.DataColumn
        
        Private columnSalesTaxOn As Global.System.Data.DataColumn
        
        Private columnSalesTax As Global.System.Data.DataColumn
        
        Private columnInvoiceTotal As Global.System.Data.DataColumn
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnDetailLine As Global.System.Data.DataColumn
        
        Private columnTicketMessage As Global.System.Data.DataColumn
        
        Private columnTicketComment As Global.System.Data.DataColumn
        
        Private columnintKey As Global.System.Data.DataColumn
        
        Private columnCustomerAddr2 As Global.System.Data.DataColumn
        
        Private columnTerm As Global.System.Data.DataColumn
        
        Private columnTerms_Description As Global.System.Data.DataColumn
        
        Private _columnItem__ As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnLegend As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnUnit_Price As Global.System.Data.DataColumn
        
        Private columnItem_Total As Global.System.Data.DataColumn
        
        Private _columnTank__ As Global.System.Data.DataColumn
        
        Private _column_Full_Gal As Global.System.Data.DataColumn
        
        Private columnItemMessage As Global.System.Data.DataColumn
        
        Private columnMeterStamp1 As Global.System.Data.DataColumn
        
        Private columnMeterStamp11 As Global.System.Data.DataColumn
        
        Private columnMeterStamp2 As Global.System.Data.DataColumn
        
        Private columnMeterStamp21 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetInvoicePrintDetailXR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerCityStZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerCityStZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceSubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesTaxOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesTaxOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetailLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Terms_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerms_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Item__Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnItem__
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LegendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLegend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Item_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Tank__Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnTank__
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __Full_GalColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column_Full_Gal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MeterStamp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeterStamp1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MeterStamp11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeterStamp11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MeterStamp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeterStamp2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MeterStamp21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeterStamp21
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetInvoicePrintDetailXRRow
            Get
                Return CType(Me.Rows(index),GetInvoicePrintDetailXRRow)
            End Get
        End Property
        
        Public Event GetInvoicePrintDetailXRRowChanging As GetInvoicePrintDetailXRRowChangeEventHandler
        
        Public Event GetInvoicePrintDetailXRRowChanged As GetInvoicePrintDetailXRRowChangeEventHandler
    End Class
    
    Partial Public Class GetInvoicePrintDetailXRRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property __Full_Gal() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInvoicePrintDetailXR.__Full_GalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '%Full/Gal' in table 'GetInvoicePrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInvoicePrintDetailXR.__Full_GalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemMessage() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInvoicePrintDetailXR.ItemMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemMessage' in table 'GetInvoicePrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInvoicePrintDetailXR.ItemMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterStamp1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInvoicePrintDetailXR.MeterStamp1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterStamp1' in table 'GetInvoicePrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInvoicePrintDetailXR.MeterStamp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterStamp11() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInvoicePrintDetailXR.MeterStamp11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterStamp11' in table 'GetInvoicePrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInvoicePrintDetailXR.MeterStamp11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterStamp2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInvoicePrintDetailXR.MeterStamp2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterStamp2' in table 'GetInvoicePrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInvoicePrintDetailXR.MeterStamp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterStamp21() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetInvoicePrintDetailXR.MeterStamp21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterStamp21' in table 'GetInvoicePrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetInvoicePrintDetailXR.MeterStamp21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGetInvoicePrintDetailXR.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGetInvoicePrintDetailXR.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetInvoicePrintDetailXR.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketNoNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.TicketNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketNoNull()
            Me(Me.tableGetInvoicePrintDetailXR.TicketNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetInvoicePrintDetailXR.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetInvoicePrintDetailXR.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetInvoicePrintDetailXR.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerIDNull()
            Me(Me.tableGetInvoicePrintDetailXR.CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableGetInvoicePrintDetailXR.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.CustomerAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerAddr1Null()
            Me(Me.tableGetInvoicePrintDetailXR.CustomerAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerCityStZipNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.CustomerCityStZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerCityStZipNull()
            Me(Me.tableGetInvoicePrintDetailXR.CustomerCityStZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.InvoiceSubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceSubTotalNull()
            Me(Me.tableGetInvoicePrintDetailXR.InvoiceSubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesTaxOnNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.SalesTaxOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesTaxOnNull()
            Me(Me.tableGetInvoicePrintDetailXR.SalesTaxOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesTaxNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.SalesTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesTaxNull()
            Me(Me.tableGetInvoicePrintDetailXR.SalesTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceTotalNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.InvoiceTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceTotalNull()
            Me(Me.tableGetInvoicePrintDetailXR.InvoiceTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIDNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.ItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIDNull()
            Me(Me.tableGetInvoicePrintDetailXR.ItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetInvoicePrintDetailXR.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketMessageNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.TicketMessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketMessageNull()
            Me(Me.tableGetInvoicePrintDetailXR.TicketMessageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketCommentNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.TicketCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketCommentNull()
            Me(Me.tableGetInvoicePrintDetailXR.TicketCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.intKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintKeyNull()
            Me(Me.tableGetInvoicePrintDetailXR.intKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.CustomerAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerAddr2Null()
            Me(Me.tableGetInvoicePrintDetailXR.CustomerAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTermNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.TermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTermNull()
            Me(Me.tableGetInvoicePrintDetailXR.TermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTerms_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.Terms_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTerms_DescriptionNull()
            Me(Me.tableGetInvoicePrintDetailXR.Terms_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Item__Null() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR._Item__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Item__Null()
            Me(Me.tableGetInvoicePrintDetailXR._Item__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableGetInvoicePrintDetailXR.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLegendNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.LegendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLegendNull()
            Me(Me.tableGetInvoicePrintDetailXR.LegendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableGetInvoicePrintDetailXR.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_PriceNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.Unit_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_PriceNull()
            Me(Me.tableGetInvoicePrintDetailXR.Unit_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem_TotalNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.Item_TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem_TotalNull()
            Me(Me.tableGetInvoicePrintDetailXR.Item_TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Tank__Null() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR._Tank__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Tank__Null()
            Me(Me.tableGetInvoicePrintDetailXR._Tank__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is__Full_GalNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.__Full_GalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set__Full_GalNull()
            Me(Me.tableGetInvoicePrintDetailXR.__Full_GalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemMessageNull() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.ItemMessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemMessageNull()
            Me(Me.tableGetInvoicePrintDetailXR.ItemMessageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeterStamp1Null() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.MeterStamp1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeterStamp1Null()
            Me(Me.tableGetInvoicePrintDetailXR.MeterStamp1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeterStamp11Null() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.MeterStamp11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeterStamp11Null()
            Me(Me.tableGetInvoicePrintDetailXR.MeterStamp11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeterStamp2Null() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.MeterStamp2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeterStamp2Null()
            Me(Me.tableGetInvoicePrintDetailXR.MeterStamp2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeterStamp21Null() As Boolean
            Return Me.IsNull(Me.tableGetInvoicePrintDetailXR.MeterStamp21Column)
        End Function
    End Class
    
    Partial Public Class GetInvoicePrintDetailXRRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetInvoicePrintDetailXRRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetInvoicePrintDetailXRRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetInvoicePrintDetailXRRow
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
    
    Partial Public Class GetIntDeptTransferPrintDetailXRRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetIntDeptTransferPrintDetailXRRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetIntDeptTransferPrintDetailXRRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetIntDeptTransferPrintDetailXRRow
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

    Partial Public Class GetDelDocPrintDetailxrDataTable
        
        Private columnCoopName As Global.System.Data.DataColumn
        
        Private columnCoopAddr1 As Global.System.Data.DataColumn
        
        Private columnCoopAddr2 As Global.System.Data.DataColumn
        
        Private columnTicketNo As Global.System.Data.DataColumn
        
        Private columnBillingDate As Global.System.Data.DataColumn
        
        Private columnBillingTime As Global.System.Data.DataColumn
        
        Private columnDriver As Global.System.Data.DataColumn
        
        Private columnCustomerID As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnCustomerAddr1 As Global.System.Data.DataColumn
        
        Private columnCustomerCityStZip As Global.System.Data.DataColumn
        
        Private columnInvoiceSubTotal As Global.System.Data.DataColumn
        
        Private columnSalesTaxOn As Global.System.Data.DataColumn
        
        Private columnSalesTax As Global.System.Data.DataColumn
        
        Private columnInvoiceTotal As Global.System.Data.DataColumn
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnDetailLine As Global.System.Data.DataColumn
        
        Private columnTicketMessage As Global.System.Data.DataColumn
        
        Private columnTicketComment As Global.System.Data.DataColumn
        
        Private columnintKey As Global.System.Data.DataColumn
        
        Private columnCustomerAddr2 As Global.System.Data.DataColumn
        
        Private _columnItem__ As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnLegend As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnUnit_Price As Global.System.Data.DataColumn
        
        Private columnItem_Total As Global.System.Data.DataColumn
        
        Private _columnTank__ As Global.System.Data.DataColumn
        
        Private _column_Full_Gal As Global.System.Data.DataColumn
        
        Private columnItemMessage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GetDelDocPrintDetailxr"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerCityStZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerCityStZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceSubTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceSubTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesTaxOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesTaxOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalesTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalesTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetailLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketMessage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property intKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Item__Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnItem__
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LegendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLegend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unit_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Item_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItem_Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Tank__Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnTank__
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __Full_GalColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column_Full_Gal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemMessage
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetDelDocPrintDetailxrRow
            Get
                Return CType(Me.Rows(index),GetDelDocPrintDetailxrRow)
            End Get
        End Property
        
        Public Event GetDelDocPrintDetailxrRowChanging As GetDelDocPrintDetailxrRowChangeEventHandler
        
        Public Event GetDelDocPrintDetailxrRowChanged As GetDelDocPrintDetailxrRowChangeEventHandler
        
        Public Event GetDelDocPrintDetailxrRowDeleting As GetDelDocPrintDetailxrRowChangeEventHandler
        
        Public Event GetDelDocPrintDetailxrRowDeleted As GetDelDocPrintDetailxrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGetDelDocPrintDetailxrRow(ByVal row As GetDelDocPrintDetailxrRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGetDelDocPrintDetailxrRow(ByVal CoopName As String, ByVal CoopAddr1 As String, ByVal CoopAddr2 As String, ByVal TicketNo As String, ByVal BillingDate As String, ByVal BillingTime As String, ByVal Driver As String, ByVal CustomerID As String, ByVal CustomerName As String, ByVal CustomerAddr1 As String, ByVal CustomerCityStZip As String, ByVal InvoiceSubTotal As Decimal, ByVal SalesTaxOn As String, ByVal SalesTax As String, ByVal InvoiceTotal As String, ByVal ItemID As String, ByVal DetailLine As String, ByVal TicketMessage As String, ByVal TicketComment As String, ByVal intKey As Integer, ByVal CustomerAddr2 As String, ByVal _Item__ As String, ByVal Description As String, ByVal Legend As String, ByVal Quantity As String, ByVal Unit_Price As String, ByVal Item_Total As String, ByVal _Tank__ As String, ByVal __Full_Gal As String, ByVal ItemMessage As String) As GetDelDocPrintDetailxrRow
            Dim rowGetDelDocPrintDetailxrRow As GetDelDocPrintDetailxrRow = CType(Me.NewRow,GetDelDocPrintDetailxrRow)
            Dim columnValuesArray() As Object = New Object() {CoopName, CoopAddr1, CoopAddr2, TicketNo, BillingDate, BillingTime, Driver, CustomerID, CustomerName, CustomerAddr1, CustomerCityStZip, InvoiceSubTotal, SalesTaxOn, SalesTax, InvoiceTotal, ItemID, DetailLine, TicketMessage, TicketComment, intKey, CustomerAddr2, _Item__, Description, Legend, Quantity, Unit_Price, Item_Total, _Tank__, __Full_Gal, ItemMessage}
            rowGetDelDocPrintDetailxrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGetDelDocPrintDetailxrRow)
            Return rowGetDelDocPrintDetailxrRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetDelDocPrintDetailxrDataTable = CType(MyBase.Clone,GetDelDocPrintDetailxrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetDelDocPrintDetailxrDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCoopName = MyBase.Columns("CoopName")
            Me.columnCoopAddr1 = MyBase.Columns("CoopAddr1")
            Me.columnCoopAddr2 = MyBase.Columns("CoopAddr2")
            Me.columnTicketNo = MyBase.Columns("TicketNo")
            Me.columnBillingDate = MyBase.Columns("BillingDate")
            Me.columnBillingTime = MyBase.Columns("BillingTime")
            Me.columnDriver = MyBase.Columns("Driver")
            Me.columnCustomerID = MyBase.Columns("CustomerID")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnCustomerAddr1 = MyBase.Columns("CustomerAddr1")
            Me.columnCustomerCityStZip = MyBase.Columns("CustomerCityStZip")
            Me.columnInvoiceSubTotal = MyBase.Columns("InvoiceSubTotal")
            Me.columnSalesTaxOn = MyBase.Columns("SalesTaxOn")
            Me.columnSalesTax = MyBase.Columns("SalesTax")
            Me.columnInvoiceTotal = MyBase.Columns("InvoiceTotal")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnDetailLine = MyBase.Columns("DetailLine")
            Me.columnTicketMessage = MyBase.Columns("TicketMessage")
            Me.columnTicketComment = MyBase.Columns("TicketComment")
            Me.columnintKey = MyBase.Columns("intKey")
            Me.columnCustomerAddr2 = MyBase.Columns("CustomerAddr2")
            Me._columnItem__ = MyBase.Columns("Item #")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnLegend = MyBase.Columns("Legend")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnUnit_Price = MyBase.Columns("Unit Price")
            Me.columnItem_Total = MyBase.Columns("Item Total")
            Me._columnTank__ = MyBase.Columns("Tank #")
            Me._column_Full_Gal = MyBase.Columns("%Full/Gal")
            Me.columnItemMessage = MyBase.Columns("ItemMessage")
        End Sub
    End Class
    
    Partial Public Class GetDelDocPrintDetailxrRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGetDelDocPrintDetailxr.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketNoNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.TicketNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketNoNull()
            Me(Me.tableGetDelDocPrintDetailxr.TicketNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGetDelDocPrintDetailxr.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGetDelDocPrintDetailxr.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGetDelDocPrintDetailxr.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerIDNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.CustomerIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerIDNull()
            Me(Me.tableGetDelDocPrintDetailxr.CustomerIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableGetDelDocPrintDetailxr.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.CustomerAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerAddr1Null()
            Me(Me.tableGetDelDocPrintDetailxr.CustomerAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerCityStZipNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.CustomerCityStZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerCityStZipNull()
            Me(Me.tableGetDelDocPrintDetailxr.CustomerCityStZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.InvoiceSubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceSubTotalNull()
            Me(Me.tableGetDelDocPrintDetailxr.InvoiceSubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesTaxOnNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.SalesTaxOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesTaxOnNull()
            Me(Me.tableGetDelDocPrintDetailxr.SalesTaxOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesTaxNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.SalesTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesTaxNull()
            Me(Me.tableGetDelDocPrintDetailxr.SalesTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceTotalNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.InvoiceTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceTotalNull()
            Me(Me.tableGetDelDocPrintDetailxr.InvoiceTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIDNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.ItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIDNull()
            Me(Me.tableGetDelDocPrintDetailxr.ItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGetDelDocPrintDetailxr.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketMessageNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.TicketMessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketMessageNull()
            Me(Me.tableGetDelDocPrintDetailxr.TicketMessageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketCommentNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.TicketCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketCommentNull()
            Me(Me.tableGetDelDocPrintDetailxr.TicketCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsintKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.intKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetintKeyNull()
            Me(Me.tableGetDelDocPrintDetailxr.intKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.CustomerAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerAddr2Null()
            Me(Me.tableGetDelDocPrintDetailxr.CustomerAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Item__Null() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr._Item__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Item__Null()
            Me(Me.tableGetDelDocPrintDetailxr._Item__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableGetDelDocPrintDetailxr.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLegendNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.LegendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLegendNull()
            Me(Me.tableGetDelDocPrintDetailxr.LegendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuantityNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.QuantityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuantityNull()
            Me(Me.tableGetDelDocPrintDetailxr.QuantityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnit_PriceNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.Unit_PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnit_PriceNull()
            Me(Me.tableGetDelDocPrintDetailxr.Unit_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem_TotalNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.Item_TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem_TotalNull()
            Me(Me.tableGetDelDocPrintDetailxr.Item_TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Tank__Null() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr._Tank__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Tank__Null()
            Me(Me.tableGetDelDocPrintDetailxr._Tank__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is__Full_GalNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.__Full_GalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set__Full_GalNull()
            Me(Me.tableGetDelDocPrintDetailxr.__Full_GalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemMessageNull() As Boolean
            Return Me.IsNull(Me.tableGetDelDocPrintDetailxr.ItemMessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemMessageNull()
            Me(Me.tableGetDelDocPrintDetailxr.ItemMessageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetDelDocPrintDetailxrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetDelDocPrintDetailxrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetDelDocPrintDetailxrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetDelDocPrintDetailxrRow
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

    Partial Public Class GetSalesJournalSalesGridDetailXtraReportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ET2000TSDataSetDaily = New ET2000TSDataSetDaily()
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
            attribute2.FixedValue = "GetSalesJournalSalesGridDetailXtraReportDataTable"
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
    End Class
    
    Partial Public Class GetSalesJournalSalesGridDetailXtraReportRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetSalesJournalSalesGridDetailXtraReport = CType(Me.Table,GetSalesJournalSalesGridDetailXtraReportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property intKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.intKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intKey' in table 'GetSalesJournalSalesGridDetailXtraReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.intKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GetSalesJournalSalesGridDetailXtraReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.CoopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GetSalesJournalSalesGridDetailXtraReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.CoopAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GetSalesJournalSalesGridDetailXtraReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.CoopAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.BillingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingDate' in table 'GetSalesJournalSalesGridDetailXtraReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.BillingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.BillingTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTime' in table 'GetSalesJournalSalesGridDetailXtraReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.BillingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver' in table 'GetSalesJournalSalesGridDetailXtraReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GetSalesJournalSalesGridDetailXtraReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.DetailLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalYesterday() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.BalYesterdayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalYesterday' in table 'GetSalesJournalSalesGridDetailXtraReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.BalYesterdayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalReturned() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.TotalReturnedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalReturned' in table 'GetSalesJournalSalesGridDetailXtraReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.TotalReturnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.TotalSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSales' in table 'GetSalesJournalSalesGridDetailXtraReport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.TotalSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalYesterdayNull()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.BalYesterdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalReturnedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.TotalReturnedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalReturnedNull()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.TotalReturnedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalSalesNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.TotalSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalSalesNull()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.TotalSalesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalTransfersNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.TotalTransfersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalTransfersNull()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.TotalTransfersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalAccountForNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.TotalAccountForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalAccountForNull()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.TotalAccountForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountLoadedNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.AmountLoadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountLoadedNull()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.AmountLoadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalEndOfDayNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.BalEndOfDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalEndOfDayNull()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.BalEndOfDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActualInventoryNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.ActualInventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActualInventoryNull()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.ActualInventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverShortNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.OverShortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverShortNull()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.OverShortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.CustomerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNull()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.CustomerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChargeNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.ChargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChargeNull()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.ChargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCashNull() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.CashColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCashNull()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.CashColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem1Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem1Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem2Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem2Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem3Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem3Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem4Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem4Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem5Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem5Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem6Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem6Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem7Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem7Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem8Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem8Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItem9Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItem9Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.Item9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemDesc1Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemDesc1Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemDesc2Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemDesc2Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemDesc3Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemDesc3Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemDesc4Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemDesc4Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemDesc5Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemDesc5Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemDesc6Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemDesc6Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemDesc7Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemDesc7Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemDesc8Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemDesc8Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemDesc9Null() As Boolean
            Return Me.IsNull(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemDesc9Null()
            Me(Me.tableGetSalesJournalSalesGridDetailXtraReport.ItemDesc9Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetSalesJournalSalesGridDetailXtraReportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetSalesJournalSalesGridDetailXtraReportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetSalesJournalSalesGridDetailXtraReportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetSalesJournalSalesGridDetailXtraReportRow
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
    
    Partial Public Class MeterStampPrintRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMeterStampPrint = CType(Me.Table,MeterStampPrintDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterType1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMeterStampPrint.MeterType1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterType1' in table 'MeterStampPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMeterStampPrint.MeterType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TruckNoandDriverNo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMeterStampPrint.TruckNoandDriverNo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TruckNoandDriverNo1' in table 'MeterStampPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMeterStampPrint.TruckNoandDriverNo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaleDateTime1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMeterStampPrint.SaleDateTime1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaleDateTime1' in table 'MeterStampPrint' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMeterStampPrint.SaleDateTime1Column) = value
            End Set
        End Property
    End Class
    
    Partial Public Class MeterStampPrintRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MeterStampPrintRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MeterStampPrintRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MeterStampPrintRow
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
    
    Partial Public Class GetPrintDetailMeterReconcilation1Row
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Ticket_Null() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1._Ticket_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Ticket_Null()
            Me(Me.tableGetPrintDetailMeterReconcilation1._Ticket_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartGallonsNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1.StartGallonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartGallonsNull()
            Me(Me.tableGetPrintDetailMeterReconcilation1.StartGallonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndGallonsNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1.EndGallonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndGallonsNull()
            Me(Me.tableGetPrintDetailMeterReconcilation1.EndGallonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalizerRegisterNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1.TotalizerRegisterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalizerRegisterNull()
            Me(Me.tableGetPrintDetailMeterReconcilation1.TotalizerRegisterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeterNumberNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1.MeterNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeterNumberNull()
            Me(Me.tableGetPrintDetailMeterReconcilation1.MeterNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeterUsedInIDNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1.MeterUsedInIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeterUsedInIDNull()
            Me(Me.tableGetPrintDetailMeterReconcilation1.MeterUsedInIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIDNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1.ItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIDNull()
            Me(Me.tableGetPrintDetailMeterReconcilation1.ItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableGetPrintDetailMeterReconcilation1.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmeterRecordTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1.meterRecordTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmeterRecordTimeNull()
            Me(Me.tableGetPrintDetailMeterReconcilation1.meterRecordTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTran_TypeNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1.Tran_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTran_TypeNull()
            Me(Me.tableGetPrintDetailMeterReconcilation1.Tran_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTranTypeKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1.TranTypeKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTranTypeKeyNull()
            Me(Me.tableGetPrintDetailMeterReconcilation1.TranTypeKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableGetPrintDetailMeterReconcilation1.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDifferenceNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1.DifferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDifferenceNull()
            Me(Me.tableGetPrintDetailMeterReconcilation1.DifferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtCurrentDateNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation1.dtCurrentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtCurrentDateNull()
            Me(Me.tableGetPrintDetailMeterReconcilation1.dtCurrentDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetPrintDetailMeterReconcilation1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetPrintDetailMeterReconcilation1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetPrintDetailMeterReconcilation1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetPrintDetailMeterReconcilation1Row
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
    
    Partial Public Class GetPrintDetailMeterReconcilation2Row
        Inherits Global.System.Data.DataRow
        
        Private tableGetPrintDetailMeterReconcilation2 As GetPrintDetailMeterReconcilation2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGetPrintDetailMeterReconcilation2 = CType(Me.Table,GetPrintDetailMeterReconcilation2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterRecordDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.MeterRecordDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterRecordDate' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.MeterRecordDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Ticket_() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2._Ticket_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ticket#' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2._Ticket_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartGallons() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.StartGallonsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartGallons' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.StartGallonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndGallons() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.EndGallonsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndGallons' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.EndGallonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalizerRegister() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.TotalizerRegisterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalizerRegister' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.TotalizerRegisterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.MeterNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterNumber' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.MeterNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeterUsedInID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.MeterUsedInIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MeterUsedInID' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.MeterUsedInIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.ItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemID' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.ItemIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property meterRecordTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.meterRecordTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'meterRecordTime' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.meterRecordTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tran_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.Tran_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tran Type' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.Tran_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TranTypeKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.TranTypeKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranTypeKey' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.TranTypeKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Difference() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.DifferenceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Difference' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.DifferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dtCurrentDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetPrintDetailMeterReconcilation2.dtCurrentDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dtCurrentDate' in table 'GetPrintDetailMeterReconcilation2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetPrintDetailMeterReconcilation2.dtCurrentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeterRecordDateNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.MeterRecordDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeterRecordDateNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.MeterRecordDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Ticket_Null() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2._Ticket_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Ticket_Null()
            Me(Me.tableGetPrintDetailMeterReconcilation2._Ticket_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartGallonsNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.StartGallonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartGallonsNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.StartGallonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndGallonsNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.EndGallonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndGallonsNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.EndGallonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalizerRegisterNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.TotalizerRegisterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalizerRegisterNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.TotalizerRegisterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeterNumberNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.MeterNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeterNumberNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.MeterNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeterUsedInIDNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.MeterUsedInIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeterUsedInIDNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.MeterUsedInIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIDNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.ItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIDNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.ItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmeterRecordTimeNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.meterRecordTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmeterRecordTimeNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.meterRecordTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTran_TypeNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.Tran_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTran_TypeNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.Tran_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTranTypeKeyNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.TranTypeKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTranTypeKeyNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.TranTypeKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDifferenceNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.DifferenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDifferenceNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.DifferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdtCurrentDateNull() As Boolean
            Return Me.IsNull(Me.tableGetPrintDetailMeterReconcilation2.dtCurrentDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdtCurrentDateNull()
            Me(Me.tableGetPrintDetailMeterReconcilation2.dtCurrentDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GetPrintDetailMeterReconcilation2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GetPrintDetailMeterReconcilation2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GetPrintDetailMeterReconcilation2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GetPrintDetailMeterReconcilation2Row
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

    Partial Public Class GETReceiptPrintDetailXRDataTable
        
        Private columnTicketID As Global.System.Data.DataColumn
        
        Private columnBillingDate As Global.System.Data.DataColumn
        
        Private columnBillingTime As Global.System.Data.DataColumn
        
        Private columnCoopName As Global.System.Data.DataColumn
        
        Private columnCoopAddr1 As Global.System.Data.DataColumn
        
        Private columnCoopAddr2 As Global.System.Data.DataColumn
        
        Private columnDriver As Global.System.Data.DataColumn
        
        Private columnCustomerName As Global.System.Data.DataColumn
        
        Private columnCustomerAddr1 As Global.System.Data.DataColumn
        
        Private columnCustomerCityStZip As Global.System.Data.DataColumn
        
        Private columnDetailLine As Global.System.Data.DataColumn
        
        Private columnTicketComment As Global.System.Data.DataColumn
        
        Private columnpayType As Global.System.Data.DataColumn
        
        Private columnCardType As Global.System.Data.DataColumn
        
        Private columnDEPT As Global.System.Data.DataColumn
        
        Private _columnDEPARTMENT_NAME_ As Global.System.Data.DataColumn
        
        Private columnTERMS As Global.System.Data.DataColumn
        
        Private columnTERMS_DESCRIPTION As Global.System.Data.DataColumn
        
        Private column_AMOUNT As Global.System.Data.DataColumn
        
        Private columnDisCount As Global.System.Data.DataColumn
        
        Private columnTOTAL_AMOUNT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GETReceiptPrintDetailXR"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillingTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillingTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoopAddr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoopAddr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DriverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDriver
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerAddr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerAddr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustomerCityStZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerCityStZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetailLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetailLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TicketCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicketComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property payTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpayType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CardTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DEPARTMENT_NAME_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnDEPARTMENT_NAME_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TERMSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTERMS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TERMS_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTERMS_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column_AMOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTAL_AMOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL_AMOUNT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GETReceiptPrintDetailXRRow
            Get
                Return CType(Me.Rows(index),GETReceiptPrintDetailXRRow)
            End Get
        End Property
        
        Public Event GETReceiptPrintDetailXRRowChanging As GETReceiptPrintDetailXRRowChangeEventHandler
        
        Public Event GETReceiptPrintDetailXRRowChanged As GETReceiptPrintDetailXRRowChangeEventHandler
        
        Public Event GETReceiptPrintDetailXRRowDeleting As GETReceiptPrintDetailXRRowChangeEventHandler
        
        Public Event GETReceiptPrintDetailXRRowDeleted As GETReceiptPrintDetailXRRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGETReceiptPrintDetailXRRow(ByVal row As GETReceiptPrintDetailXRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGETReceiptPrintDetailXRRow(ByVal TicketID As String, ByVal BillingDate As Date, ByVal BillingTime As String, ByVal CoopName As String, ByVal CoopAddr1 As String, ByVal CoopAddr2 As String, ByVal Driver As String, ByVal CustomerName As String, ByVal CustomerAddr1 As String, ByVal CustomerCityStZip As String, ByVal DetailLine As String, ByVal TicketComment As String, ByVal payType As String, ByVal CardType As String, ByVal DEPT As String, ByVal _DEPARTMENT_NAME_ As String, ByVal TERMS As String, ByVal TERMS_DESCRIPTION As String, ByVal _AMOUNT As String, ByVal DisCount As String, ByVal TOTAL_AMOUNT As String) As GETReceiptPrintDetailXRRow
            Dim rowGETReceiptPrintDetailXRRow As GETReceiptPrintDetailXRRow = CType(Me.NewRow,GETReceiptPrintDetailXRRow)
            Dim columnValuesArray() As Object = New Object() {TicketID, BillingDate, BillingTime, CoopName, CoopAddr1, CoopAddr2, Driver, CustomerName, CustomerAddr1, CustomerCityStZip, DetailLine, TicketComment, payType, CardType, DEPT, _DEPARTMENT_NAME_, TERMS, TERMS_DESCRIPTION, _AMOUNT, DisCount, TOTAL_AMOUNT}
            rowGETReceiptPrintDetailXRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGETReceiptPrintDetailXRRow)
            Return rowGETReceiptPrintDetailXRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GETReceiptPrintDetailXRDataTable = CType(MyBase.Clone,GETReceiptPrintDetailXRDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GETReceiptPrintDetailXRDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTicketID = MyBase.Columns("TicketID")
            Me.columnBillingDate = MyBase.Columns("BillingDate")
            Me.columnBillingTime = MyBase.Columns("BillingTime")
            Me.columnCoopName = MyBase.Columns("CoopName")
            Me.columnCoopAddr1 = MyBase.Columns("CoopAddr1")
            Me.columnCoopAddr2 = MyBase.Columns("CoopAddr2")
            Me.columnDriver = MyBase.Columns("Driver")
            Me.columnCustomerName = MyBase.Columns("CustomerName")
            Me.columnCustomerAddr1 = MyBase.Columns("CustomerAddr1")
            Me.columnCustomerCityStZip = MyBase.Columns("CustomerCityStZip")
            Me.columnDetailLine = MyBase.Columns("DetailLine")
            Me.columnTicketComment = MyBase.Columns("TicketComment")
            Me.columnpayType = MyBase.Columns("payType")
            Me.columnCardType = MyBase.Columns("CardType")
            Me.columnDEPT = MyBase.Columns("DEPT")
            Me._columnDEPARTMENT_NAME_ = MyBase.Columns("DEPARTMENT NAME'")
            Me.columnTERMS = MyBase.Columns("TERMS")
            Me.columnTERMS_DESCRIPTION = MyBase.Columns("TERMS DESCRIPTION")
            Me.column_AMOUNT = MyBase.Columns(" AMOUNT")
            Me.columnDisCount = MyBase.Columns("DisCount")
            Me.columnTOTAL_AMOUNT = MyBase.Columns("TOTAL AMOUNT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTicketID = New Global.System.Data.DataColumn("TicketID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketID)
            Me.columnBillingDate = New Global.System.Data.DataColumn("BillingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingDate)
            Me.columnBillingTime = New Global.System.Data.DataColumn("BillingTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillingTime)
            Me.columnCoopName = New Global.System.Data.DataColumn("CoopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopName)
            Me.columnCoopAddr1 = New Global.System.Data.DataColumn("CoopAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopAddr1)
            Me.columnCoopAddr2 = New Global.System.Data.DataColumn("CoopAddr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoopAddr2)
            Me.columnDriver = New Global.System.Data.DataColumn("Driver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDriver)
            Me.columnCustomerName = New Global.System.Data.DataColumn("CustomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerName)
            Me.columnCustomerAddr1 = New Global.System.Data.DataColumn("CustomerAddr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerAddr1)
            Me.columnCustomerCityStZip = New Global.System.Data.DataColumn("CustomerCityStZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerCityStZip)
            Me.columnDetailLine = New Global.System.Data.DataColumn("DetailLine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetailLine)
            Me.columnTicketComment = New Global.System.Data.DataColumn("TicketComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicketComment)
            Me.columnpayType = New Global.System.Data.DataColumn("payType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayType)
            Me.columnCardType = New Global.System.Data.DataColumn("CardType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardType)
            Me.columnDEPT = New Global.System.Data.DataColumn("DEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT)
            Me._columnDEPARTMENT_NAME_ = New Global.System.Data.DataColumn("DEPARTMENT NAME'", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnDEPARTMENT_NAME_)
            Me.columnTERMS = New Global.System.Data.DataColumn("TERMS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTERMS)
            Me.columnTERMS_DESCRIPTION = New Global.System.Data.DataColumn("TERMS DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTERMS_DESCRIPTION)
            Me.column_AMOUNT = New Global.System.Data.DataColumn(" AMOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column_AMOUNT)
            Me.columnDisCount = New Global.System.Data.DataColumn("DisCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisCount)
            Me.columnTOTAL_AMOUNT = New Global.System.Data.DataColumn("TOTAL AMOUNT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL_AMOUNT)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGETReceiptPrintDetailXRRow() As GETReceiptPrintDetailXRRow
            Return CType(Me.NewRow,GETReceiptPrintDetailXRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GETReceiptPrintDetailXRRow(builder)
        End Function
    End Class
    
    Partial Public Class GETReceiptPrintDetailXRRow
        Inherits Global.System.Data.DataRow
        
        Private tableGETReceiptPrintDetailXR As GETReceiptPrintDetailXRDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGETReceiptPrintDetailXR = CType(Me.Table,GETReceiptPrintDetailXRDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.TicketIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketID' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.TicketIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.BillingDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingDate' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.BillingDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillingTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.BillingTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillingTime' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.BillingTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.CoopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopName' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.CoopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.CoopAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr1' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.CoopAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoopAddr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.CoopAddr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoopAddr2' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.CoopAddr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Driver() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.DriverColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driver' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.DriverColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerAddr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.CustomerAddr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerAddr1' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.CustomerAddr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomerCityStZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.CustomerCityStZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerCityStZip' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.CustomerCityStZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DetailLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.DetailLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DetailLine' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.DetailLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketComment() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.TicketCommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TicketComment' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.TicketCommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property payType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.payTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payType' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.payTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CardType() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.CardTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardType' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.CardTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.DEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPT' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DEPARTMENT_NAME_() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR._DEPARTMENT_NAME_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPARTMENT NAME'' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR._DEPARTMENT_NAME_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TERMS() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.TERMSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TERMS' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.TERMSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TERMS_DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.TERMS_DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TERMS DESCRIPTION' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.TERMS_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _AMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR._AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ' AMOUNT' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR._AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisCount() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.DisCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisCount' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.DisCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL_AMOUNT() As String
            Get
                Try 
                    Return CType(Me(Me.tableGETReceiptPrintDetailXR.TOTAL_AMOUNTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL AMOUNT' in table 'GETReceiptPrintDetailXR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGETReceiptPrintDetailXR.TOTAL_AMOUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketIDNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.TicketIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketIDNull()
            Me(Me.tableGETReceiptPrintDetailXR.TicketIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingDateNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.BillingDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingDateNull()
            Me(Me.tableGETReceiptPrintDetailXR.BillingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillingTimeNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.BillingTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillingTimeNull()
            Me(Me.tableGETReceiptPrintDetailXR.BillingTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopNameNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CoopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopNameNull()
            Me(Me.tableGETReceiptPrintDetailXR.CoopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CoopAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr1Null()
            Me(Me.tableGETReceiptPrintDetailXR.CoopAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoopAddr2Null() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CoopAddr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoopAddr2Null()
            Me(Me.tableGETReceiptPrintDetailXR.CoopAddr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDriverNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.DriverColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDriverNull()
            Me(Me.tableGETReceiptPrintDetailXR.DriverColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerNameNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CustomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerNameNull()
            Me(Me.tableGETReceiptPrintDetailXR.CustomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerAddr1Null() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CustomerAddr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerAddr1Null()
            Me(Me.tableGETReceiptPrintDetailXR.CustomerAddr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomerCityStZipNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CustomerCityStZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomerCityStZipNull()
            Me(Me.tableGETReceiptPrintDetailXR.CustomerCityStZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDetailLineNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.DetailLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDetailLineNull()
            Me(Me.tableGETReceiptPrintDetailXR.DetailLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketCommentNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.TicketCommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketCommentNull()
            Me(Me.tableGETReceiptPrintDetailXR.TicketCommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspayTypeNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.payTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpayTypeNull()
            Me(Me.tableGETReceiptPrintDetailXR.payTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCardTypeNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.CardTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCardTypeNull()
            Me(Me.tableGETReceiptPrintDetailXR.CardTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPTNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.DEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPTNull()
            Me(Me.tableGETReceiptPrintDetailXR.DEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DEPARTMENT_NAME_Null() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR._DEPARTMENT_NAME_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DEPARTMENT_NAME_Null()
            Me(Me.tableGETReceiptPrintDetailXR._DEPARTMENT_NAME_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTERMSNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.TERMSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTERMSNull()
            Me(Me.tableGETReceiptPrintDetailXR.TERMSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTERMS_DESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.TERMS_DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTERMS_DESCRIPTIONNull()
            Me(Me.tableGETReceiptPrintDetailXR.TERMS_DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR._AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AMOUNTNull()
            Me(Me.tableGETReceiptPrintDetailXR._AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisCountNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.DisCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisCountNull()
            Me(Me.tableGETReceiptPrintDetailXR.DisCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTAL_AMOUNTNull() As Boolean
            Return Me.IsNull(Me.tableGETReceiptPrintDetailXR.TOTAL_AMOUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTAL_AMOUNTNull()
            Me(Me.tableGETReceiptPrintDetailXR.TOTAL_AMOUNTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class GETReceiptPrintDetailXRRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GETReceiptPrintDetailXRRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GETReceiptPrintDetailXRRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GETReceiptPrintDetailXRRow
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
