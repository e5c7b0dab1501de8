<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PerformVehicleInspectionReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ET2000TSDataSet21 = New Energy_Trac.ET2000TSDataSet2()
        Me.GetVehicleInspectionDataTableAdapter = New Energy_Trac.ET2000TSDataSet2TableAdapters.GetVehicleInspectionDataTableAdapter()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrCheckBox38 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox37 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox36 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox35 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox34 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox33 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox32 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox31 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox30 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox29 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox28 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox27 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox26 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox25 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox24 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox23 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox22 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox21 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox20 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox19 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox18 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox17 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox16 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox15 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox14 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox13 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox12 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox11 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox10 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox9 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox8 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox7 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox6 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox5 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox4 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox3 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox2 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.XrCheckBox1 = New DevExpress.XtraReports.UI.XRCheckBox()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPictureBox3 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me.ET2000TSDataSet21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.XrLine2, Me.XrLabel14, Me.XrLabel1})
        Me.TopMargin.HeightF = 201.2083!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel7
        '
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(1.000937!, 65.79334!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(387.5!, 23.0!)
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0001589457!, 191.7916!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(747.0839!, 8.416672!)
        '
        'XrLabel14
        '
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(575.2499!, 65.79336!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(179.7501!, 22.99998!)
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "XrLabel14"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(228.1249!, 122.2083!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(310.4166!, 23.0!)
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "DRIVER DAILY VEHICLE INSPECTION REPORT"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 67.37499!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ET2000TSDataSet21
        '
        Me.ET2000TSDataSet21.DataSetName = "ET2000TSDataSet2"
        Me.ET2000TSDataSet21.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetVehicleInspectionDataTableAdapter
        '
        Me.GetVehicleInspectionDataTableAdapter.ClearBeforeFill = True
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrCheckBox38, Me.XrCheckBox37, Me.XrCheckBox36, Me.XrCheckBox35, Me.XrCheckBox34, Me.XrCheckBox33, Me.XrCheckBox32, Me.XrCheckBox31, Me.XrCheckBox30, Me.XrCheckBox29, Me.XrCheckBox28, Me.XrCheckBox27, Me.XrCheckBox26, Me.XrCheckBox25, Me.XrCheckBox24, Me.XrCheckBox23, Me.XrCheckBox22, Me.XrCheckBox21, Me.XrCheckBox20, Me.XrCheckBox19, Me.XrCheckBox18, Me.XrCheckBox17, Me.XrCheckBox16, Me.XrCheckBox15, Me.XrCheckBox14, Me.XrCheckBox13, Me.XrCheckBox12, Me.XrCheckBox11, Me.XrCheckBox10, Me.XrCheckBox9, Me.XrCheckBox8, Me.XrCheckBox7, Me.XrCheckBox6, Me.XrCheckBox5, Me.XrCheckBox4, Me.XrCheckBox3, Me.XrCheckBox2, Me.XrCheckBox1})
        Me.ReportHeader.HeightF = 231.25!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrCheckBox38
        '
        Me.XrCheckBox38.LocationFloat = New DevExpress.Utils.PointFloat(415.625!, 160.9999!)
        Me.XrCheckBox38.Name = "XrCheckBox38"
        Me.XrCheckBox38.SizeF = New System.Drawing.SizeF(141.667!, 23.0!)
        Me.XrCheckBox38.Text = "Safety Equipment"
        '
        'XrCheckBox37
        '
        Me.XrCheckBox37.LocationFloat = New DevExpress.Utils.PointFloat(10.00003!, 137.9999!)
        Me.XrCheckBox37.Name = "XrCheckBox37"
        Me.XrCheckBox37.SizeF = New System.Drawing.SizeF(164.5833!, 23.0!)
        Me.XrCheckBox37.Text = "Coolant Leak"
        '
        'XrCheckBox36
        '
        Me.XrCheckBox36.LocationFloat = New DevExpress.Utils.PointFloat(590.8341!, 184.0!)
        Me.XrCheckBox36.Name = "XrCheckBox36"
        Me.XrCheckBox36.SizeF = New System.Drawing.SizeF(156.2499!, 23.0!)
        Me.XrCheckBox36.Text = "Windshield Wipers"
        '
        'XrCheckBox35
        '
        Me.XrCheckBox35.LocationFloat = New DevExpress.Utils.PointFloat(590.8341!, 161.0!)
        Me.XrCheckBox35.Name = "XrCheckBox35"
        Me.XrCheckBox35.SizeF = New System.Drawing.SizeF(156.2499!, 23.0!)
        Me.XrCheckBox35.Text = "Windows"
        '
        'XrCheckBox34
        '
        Me.XrCheckBox34.LocationFloat = New DevExpress.Utils.PointFloat(590.834!, 138.0!)
        Me.XrCheckBox34.Name = "XrCheckBox34"
        Me.XrCheckBox34.SizeF = New System.Drawing.SizeF(156.2499!, 23.0!)
        Me.XrCheckBox34.Text = "Wheels / Rims / Lugs"
        '
        'XrCheckBox33
        '
        Me.XrCheckBox33.LocationFloat = New DevExpress.Utils.PointFloat(590.8339!, 115.0!)
        Me.XrCheckBox33.Name = "XrCheckBox33"
        Me.XrCheckBox33.SizeF = New System.Drawing.SizeF(156.2499!, 23.0!)
        Me.XrCheckBox33.Text = "Unloading Hoses / Pumps"
        '
        'XrCheckBox32
        '
        Me.XrCheckBox32.LocationFloat = New DevExpress.Utils.PointFloat(590.834!, 91.99998!)
        Me.XrCheckBox32.Name = "XrCheckBox32"
        Me.XrCheckBox32.SizeF = New System.Drawing.SizeF(156.2499!, 23.00001!)
        Me.XrCheckBox32.Text = "Transmission"
        '
        'XrCheckBox31
        '
        Me.XrCheckBox31.LocationFloat = New DevExpress.Utils.PointFloat(590.834!, 68.99999!)
        Me.XrCheckBox31.Name = "XrCheckBox31"
        Me.XrCheckBox31.SizeF = New System.Drawing.SizeF(156.25!, 23.0!)
        Me.XrCheckBox31.Text = "Tires"
        '
        'XrCheckBox30
        '
        Me.XrCheckBox30.LocationFloat = New DevExpress.Utils.PointFloat(590.8339!, 46.0!)
        Me.XrCheckBox30.Name = "XrCheckBox30"
        Me.XrCheckBox30.SizeF = New System.Drawing.SizeF(156.25!, 23.0!)
        Me.XrCheckBox30.Text = "Tanks"
        '
        'XrCheckBox29
        '
        Me.XrCheckBox29.LocationFloat = New DevExpress.Utils.PointFloat(590.8339!, 22.99999!)
        Me.XrCheckBox29.Name = "XrCheckBox29"
        Me.XrCheckBox29.SizeF = New System.Drawing.SizeF(156.25!, 23.0!)
        Me.XrCheckBox29.Text = "Tachograph"
        '
        'XrCheckBox28
        '
        Me.XrCheckBox28.LocationFloat = New DevExpress.Utils.PointFloat(590.8339!, 0.0!)
        Me.XrCheckBox28.Name = "XrCheckBox28"
        Me.XrCheckBox28.SizeF = New System.Drawing.SizeF(156.25!, 23.0!)
        Me.XrCheckBox28.Text = "Steering"
        '
        'XrCheckBox27
        '
        Me.XrCheckBox27.LocationFloat = New DevExpress.Utils.PointFloat(415.625!, 183.9999!)
        Me.XrCheckBox27.Name = "XrCheckBox27"
        Me.XrCheckBox27.SizeF = New System.Drawing.SizeF(141.667!, 23.0!)
        Me.XrCheckBox27.Text = "Springs"
        '
        'XrCheckBox26
        '
        Me.XrCheckBox26.LocationFloat = New DevExpress.Utils.PointFloat(200.6252!, 206.9999!)
        Me.XrCheckBox26.Name = "XrCheckBox26"
        Me.XrCheckBox26.SizeF = New System.Drawing.SizeF(123.9583!, 23.0!)
        Me.XrCheckBox26.Text = "No Defects"
        '
        'XrCheckBox25
        '
        Me.XrCheckBox25.LocationFloat = New DevExpress.Utils.PointFloat(200.625!, 22.99999!)
        Me.XrCheckBox25.Name = "XrCheckBox25"
        Me.XrCheckBox25.SizeF = New System.Drawing.SizeF(164.5833!, 22.99994!)
        Me.XrCheckBox25.Text = "Fire Extinguisher"
        '
        'XrCheckBox24
        '
        Me.XrCheckBox24.LocationFloat = New DevExpress.Utils.PointFloat(415.6252!, 115.0!)
        Me.XrCheckBox24.Name = "XrCheckBox24"
        Me.XrCheckBox24.SizeF = New System.Drawing.SizeF(123.9583!, 23.0!)
        Me.XrCheckBox24.Text = "Radiator "
        '
        'XrCheckBox23
        '
        Me.XrCheckBox23.LocationFloat = New DevExpress.Utils.PointFloat(415.625!, 91.99995!)
        Me.XrCheckBox23.Name = "XrCheckBox23"
        Me.XrCheckBox23.SizeF = New System.Drawing.SizeF(123.9586!, 23.0!)
        Me.XrCheckBox23.Text = "Placards "
        '
        'XrCheckBox22
        '
        Me.XrCheckBox22.LocationFloat = New DevExpress.Utils.PointFloat(415.625!, 68.99992!)
        Me.XrCheckBox22.Name = "XrCheckBox22"
        Me.XrCheckBox22.SizeF = New System.Drawing.SizeF(123.9586!, 23.0!)
        Me.XrCheckBox22.Text = "Oil Pressure "
        '
        'XrCheckBox21
        '
        Me.XrCheckBox21.LocationFloat = New DevExpress.Utils.PointFloat(415.625!, 22.99992!)
        Me.XrCheckBox21.Name = "XrCheckBox21"
        Me.XrCheckBox21.SizeF = New System.Drawing.SizeF(123.9585!, 23.0!)
        Me.XrCheckBox21.Text = "Mud Flaps"
        '
        'XrCheckBox20
        '
        Me.XrCheckBox20.LocationFloat = New DevExpress.Utils.PointFloat(415.625!, 0.0!)
        Me.XrCheckBox20.Name = "XrCheckBox20"
        Me.XrCheckBox20.SizeF = New System.Drawing.SizeF(123.9583!, 23.0!)
        Me.XrCheckBox20.Text = "Mirrors"
        '
        'XrCheckBox19
        '
        Me.XrCheckBox19.LocationFloat = New DevExpress.Utils.PointFloat(200.625!, 114.9999!)
        Me.XrCheckBox19.Name = "XrCheckBox19"
        Me.XrCheckBox19.SizeF = New System.Drawing.SizeF(123.9583!, 23.00001!)
        Me.XrCheckBox19.Text = "Gauges"
        '
        'XrCheckBox18
        '
        Me.XrCheckBox18.LocationFloat = New DevExpress.Utils.PointFloat(200.6251!, 183.9999!)
        Me.XrCheckBox18.Name = "XrCheckBox18"
        Me.XrCheckBox18.SizeF = New System.Drawing.SizeF(123.9584!, 23.0!)
        Me.XrCheckBox18.Text = "Lights / Reflectors "
        '
        'XrCheckBox17
        '
        Me.XrCheckBox17.LocationFloat = New DevExpress.Utils.PointFloat(200.625!, 160.9999!)
        Me.XrCheckBox17.Name = "XrCheckBox17"
        Me.XrCheckBox17.SizeF = New System.Drawing.SizeF(123.9585!, 23.0!)
        Me.XrCheckBox17.Text = "Horn"
        '
        'XrCheckBox16
        '
        Me.XrCheckBox16.LocationFloat = New DevExpress.Utils.PointFloat(200.625!, 137.9999!)
        Me.XrCheckBox16.Name = "XrCheckBox16"
        Me.XrCheckBox16.SizeF = New System.Drawing.SizeF(123.9584!, 23.0!)
        Me.XrCheckBox16.Text = "Heater / Defroster"
        '
        'XrCheckBox15
        '
        Me.XrCheckBox15.LocationFloat = New DevExpress.Utils.PointFloat(200.625!, 91.99995!)
        Me.XrCheckBox15.Name = "XrCheckBox15"
        Me.XrCheckBox15.SizeF = New System.Drawing.SizeF(123.9583!, 23.0!)
        Me.XrCheckBox15.Text = " Fuel Tanks"
        '
        'XrCheckBox14
        '
        Me.XrCheckBox14.LocationFloat = New DevExpress.Utils.PointFloat(200.625!, 46.0!)
        Me.XrCheckBox14.Name = "XrCheckBox14"
        Me.XrCheckBox14.SizeF = New System.Drawing.SizeF(123.9583!, 23.0!)
        Me.XrCheckBox14.Text = "Front Axle  "
        '
        'XrCheckBox13
        '
        Me.XrCheckBox13.LocationFloat = New DevExpress.Utils.PointFloat(9.999967!, 206.9999!)
        Me.XrCheckBox13.Name = "XrCheckBox13"
        Me.XrCheckBox13.SizeF = New System.Drawing.SizeF(164.5833!, 23.0!)
        Me.XrCheckBox13.Text = "Other"
        '
        'XrCheckBox12
        '
        Me.XrCheckBox12.LocationFloat = New DevExpress.Utils.PointFloat(415.625!, 138.0!)
        Me.XrCheckBox12.Name = "XrCheckBox12"
        Me.XrCheckBox12.SizeF = New System.Drawing.SizeF(141.667!, 22.99994!)
        Me.XrCheckBox12.Text = "Rear End / Axle Studs "
        '
        'XrCheckBox11
        '
        Me.XrCheckBox11.LocationFloat = New DevExpress.Utils.PointFloat(415.625!, 46.0!)
        Me.XrCheckBox11.Name = "XrCheckBox11"
        Me.XrCheckBox11.SizeF = New System.Drawing.SizeF(122.9166!, 23.0!)
        Me.XrCheckBox11.Text = "Oil Leak"
        '
        'XrCheckBox10
        '
        Me.XrCheckBox10.LocationFloat = New DevExpress.Utils.PointFloat(200.625!, 68.99992!)
        Me.XrCheckBox10.Name = "XrCheckBox10"
        Me.XrCheckBox10.SizeF = New System.Drawing.SizeF(164.5833!, 23.0!)
        Me.XrCheckBox10.Text = "Fuel Leak "
        '
        'XrCheckBox9
        '
        Me.XrCheckBox9.LocationFloat = New DevExpress.Utils.PointFloat(200.625!, 0.0!)
        Me.XrCheckBox9.Name = "XrCheckBox9"
        Me.XrCheckBox9.SizeF = New System.Drawing.SizeF(164.5833!, 23.0!)
        Me.XrCheckBox9.Text = "Exhaust"
        '
        'XrCheckBox8
        '
        Me.XrCheckBox8.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 183.9999!)
        Me.XrCheckBox8.Name = "XrCheckBox8"
        Me.XrCheckBox8.SizeF = New System.Drawing.SizeF(164.5833!, 23.0!)
        Me.XrCheckBox8.Text = " Engine"
        '
        'XrCheckBox7
        '
        Me.XrCheckBox7.LocationFloat = New DevExpress.Utils.PointFloat(10.00003!, 160.9999!)
        Me.XrCheckBox7.Name = "XrCheckBox7"
        Me.XrCheckBox7.SizeF = New System.Drawing.SizeF(164.5833!, 23.0!)
        Me.XrCheckBox7.Text = "Drive Line"
        '
        'XrCheckBox6
        '
        Me.XrCheckBox6.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 114.9999!)
        Me.XrCheckBox6.Name = "XrCheckBox6"
        Me.XrCheckBox6.SizeF = New System.Drawing.SizeF(164.5833!, 23.00001!)
        Me.XrCheckBox6.Text = "Clutch"
        '
        'XrCheckBox5
        '
        Me.XrCheckBox5.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 91.99995!)
        Me.XrCheckBox5.Name = "XrCheckBox5"
        Me.XrCheckBox5.SizeF = New System.Drawing.SizeF(164.5833!, 23.0!)
        Me.XrCheckBox5.Text = "Brakes"
        '
        'XrCheckBox4
        '
        Me.XrCheckBox4.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 68.99995!)
        Me.XrCheckBox4.Name = "XrCheckBox4"
        Me.XrCheckBox4.SizeF = New System.Drawing.SizeF(164.5833!, 23.0!)
        Me.XrCheckBox4.Text = "Brake Accessories"
        '
        'XrCheckBox3
        '
        Me.XrCheckBox3.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 45.99997!)
        Me.XrCheckBox3.Name = "XrCheckBox3"
        Me.XrCheckBox3.SizeF = New System.Drawing.SizeF(164.5833!, 23.0!)
        Me.XrCheckBox3.Text = " Body / Cab / Doors "
        '
        'XrCheckBox2
        '
        Me.XrCheckBox2.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 22.99999!)
        Me.XrCheckBox2.Name = "XrCheckBox2"
        Me.XrCheckBox2.SizeF = New System.Drawing.SizeF(164.5833!, 23.0!)
        Me.XrCheckBox2.Text = "Battery & Connections "
        '
        'XrCheckBox1
        '
        Me.XrCheckBox1.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 0.0!)
        Me.XrCheckBox1.Name = "XrCheckBox1"
        Me.XrCheckBox1.SizeF = New System.Drawing.SizeF(164.5833!, 23.0!)
        Me.XrCheckBox1.Text = "Air Compressor & Lines"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine3, Me.XrLabel21, Me.XrLabel20, Me.XrPictureBox3, Me.XrLabel19, Me.XrLabel18, Me.XrLabel17, Me.XrLabel16, Me.XrLine1, Me.XrLabel13, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel4, Me.XrLabel6, Me.XrLabel5, Me.XrLabel3, Me.XrLabel2})
        Me.ReportFooter.HeightF = 527.0835!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(96.87495!, 176.5834!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(316.6667!, 2.0!)
        '
        'XrLabel21
        '
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(96.87503!, 178.5835!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(212.5001!, 23.0!)
        '
        'XrLabel20
        '
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(1.000659!, 155.5835!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(95.87439!, 23.0!)
        Me.XrLabel20.Text = "Driver Signature:  "
        '
        'XrPictureBox3
        '
        Me.XrPictureBox3.LocationFloat = New DevExpress.Utils.PointFloat(96.87505!, 53.9999!)
        Me.XrPictureBox3.Name = "XrPictureBox3"
        Me.XrPictureBox3.SizeF = New System.Drawing.SizeF(318.7499!, 122.5835!)
        Me.XrPictureBox3.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'XrLabel19
        '
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(1.000611!, 424.0417!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(743.9994!, 23.0!)
        '
        'XrLabel18
        '
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(1.000937!, 247.5835!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(743.9993!, 16.6666!)
        '
        'XrLabel17
        '
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(1.000937!, 378.0417!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(743.9995!, 23.0!)
        '
        'XrLabel16
        '
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(1.000937!, 401.0417!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(743.9996!, 22.99998!)
        Me.XrLabel16.Text = "I certify that I have reviewed the above report and acknowledge that there is a c" & _
    "ertification that all repairs have been performed."
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(745.0!, 5.291667!)
        '
        'XrLabel13
        '
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 496.7917!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(682.9999!, 23.0!)
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "XrLabel13"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel12
        '
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(1.000937!, 473.7917!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(682.9999!, 23.0!)
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Driver Signature: _________________________________     Date: ___________________"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 334.2083!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(683.0001!, 25.08334!)
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Mechanic Signature: ______________________________     Date: ___________________"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(1.000937!, 224.5835!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(682.9999!, 23.0!)
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "XrLabel10"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1.000897!, 201.5835!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(682.9999!, 23.0!)
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1.000937!, 287.2502!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(682.9999!, 23.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "I certify that correction of the defects and deficiencies noted above is unnecess" & _
    "ary for the safe operation of the vehicle."
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(1.000937!, 264.2502!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(657.2917!, 23.00003!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "I certify that the defects and deficiencies noted above have been corrected."
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(415.625!, 155.5834!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(331.4588!, 23.0!)
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0001589457!, 10.00001!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(682.9999!, 23.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "The above items have been inspected and no defects or deficiencies have been disc" & _
    "overed or reported."
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.HeightF = 25.00001!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Format = "Page{0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(578.7499!, 2.000014!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(166.2501!, 23.0!)
        '
        'PerformVehicleInspectionReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.PageFooter})
        Me.DataAdapter = Me.GetVehicleInspectionDataTableAdapter
        Me.DataMember = "GetVehicleInspectionData"
        Me.DataSource = Me.ET2000TSDataSet21
        Me.Margins = New System.Drawing.Printing.Margins(39, 56, 201, 67)
        Me.ShowPreviewMarginLines = False
        Me.ShowPrintMarginsWarning = False
        Me.ShowPrintStatusDialog = False
        Me.Version = "10.2"
        CType(Me.ET2000TSDataSet21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ET2000TSDataSet21 As Energy_Trac.ET2000TSDataSet2
    Friend WithEvents GetVehicleInspectionDataTableAdapter As Energy_Trac.ET2000TSDataSet2TableAdapters.GetVehicleInspectionDataTableAdapter
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrCheckBox1 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox38 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox37 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox36 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox35 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox34 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox33 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox32 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox31 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox30 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox29 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox28 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox27 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox26 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox25 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox24 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox23 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox22 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox21 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox20 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox19 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox18 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox17 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox16 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox15 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox14 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox13 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox12 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox11 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox10 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox9 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox8 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox7 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox6 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox5 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox4 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox3 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents XrCheckBox2 As DevExpress.XtraReports.UI.XRCheckBox
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox3 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
End Class
