<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewCustomerRouteReport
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
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelH0 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelD0 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelH1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelD1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelH2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelD2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelH3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelD3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelH4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelD4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelH5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelD5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelH6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelD6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelH7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelD7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelH8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelD8 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelD0, Me.XrLabelD1, Me.XrLabelD2, Me.XrLabelD3, Me.XrLabelD4, Me.XrLabelD5, Me.XrLabelD6, Me.XrLabelD7, Me.XrLabelD8})
        Me.Detail.HeightF = 17.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrLabelH0, Me.XrLabelH1, Me.XrLabelH2, Me.XrLabelH3, Me.XrLabelH4, Me.XrLabelH5, Me.XrLabelH6, Me.XrLabelH7, Me.XrLabelH8})
        Me.ReportHeader.HeightF = 50.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(650.0!, 25.0!)
        Me.XrLabel1.Text = "Customer Route Report"
        '
        'XrLabelH0
        '
        Me.XrLabelH0.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabelH0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 30.0!)
        Me.XrLabelH0.Name = "XrLabelH0"
        Me.XrLabelH0.SizeF = New System.Drawing.SizeF(60.0!, 17.0!)
        Me.XrLabelH0.Text = "Route"
        '
        'XrLabelD0
        '
        Me.XrLabelD0.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CustomerTankInfo.Route")})
        Me.XrLabelD0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabelD0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabelD0.Name = "XrLabelD0"
        Me.XrLabelD0.SizeF = New System.Drawing.SizeF(60.0!, 17.0!)
        '
        'XrLabelH1
        '
        Me.XrLabelH1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabelH1.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 30.0!)
        Me.XrLabelH1.Name = "XrLabelH1"
        Me.XrLabelH1.SizeF = New System.Drawing.SizeF(50.0!, 17.0!)
        Me.XrLabelH1.Text = "Stop"
        '
        'XrLabelD1
        '
        Me.XrLabelD1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CustomerTankInfo.Stop")})
        Me.XrLabelD1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabelD1.LocationFloat = New DevExpress.Utils.PointFloat(60.0!, 0.0!)
        Me.XrLabelD1.Name = "XrLabelD1"
        Me.XrLabelD1.SizeF = New System.Drawing.SizeF(50.0!, 17.0!)
        '
        'XrLabelH2
        '
        Me.XrLabelH2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabelH2.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 30.0!)
        Me.XrLabelH2.Name = "XrLabelH2"
        Me.XrLabelH2.SizeF = New System.Drawing.SizeF(80.0!, 17.0!)
        Me.XrLabelH2.Text = "Cust #"
        '
        'XrLabelD2
        '
        Me.XrLabelD2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CustomerTankInfo.Cust #")})
        Me.XrLabelD2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabelD2.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 0.0!)
        Me.XrLabelD2.Name = "XrLabelD2"
        Me.XrLabelD2.SizeF = New System.Drawing.SizeF(80.0!, 17.0!)
        '
        'XrLabelH3
        '
        Me.XrLabelH3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabelH3.LocationFloat = New DevExpress.Utils.PointFloat(190.0!, 30.0!)
        Me.XrLabelH3.Name = "XrLabelH3"
        Me.XrLabelH3.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.XrLabelH3.Text = "Name"
        '
        'XrLabelD3
        '
        Me.XrLabelD3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CustomerTankInfo.Name")})
        Me.XrLabelD3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabelD3.LocationFloat = New DevExpress.Utils.PointFloat(190.0!, 0.0!)
        Me.XrLabelD3.Name = "XrLabelD3"
        Me.XrLabelD3.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        '
        'XrLabelH4
        '
        Me.XrLabelH4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabelH4.LocationFloat = New DevExpress.Utils.PointFloat(340.0!, 30.0!)
        Me.XrLabelH4.Name = "XrLabelH4"
        Me.XrLabelH4.SizeF = New System.Drawing.SizeF(40.0!, 17.0!)
        Me.XrLabelH4.Text = "Tank"
        '
        'XrLabelD4
        '
        Me.XrLabelD4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CustomerTankInfo.Tank")})
        Me.XrLabelD4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabelD4.LocationFloat = New DevExpress.Utils.PointFloat(340.0!, 0.0!)
        Me.XrLabelD4.Name = "XrLabelD4"
        Me.XrLabelD4.SizeF = New System.Drawing.SizeF(40.0!, 17.0!)
        '
        'XrLabelH5
        '
        Me.XrLabelH5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabelH5.LocationFloat = New DevExpress.Utils.PointFloat(380.0!, 30.0!)
        Me.XrLabelH5.Name = "XrLabelH5"
        Me.XrLabelH5.SizeF = New System.Drawing.SizeF(60.0!, 17.0!)
        Me.XrLabelH5.Text = "Size"
        '
        'XrLabelD5
        '
        Me.XrLabelD5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CustomerTankInfo.Size")})
        Me.XrLabelD5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabelD5.LocationFloat = New DevExpress.Utils.PointFloat(380.0!, 0.0!)
        Me.XrLabelD5.Name = "XrLabelD5"
        Me.XrLabelD5.SizeF = New System.Drawing.SizeF(60.0!, 17.0!)
        '
        'XrLabelH6
        '
        Me.XrLabelH6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabelH6.LocationFloat = New DevExpress.Utils.PointFloat(440.0!, 30.0!)
        Me.XrLabelH6.Name = "XrLabelH6"
        Me.XrLabelH6.SizeF = New System.Drawing.SizeF(90.0!, 17.0!)
        Me.XrLabelH6.Text = "Product"
        '
        'XrLabelD6
        '
        Me.XrLabelD6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CustomerTankInfo.Product")})
        Me.XrLabelD6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabelD6.LocationFloat = New DevExpress.Utils.PointFloat(440.0!, 0.0!)
        Me.XrLabelD6.Name = "XrLabelD6"
        Me.XrLabelD6.SizeF = New System.Drawing.SizeF(90.0!, 17.0!)
        '
        'XrLabelH7
        '
        Me.XrLabelH7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabelH7.LocationFloat = New DevExpress.Utils.PointFloat(530.0!, 30.0!)
        Me.XrLabelH7.Name = "XrLabelH7"
        Me.XrLabelH7.SizeF = New System.Drawing.SizeF(60.0!, 17.0!)
        Me.XrLabelH7.Text = "Gallons"
        '
        'XrLabelD7
        '
        Me.XrLabelD7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CustomerTankInfo.Gallons")})
        Me.XrLabelD7.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabelD7.LocationFloat = New DevExpress.Utils.PointFloat(530.0!, 0.0!)
        Me.XrLabelD7.Name = "XrLabelD7"
        Me.XrLabelD7.SizeF = New System.Drawing.SizeF(60.0!, 17.0!)
        '
        'XrLabelH8
        '
        Me.XrLabelH8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabelH8.LocationFloat = New DevExpress.Utils.PointFloat(590.0!, 30.0!)
        Me.XrLabelH8.Name = "XrLabelH8"
        Me.XrLabelH8.SizeF = New System.Drawing.SizeF(70.0!, 17.0!)
        Me.XrLabelH8.Text = "Next Del"
        '
        'XrLabelD8
        '
        Me.XrLabelD8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "CustomerTankInfo.Next Del")})
        Me.XrLabelD8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrLabelD8.LocationFloat = New DevExpress.Utils.PointFloat(590.0!, 0.0!)
        Me.XrLabelD8.Name = "XrLabelD8"
        Me.XrLabelD8.SizeF = New System.Drawing.SizeF(70.0!, 17.0!)
        '
        'ViewCustomerRouteReport
        '
        Me.DataMember = "CustomerTankInfo"
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader})
        Me.Version = "10.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelH0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelD0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelH1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelD1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelH2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelD2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelH3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelD3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelH4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelD4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelH5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelD5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelH6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelD6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelH7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelD7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelH8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelD8 As DevExpress.XtraReports.UI.XRLabel
End Class
