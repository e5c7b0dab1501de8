<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MeterStamp
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'Xtra reports overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.lblMeterType1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTruckNoandDriverNo1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSaleDateTime1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblItemDesc1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStartEndEndGallons1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTotalizerRegister1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblMeterType2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTruckNoandDriverNo2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSaleDateTime2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblItemDesc2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStartEndEndGallons2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTotalizerRegister2 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMeterType1, Me.lblTruckNoandDriverNo1, Me.lblSaleDateTime1, Me.lblItemDesc1, Me.lblStartEndEndGallons1, Me.lblTotalizerRegister1, Me.lblMeterType2, Me.lblTruckNoandDriverNo2, Me.lblSaleDateTime2, Me.lblItemDesc2, Me.lblStartEndEndGallons2, Me.lblTotalizerRegister2})
        Me.Detail.HeightF = 102.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblMeterType1
        '
        Me.lblMeterType1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MeterStampPrint.MeterType1")})
        Me.lblMeterType1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblMeterType1.Name = "lblMeterType1"
        Me.lblMeterType1.SizeF = New System.Drawing.SizeF(400.0!, 17.0!)
        '
        'lblTruckNoandDriverNo1
        '
        Me.lblTruckNoandDriverNo1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MeterStampPrint.TruckNoandDriverNo1")})
        Me.lblTruckNoandDriverNo1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 17.0!)
        Me.lblTruckNoandDriverNo1.Name = "lblTruckNoandDriverNo1"
        Me.lblTruckNoandDriverNo1.SizeF = New System.Drawing.SizeF(400.0!, 17.0!)
        '
        'lblSaleDateTime1
        '
        Me.lblSaleDateTime1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MeterStampPrint.SaleDateTime1")})
        Me.lblSaleDateTime1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 34.0!)
        Me.lblSaleDateTime1.Name = "lblSaleDateTime1"
        Me.lblSaleDateTime1.SizeF = New System.Drawing.SizeF(400.0!, 17.0!)
        '
        'lblItemDesc1
        '
        Me.lblItemDesc1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MeterStampPrint.ItemDesc1")})
        Me.lblItemDesc1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 51.0!)
        Me.lblItemDesc1.Name = "lblItemDesc1"
        Me.lblItemDesc1.SizeF = New System.Drawing.SizeF(400.0!, 17.0!)
        '
        'lblStartEndEndGallons1
        '
        Me.lblStartEndEndGallons1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MeterStampPrint.StartEndEndGallons1")})
        Me.lblStartEndEndGallons1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 68.0!)
        Me.lblStartEndEndGallons1.Name = "lblStartEndEndGallons1"
        Me.lblStartEndEndGallons1.SizeF = New System.Drawing.SizeF(400.0!, 17.0!)
        '
        'lblTotalizerRegister1
        '
        Me.lblTotalizerRegister1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MeterStampPrint.TotalizerRegister1")})
        Me.lblTotalizerRegister1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 85.0!)
        Me.lblTotalizerRegister1.Name = "lblTotalizerRegister1"
        Me.lblTotalizerRegister1.SizeF = New System.Drawing.SizeF(400.0!, 17.0!)
        '
        'lblMeterType2
        '
        Me.lblMeterType2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MeterStampPrint.MeterType2")})
        Me.lblMeterType2.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 0.0!)
        Me.lblMeterType2.Name = "lblMeterType2"
        Me.lblMeterType2.SizeF = New System.Drawing.SizeF(400.0!, 17.0!)
        '
        'lblTruckNoandDriverNo2
        '
        Me.lblTruckNoandDriverNo2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MeterStampPrint.TruckNoandDriverNo2")})
        Me.lblTruckNoandDriverNo2.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 17.0!)
        Me.lblTruckNoandDriverNo2.Name = "lblTruckNoandDriverNo2"
        Me.lblTruckNoandDriverNo2.SizeF = New System.Drawing.SizeF(400.0!, 17.0!)
        '
        'lblSaleDateTime2
        '
        Me.lblSaleDateTime2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MeterStampPrint.SaleDateTime2")})
        Me.lblSaleDateTime2.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 34.0!)
        Me.lblSaleDateTime2.Name = "lblSaleDateTime2"
        Me.lblSaleDateTime2.SizeF = New System.Drawing.SizeF(400.0!, 17.0!)
        '
        'lblItemDesc2
        '
        Me.lblItemDesc2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MeterStampPrint.ItemDesc2")})
        Me.lblItemDesc2.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 51.0!)
        Me.lblItemDesc2.Name = "lblItemDesc2"
        Me.lblItemDesc2.SizeF = New System.Drawing.SizeF(400.0!, 17.0!)
        '
        'lblStartEndEndGallons2
        '
        Me.lblStartEndEndGallons2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MeterStampPrint.StartEndEndGallons2")})
        Me.lblStartEndEndGallons2.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 68.0!)
        Me.lblStartEndEndGallons2.Name = "lblStartEndEndGallons2"
        Me.lblStartEndEndGallons2.SizeF = New System.Drawing.SizeF(400.0!, 17.0!)
        '
        'lblTotalizerRegister2
        '
        Me.lblTotalizerRegister2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "MeterStampPrint.TotalizerRegister2")})
        Me.lblTotalizerRegister2.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 85.0!)
        Me.lblTotalizerRegister2.Name = "lblTotalizerRegister2"
        Me.lblTotalizerRegister2.SizeF = New System.Drawing.SizeF(400.0!, 17.0!)
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'MeterStamp
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.DataMember = "MeterStampPrint"
        Me.Version = "10.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblMeterType1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTruckNoandDriverNo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaleDateTime1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblItemDesc1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStartEndEndGallons1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotalizerRegister1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMeterType2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTruckNoandDriverNo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSaleDateTime2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblItemDesc2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStartEndEndGallons2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotalizerRegister2 As DevExpress.XtraReports.UI.XRLabel
End Class
