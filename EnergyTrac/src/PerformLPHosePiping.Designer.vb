Partial Class PerformLPHosePiping
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrCheckBox18 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox17 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox16 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox15 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox14 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox13 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox12 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox11 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox10 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox9 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox8 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox7 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrCheckBox6 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox5 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrCheckBox4 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox3 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrCheckBox2 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox1 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrLabel51 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel45 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrCheckBox36 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox35 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox34 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox33 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox32 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox31 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox30 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox29 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox28 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox27 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox26 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox25 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox24 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox23 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox22 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox21 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox20 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox19 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrLabel42 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrLabel67 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrLabel66 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel65 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel64 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel63 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel61 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel62 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupFooter3 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel59 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel57 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrCheckBox44 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox43 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox42 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox41 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox40 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox39 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox38 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrCheckBox37 = New DevExpress.XtraReports.UI.XRCheckBox
        Me.XrLabel56 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel55 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel54 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel53 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel
        Me.ET2000TSDataSetDaily1 = New Energy_Trac.ET2000TSDataSetDaily
        Me.GetHosePipingInspectionDataTableAdapter = New Energy_Trac.ET2000TSDataSetDailyTableAdapters.GetHosePipingInspectionDataTableAdapter
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        CType(Me.ET2000TSDataSetDaily1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel8, Me.XrLabel13, Me.XrLabel9, Me.XrLabel11, Me.XrLabel10, Me.XrLabel12})
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel8
        '
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(47.91667!, 0.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(540.625!, 31.33334!)
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "XrLabel8"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel13
        '
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(632.5834!, 66.58331!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel13.Text = "XrLabel13"
        '
        'XrLabel9
        '
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(520.0834!, 43.58333!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(51.04166!, 23.0!)
        Me.XrLabel9.Text = "XrLabel9"
        '
        'XrLabel11
        '
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(520.0833!, 66.58331!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(51.04163!, 23.0!)
        Me.XrLabel11.Text = "XrLabel11"
        '
        'XrLabel10
        '
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(632.5834!, 43.58333!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrLabel10.Text = "XrLabel10"
        '
        'XrLabel12
        '
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(571.1249!, 66.58334!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(61.45831!, 23.0!)
        Me.XrLabel12.Text = "XrLabel12"
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 62.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 74.54166!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.HeightF = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel7
        '
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(506.6667!, 144.5!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(120.4166!, 23.0!)
        Me.XrLabel7.Text = "XrLabel7"
        '
        'XrLabel6
        '
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(2.083333!, 144.5!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(200.0!, 23.0!)
        Me.XrLabel6.Text = "XrLabel6"
        '
        'XrLabel5
        '
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(92.70834!, 103.2083!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(465.625!, 23.0!)
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "XrLabel5"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(118.7499!, 80.20834!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(411.4583!, 23.0!)
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "XrLabel4"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel32, Me.XrLabel31, Me.XrLabel30, Me.XrLabel29, Me.XrLabel28, Me.XrLabel27, Me.XrCheckBox18, Me.XrCheckBox17, Me.XrCheckBox16, Me.XrCheckBox15, Me.XrCheckBox14, Me.XrCheckBox13, Me.XrCheckBox12, Me.XrCheckBox11, Me.XrCheckBox10, Me.XrCheckBox9, Me.XrCheckBox8, Me.XrCheckBox7, Me.XrLabel26, Me.XrLabel25, Me.XrLabel24, Me.XrLabel23, Me.XrLabel22, Me.XrLabel21, Me.XrLabel20, Me.XrCheckBox6, Me.XrCheckBox5, Me.XrLabel19, Me.XrLabel18, Me.XrCheckBox4, Me.XrCheckBox3, Me.XrLabel17, Me.XrLabel16, Me.XrCheckBox2, Me.XrCheckBox1, Me.XrLabel15, Me.XrLabel14})
        Me.GroupFooter1.HeightF = 258.3334!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrLabel32
        '
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(632.5834!, 212.2083!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(150.0001!, 23.0!)
        '
        'XrLabel31
        '
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(632.5834!, 189.2083!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(150.0!, 23.0!)
        '
        'XrLabel30
        '
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(632.5833!, 166.2083!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(150.0001!, 23.0!)
        '
        'XrLabel29
        '
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(632.5833!, 143.2083!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(150.0001!, 23.0!)
        '
        'XrLabel28
        '
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(632.5834!, 120.2083!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(150.0!, 23.0!)
        '
        'XrLabel27
        '
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(632.5834!, 97.20831!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(150.0!, 23.00001!)
        '
        'XrCheckBox18
        '
        Me.XrCheckBox18.LocationFloat = New DevExpress.Utils.PointFloat(604.1666!, 212.2083!)
        Me.XrCheckBox18.Name = "XrCheckBox18"
        Me.XrCheckBox18.SizeF = New System.Drawing.SizeF(21.87503!, 23.0!)
        '
        'XrCheckBox17
        '
        Me.XrCheckBox17.LocationFloat = New DevExpress.Utils.PointFloat(537.5002!, 212.2083!)
        Me.XrCheckBox17.Name = "XrCheckBox17"
        Me.XrCheckBox17.SizeF = New System.Drawing.SizeF(20.83344!, 23.0!)
        '
        'XrCheckBox16
        '
        Me.XrCheckBox16.LocationFloat = New DevExpress.Utils.PointFloat(604.1666!, 189.2083!)
        Me.XrCheckBox16.Name = "XrCheckBox16"
        Me.XrCheckBox16.SizeF = New System.Drawing.SizeF(21.87497!, 23.0!)
        '
        'XrCheckBox15
        '
        Me.XrCheckBox15.LocationFloat = New DevExpress.Utils.PointFloat(537.5002!, 189.2083!)
        Me.XrCheckBox15.Name = "XrCheckBox15"
        Me.XrCheckBox15.SizeF = New System.Drawing.SizeF(20.8334!, 23.0!)
        '
        'XrCheckBox14
        '
        Me.XrCheckBox14.LocationFloat = New DevExpress.Utils.PointFloat(604.1666!, 166.2083!)
        Me.XrCheckBox14.Name = "XrCheckBox14"
        Me.XrCheckBox14.SizeF = New System.Drawing.SizeF(21.87497!, 23.0!)
        '
        'XrCheckBox13
        '
        Me.XrCheckBox13.LocationFloat = New DevExpress.Utils.PointFloat(537.5001!, 166.2083!)
        Me.XrCheckBox13.Name = "XrCheckBox13"
        Me.XrCheckBox13.SizeF = New System.Drawing.SizeF(20.83347!, 23.0!)
        '
        'XrCheckBox12
        '
        Me.XrCheckBox12.LocationFloat = New DevExpress.Utils.PointFloat(604.1667!, 143.2083!)
        Me.XrCheckBox12.Name = "XrCheckBox12"
        Me.XrCheckBox12.SizeF = New System.Drawing.SizeF(21.87497!, 23.0!)
        '
        'XrCheckBox11
        '
        Me.XrCheckBox11.LocationFloat = New DevExpress.Utils.PointFloat(537.4999!, 143.2083!)
        Me.XrCheckBox11.Name = "XrCheckBox11"
        Me.XrCheckBox11.SizeF = New System.Drawing.SizeF(20.8334!, 23.0!)
        '
        'XrCheckBox10
        '
        Me.XrCheckBox10.LocationFloat = New DevExpress.Utils.PointFloat(604.1666!, 120.2083!)
        Me.XrCheckBox10.Name = "XrCheckBox10"
        Me.XrCheckBox10.SizeF = New System.Drawing.SizeF(21.87497!, 23.0!)
        '
        'XrCheckBox9
        '
        Me.XrCheckBox9.LocationFloat = New DevExpress.Utils.PointFloat(537.5001!, 120.2083!)
        Me.XrCheckBox9.Name = "XrCheckBox9"
        Me.XrCheckBox9.SizeF = New System.Drawing.SizeF(20.8334!, 23.0!)
        '
        'XrCheckBox8
        '
        Me.XrCheckBox8.LocationFloat = New DevExpress.Utils.PointFloat(604.1666!, 97.20827!)
        Me.XrCheckBox8.Name = "XrCheckBox8"
        Me.XrCheckBox8.SizeF = New System.Drawing.SizeF(21.87503!, 23.00001!)
        '
        'XrCheckBox7
        '
        Me.XrCheckBox7.LocationFloat = New DevExpress.Utils.PointFloat(537.4999!, 97.20831!)
        Me.XrCheckBox7.Name = "XrCheckBox7"
        Me.XrCheckBox7.SizeF = New System.Drawing.SizeF(20.83347!, 23.00001!)
        '
        'XrLabel26
        '
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 212.2083!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(357.2917!, 23.0!)
        Me.XrLabel26.Text = "XrLabel26"
        '
        'XrLabel25
        '
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 189.2083!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(357.2917!, 23.0!)
        Me.XrLabel25.Text = "XrLabel25"
        '
        'XrLabel24
        '
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 166.2083!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(357.2917!, 23.0!)
        Me.XrLabel24.Text = "XrLabel24"
        '
        'XrLabel23
        '
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 143.2083!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(357.2917!, 23.0!)
        Me.XrLabel23.Text = "XrLabel23"
        '
        'XrLabel22
        '
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 120.2083!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(357.2917!, 23.0!)
        Me.XrLabel22.Text = "XrLabel22"
        '
        'XrLabel21
        '
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 97.20827!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(357.2917!, 23.00001!)
        Me.XrLabel21.Text = "XrLabel21"
        '
        'XrLabel20
        '
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(632.5834!, 74.20832!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(150.0!, 23.0!)
        '
        'XrCheckBox6
        '
        Me.XrCheckBox6.LocationFloat = New DevExpress.Utils.PointFloat(604.1667!, 74.20826!)
        Me.XrCheckBox6.Name = "XrCheckBox6"
        Me.XrCheckBox6.SizeF = New System.Drawing.SizeF(21.87497!, 23.0!)
        '
        'XrCheckBox5
        '
        Me.XrCheckBox5.LocationFloat = New DevExpress.Utils.PointFloat(537.5001!, 74.20832!)
        Me.XrCheckBox5.Name = "XrCheckBox5"
        Me.XrCheckBox5.SizeF = New System.Drawing.SizeF(20.83334!, 23.0!)
        '
        'XrLabel19
        '
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 74.20832!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(357.2917!, 23.0!)
        Me.XrLabel19.Text = "XrLabel19"
        '
        'XrLabel18
        '
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(632.5833!, 51.20834!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(150.0!, 23.0!)
        '
        'XrCheckBox4
        '
        Me.XrCheckBox4.LocationFloat = New DevExpress.Utils.PointFloat(604.1667!, 51.20834!)
        Me.XrCheckBox4.Name = "XrCheckBox4"
        Me.XrCheckBox4.SizeF = New System.Drawing.SizeF(21.87497!, 23.0!)
        '
        'XrCheckBox3
        '
        Me.XrCheckBox3.LocationFloat = New DevExpress.Utils.PointFloat(537.5001!, 51.20834!)
        Me.XrCheckBox3.Name = "XrCheckBox3"
        Me.XrCheckBox3.SizeF = New System.Drawing.SizeF(20.83344!, 23.0!)
        '
        'XrLabel17
        '
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 51.20834!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(357.2917!, 23.0!)
        Me.XrLabel17.Text = "XrLabel17"
        '
        'XrLabel16
        '
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(632.5834!, 22.99999!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(150.0!, 23.0!)
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrCheckBox2
        '
        Me.XrCheckBox2.LocationFloat = New DevExpress.Utils.PointFloat(604.1667!, 22.99999!)
        Me.XrCheckBox2.Name = "XrCheckBox2"
        Me.XrCheckBox2.SizeF = New System.Drawing.SizeF(21.87494!, 23.0!)
        '
        'XrCheckBox1
        '
        Me.XrCheckBox1.LocationFloat = New DevExpress.Utils.PointFloat(537.5001!, 22.99999!)
        Me.XrCheckBox1.Name = "XrCheckBox1"
        Me.XrCheckBox1.SizeF = New System.Drawing.SizeF(20.83331!, 23.0!)
        '
        'XrLabel15
        '
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00002!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(357.2917!, 28.20833!)
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "XrLabel15"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopJustify
        '
        'XrLabel14
        '
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(21.875!, 0.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(604.1666!, 23.0!)
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "XrLabel14"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel51, Me.XrLabel50, Me.XrLabel49, Me.XrLabel48, Me.XrLabel47, Me.XrLabel46, Me.XrLabel45, Me.XrLabel44, Me.XrLabel43, Me.XrCheckBox36, Me.XrCheckBox35, Me.XrCheckBox34, Me.XrCheckBox33, Me.XrCheckBox32, Me.XrCheckBox31, Me.XrCheckBox30, Me.XrCheckBox29, Me.XrCheckBox28, Me.XrCheckBox27, Me.XrCheckBox26, Me.XrCheckBox25, Me.XrCheckBox24, Me.XrCheckBox23, Me.XrCheckBox22, Me.XrCheckBox21, Me.XrCheckBox20, Me.XrCheckBox19, Me.XrLabel42, Me.XrLabel41, Me.XrLabel40, Me.XrLabel39, Me.XrLabel38, Me.XrLabel37, Me.XrLabel36, Me.XrLabel35, Me.XrLabel34, Me.XrLabel33})
        Me.GroupFooter2.HeightF = 415.625!
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'XrLabel51
        '
        Me.XrLabel51.LocationFloat = New DevExpress.Utils.PointFloat(632.5833!, 206.9997!)
        Me.XrLabel51.Name = "XrLabel51"
        Me.XrLabel51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel51.SizeF = New System.Drawing.SizeF(150.0!, 23.0!)
        '
        'XrLabel50
        '
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(632.5837!, 183.9998!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(150.0!, 23.0!)
        '
        'XrLabel49
        '
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(632.5833!, 160.9998!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(150.0!, 22.99998!)
        '
        'XrLabel48
        '
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(632.5833!, 137.9998!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(150.0!, 22.99998!)
        '
        'XrLabel47
        '
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(632.5837!, 114.9998!)
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(150.0!, 22.99999!)
        '
        'XrLabel46
        '
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(632.5837!, 91.99991!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(150.0!, 22.99999!)
        '
        'XrLabel45
        '
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(632.5833!, 68.99992!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(150.0!, 23.0!)
        '
        'XrLabel44
        '
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(632.5836!, 45.99991!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(150.0001!, 23.0!)
        '
        'XrLabel43
        '
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(632.5836!, 22.99995!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(150.0!, 23.0!)
        '
        'XrCheckBox36
        '
        Me.XrCheckBox36.LocationFloat = New DevExpress.Utils.PointFloat(604.1658!, 206.9996!)
        Me.XrCheckBox36.Name = "XrCheckBox36"
        Me.XrCheckBox36.SizeF = New System.Drawing.SizeF(21.87546!, 23.0!)
        '
        'XrCheckBox35
        '
        Me.XrCheckBox35.LocationFloat = New DevExpress.Utils.PointFloat(537.5003!, 206.9996!)
        Me.XrCheckBox35.Name = "XrCheckBox35"
        Me.XrCheckBox35.SizeF = New System.Drawing.SizeF(20.8335!, 23.0!)
        '
        'XrCheckBox34
        '
        Me.XrCheckBox34.LocationFloat = New DevExpress.Utils.PointFloat(604.1659!, 183.9997!)
        Me.XrCheckBox34.Name = "XrCheckBox34"
        Me.XrCheckBox34.SizeF = New System.Drawing.SizeF(21.87543!, 23.0!)
        '
        'XrCheckBox33
        '
        Me.XrCheckBox33.LocationFloat = New DevExpress.Utils.PointFloat(537.5001!, 183.9998!)
        Me.XrCheckBox33.Name = "XrCheckBox33"
        Me.XrCheckBox33.SizeF = New System.Drawing.SizeF(20.83337!, 23.0!)
        '
        'XrCheckBox32
        '
        Me.XrCheckBox32.LocationFloat = New DevExpress.Utils.PointFloat(604.166!, 160.9997!)
        Me.XrCheckBox32.Name = "XrCheckBox32"
        Me.XrCheckBox32.SizeF = New System.Drawing.SizeF(21.8754!, 23.0!)
        '
        'XrCheckBox31
        '
        Me.XrCheckBox31.LocationFloat = New DevExpress.Utils.PointFloat(537.5004!, 160.9998!)
        Me.XrCheckBox31.Name = "XrCheckBox31"
        Me.XrCheckBox31.SizeF = New System.Drawing.SizeF(20.8334!, 23.0!)
        '
        'XrCheckBox30
        '
        Me.XrCheckBox30.LocationFloat = New DevExpress.Utils.PointFloat(604.166!, 137.9997!)
        Me.XrCheckBox30.Name = "XrCheckBox30"
        Me.XrCheckBox30.SizeF = New System.Drawing.SizeF(21.87534!, 23.0!)
        '
        'XrCheckBox29
        '
        Me.XrCheckBox29.LocationFloat = New DevExpress.Utils.PointFloat(537.5002!, 137.9998!)
        Me.XrCheckBox29.Name = "XrCheckBox29"
        Me.XrCheckBox29.SizeF = New System.Drawing.SizeF(20.8335!, 23.0!)
        '
        'XrCheckBox28
        '
        Me.XrCheckBox28.LocationFloat = New DevExpress.Utils.PointFloat(604.1662!, 114.9997!)
        Me.XrCheckBox28.Name = "XrCheckBox28"
        Me.XrCheckBox28.SizeF = New System.Drawing.SizeF(21.87527!, 23.0!)
        '
        'XrCheckBox27
        '
        Me.XrCheckBox27.LocationFloat = New DevExpress.Utils.PointFloat(537.4997!, 114.9998!)
        Me.XrCheckBox27.Name = "XrCheckBox27"
        Me.XrCheckBox27.SizeF = New System.Drawing.SizeF(20.8335!, 23.0!)
        '
        'XrCheckBox26
        '
        Me.XrCheckBox26.LocationFloat = New DevExpress.Utils.PointFloat(604.1663!, 91.99976!)
        Me.XrCheckBox26.Name = "XrCheckBox26"
        Me.XrCheckBox26.SizeF = New System.Drawing.SizeF(21.87524!, 23.0!)
        '
        'XrCheckBox25
        '
        Me.XrCheckBox25.LocationFloat = New DevExpress.Utils.PointFloat(537.4998!, 91.99982!)
        Me.XrCheckBox25.Name = "XrCheckBox25"
        Me.XrCheckBox25.SizeF = New System.Drawing.SizeF(20.83334!, 23.0!)
        '
        'XrCheckBox24
        '
        Me.XrCheckBox24.LocationFloat = New DevExpress.Utils.PointFloat(604.1664!, 68.99983!)
        Me.XrCheckBox24.Name = "XrCheckBox24"
        Me.XrCheckBox24.SizeF = New System.Drawing.SizeF(21.87521!, 23.0!)
        '
        'XrCheckBox23
        '
        Me.XrCheckBox23.LocationFloat = New DevExpress.Utils.PointFloat(537.4998!, 68.99986!)
        Me.XrCheckBox23.Name = "XrCheckBox23"
        Me.XrCheckBox23.SizeF = New System.Drawing.SizeF(20.8334!, 23.0!)
        '
        'XrCheckBox22
        '
        Me.XrCheckBox22.LocationFloat = New DevExpress.Utils.PointFloat(604.1665!, 45.99988!)
        Me.XrCheckBox22.Name = "XrCheckBox22"
        Me.XrCheckBox22.SizeF = New System.Drawing.SizeF(21.87515!, 23.0!)
        '
        'XrCheckBox21
        '
        Me.XrCheckBox21.LocationFloat = New DevExpress.Utils.PointFloat(537.4998!, 45.99991!)
        Me.XrCheckBox21.Name = "XrCheckBox21"
        Me.XrCheckBox21.SizeF = New System.Drawing.SizeF(20.83344!, 23.0!)
        '
        'XrCheckBox20
        '
        Me.XrCheckBox20.LocationFloat = New DevExpress.Utils.PointFloat(604.1667!, 22.99995!)
        Me.XrCheckBox20.Name = "XrCheckBox20"
        Me.XrCheckBox20.SizeF = New System.Drawing.SizeF(21.87509!, 23.0!)
        '
        'XrCheckBox19
        '
        Me.XrCheckBox19.LocationFloat = New DevExpress.Utils.PointFloat(537.4998!, 22.99999!)
        Me.XrCheckBox19.Name = "XrCheckBox19"
        Me.XrCheckBox19.SizeF = New System.Drawing.SizeF(20.83344!, 23.0!)
        '
        'XrLabel42
        '
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 206.9997!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(357.2917!, 22.99998!)
        Me.XrLabel42.Text = "XrLabel42"
        '
        'XrLabel41
        '
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 183.9998!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(357.2917!, 22.99998!)
        Me.XrLabel41.Text = "XrLabel41"
        '
        'XrLabel40
        '
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 160.9998!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(357.2916!, 23.0!)
        Me.XrLabel40.Text = "XrLabel40"
        '
        'XrLabel39
        '
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 137.9998!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(357.2917!, 23.0!)
        Me.XrLabel39.Text = "XrLabel39"
        '
        'XrLabel38
        '
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 114.9998!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(357.2916!, 23.0!)
        Me.XrLabel38.Text = "XrLabel38"
        '
        'XrLabel37
        '
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 91.99982!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(357.2916!, 23.0!)
        Me.XrLabel37.Text = "XrLabel37"
        '
        'XrLabel36
        '
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 68.99986!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(357.2916!, 23.0!)
        Me.XrLabel36.Text = "XrLabel36"
        '
        'XrLabel35
        '
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.99991!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(357.2917!, 23.0!)
        Me.XrLabel35.Text = "XrLabel35"
        '
        'XrLabel34
        '
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 22.99995!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(357.2917!, 23.0!)
        Me.XrLabel34.Text = "XrLabel34"
        '
        'XrLabel33
        '
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(47.91667!, 0.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(551.0416!, 23.0!)
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "XrLabel33"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel67, Me.XrLine1, Me.XrPictureBox1, Me.XrLabel66, Me.XrLabel65, Me.XrLabel64, Me.XrLabel63, Me.XrLabel61, Me.XrLabel62})
        Me.ReportFooter.HeightF = 297.9167!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel67
        '
        Me.XrLabel67.LocationFloat = New DevExpress.Utils.PointFloat(264.5834!, 85.58324!)
        Me.XrLabel67.Name = "XrLabel67"
        Me.XrLabel67.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel67.SizeF = New System.Drawing.SizeF(323.9583!, 22.99999!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(264.5834!, 108.5832!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(323.9583!, 2.08342!)
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(245.8333!, 110.6667!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(269.7916!, 97.49997!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'XrLabel66
        '
        Me.XrLabel66.LocationFloat = New DevExpress.Utils.PointFloat(277.0834!, 245.7499!)
        Me.XrLabel66.Name = "XrLabel66"
        Me.XrLabel66.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel66.SizeF = New System.Drawing.SizeF(515.9166!, 22.99998!)
        Me.XrLabel66.Text = "XrLabel66"
        '
        'XrLabel65
        '
        Me.XrLabel65.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 245.7499!)
        Me.XrLabel65.Name = "XrLabel65"
        Me.XrLabel65.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel65.SizeF = New System.Drawing.SizeF(253.125!, 23.0!)
        Me.XrLabel65.Text = "XrLabel65"
        '
        'XrLabel64
        '
        Me.XrLabel64.LocationFloat = New DevExpress.Utils.PointFloat(2.083333!, 208.1666!)
        Me.XrLabel64.Name = "XrLabel64"
        Me.XrLabel64.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel64.SizeF = New System.Drawing.SizeF(639.9999!, 23.00001!)
        Me.XrLabel64.Text = "Signature of Person Performing Inspection: ________________________________________" & _
            ""
        '
        'XrLabel63
        '
        Me.XrLabel63.LocationFloat = New DevExpress.Utils.PointFloat(1.041698!, 87.66657!)
        Me.XrLabel63.Name = "XrLabel63"
        Me.XrLabel63.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel63.SizeF = New System.Drawing.SizeF(263.5417!, 23.0!)
        Me.XrLabel63.Text = "Name of Person Performing Inspection (Print): "
        '
        'XrLabel61
        '
        Me.XrLabel61.LocationFloat = New DevExpress.Utils.PointFloat(1.041762!, 50.0!)
        Me.XrLabel61.Name = "XrLabel61"
        Me.XrLabel61.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel61.SizeF = New System.Drawing.SizeF(313.5417!, 22.99998!)
        Me.XrLabel61.Text = "XrLabel61"
        '
        'XrLabel62
        '
        Me.XrLabel62.LocationFloat = New DevExpress.Utils.PointFloat(314.5834!, 50.0!)
        Me.XrLabel62.Name = "XrLabel62"
        Me.XrLabel62.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel62.SizeF = New System.Drawing.SizeF(336.4583!, 22.99998!)
        Me.XrLabel62.Text = "XrLabel62"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel60, Me.XrLabel59, Me.XrLabel58, Me.XrLabel57, Me.XrCheckBox44, Me.XrCheckBox43, Me.XrCheckBox42, Me.XrCheckBox41, Me.XrCheckBox40, Me.XrCheckBox39, Me.XrCheckBox38, Me.XrCheckBox37, Me.XrLabel56, Me.XrLabel55, Me.XrLabel54, Me.XrLabel53, Me.XrLabel52})
        Me.GroupFooter3.HeightF = 170.2917!
        Me.GroupFooter3.Level = 2
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'XrLabel60
        '
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(632.5838!, 92.00001!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(149.9999!, 23.0!)
        '
        'XrLabel59
        '
        Me.XrLabel59.LocationFloat = New DevExpress.Utils.PointFloat(632.5833!, 68.99999!)
        Me.XrLabel59.Name = "XrLabel59"
        Me.XrLabel59.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel59.SizeF = New System.Drawing.SizeF(150.0!, 23.0!)
        '
        'XrLabel58
        '
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(632.5833!, 45.99994!)
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel58.SizeF = New System.Drawing.SizeF(150.0!, 23.0!)
        '
        'XrLabel57
        '
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(632.5833!, 22.99995!)
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel57.SizeF = New System.Drawing.SizeF(150.0!, 23.0!)
        '
        'XrCheckBox44
        '
        Me.XrCheckBox44.LocationFloat = New DevExpress.Utils.PointFloat(604.1652!, 91.99988!)
        Me.XrCheckBox44.Name = "XrCheckBox44"
        Me.XrCheckBox44.SizeF = New System.Drawing.SizeF(21.87552!, 23.0!)
        '
        'XrCheckBox43
        '
        Me.XrCheckBox43.LocationFloat = New DevExpress.Utils.PointFloat(537.5005!, 92.00007!)
        Me.XrCheckBox43.Name = "XrCheckBox43"
        Me.XrCheckBox43.SizeF = New System.Drawing.SizeF(20.83334!, 23.00001!)
        '
        'XrCheckBox42
        '
        Me.XrCheckBox42.LocationFloat = New DevExpress.Utils.PointFloat(604.1658!, 68.99989!)
        Me.XrCheckBox42.Name = "XrCheckBox42"
        Me.XrCheckBox42.SizeF = New System.Drawing.SizeF(21.87497!, 22.99999!)
        '
        'XrCheckBox41
        '
        Me.XrCheckBox41.LocationFloat = New DevExpress.Utils.PointFloat(537.5004!, 68.99992!)
        Me.XrCheckBox41.Name = "XrCheckBox41"
        Me.XrCheckBox41.SizeF = New System.Drawing.SizeF(20.8335!, 22.99999!)
        '
        'XrCheckBox40
        '
        Me.XrCheckBox40.LocationFloat = New DevExpress.Utils.PointFloat(604.1667!, 45.99988!)
        Me.XrCheckBox40.Name = "XrCheckBox40"
        Me.XrCheckBox40.SizeF = New System.Drawing.SizeF(21.87549!, 23.0!)
        '
        'XrCheckBox39
        '
        Me.XrCheckBox39.LocationFloat = New DevExpress.Utils.PointFloat(537.4997!, 45.99997!)
        Me.XrCheckBox39.Name = "XrCheckBox39"
        Me.XrCheckBox39.SizeF = New System.Drawing.SizeF(20.8335!, 23.0!)
        '
        'XrCheckBox38
        '
        Me.XrCheckBox38.LocationFloat = New DevExpress.Utils.PointFloat(604.1658!, 22.99989!)
        Me.XrCheckBox38.Name = "XrCheckBox38"
        Me.XrCheckBox38.SizeF = New System.Drawing.SizeF(21.87509!, 23.0!)
        '
        'XrCheckBox37
        '
        Me.XrCheckBox37.LocationFloat = New DevExpress.Utils.PointFloat(537.5003!, 22.99999!)
        Me.XrCheckBox37.Name = "XrCheckBox37"
        Me.XrCheckBox37.SizeF = New System.Drawing.SizeF(20.8335!, 23.0!)
        '
        'XrLabel56
        '
        Me.XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 92.00007!)
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel56.SizeF = New System.Drawing.SizeF(357.2916!, 23.00001!)
        Me.XrLabel56.Text = "XrLabel56"
        '
        'XrLabel55
        '
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 68.99999!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(357.2915!, 22.99999!)
        Me.XrLabel55.Text = "XrLabel55"
        '
        'XrLabel54
        '
        Me.XrLabel54.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.99997!)
        Me.XrLabel54.Name = "XrLabel54"
        Me.XrLabel54.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel54.SizeF = New System.Drawing.SizeF(357.2916!, 23.0!)
        Me.XrLabel54.Text = "XrLabel54"
        '
        'XrLabel53
        '
        Me.XrLabel53.LocationFloat = New DevExpress.Utils.PointFloat(6.357829E-05!, 22.99999!)
        Me.XrLabel53.Name = "XrLabel53"
        Me.XrLabel53.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel53.SizeF = New System.Drawing.SizeF(357.2916!, 23.0!)
        Me.XrLabel53.Text = "XrLabel53"
        '
        'XrLabel52
        '
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(148.9583!, 0.0!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(347.9167!, 23.0!)
        Me.XrLabel52.StylePriority.UseTextAlignment = False
        Me.XrLabel52.Text = "XrLabel52"
        Me.XrLabel52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ET2000TSDataSetDaily1
        '
        Me.ET2000TSDataSetDaily1.DataSetName = "ET2000TSDataSetDaily"
        Me.ET2000TSDataSetDaily1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetHosePipingInspectionDataTableAdapter
        '
        Me.GetHosePipingInspectionDataTableAdapter.ClearBeforeFill = True
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7})
        Me.ReportHeader.HeightF = 169.7917!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel1
        '
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00002!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(400.0!, 23.0!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.HeightF = 23.95833!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Format = "Page{0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(592.7083!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(189.8751!, 23.0!)
        '
        'PerformLPHosePiping
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.GroupFooter1, Me.GroupFooter2, Me.ReportFooter, Me.GroupFooter3, Me.ReportHeader, Me.PageFooter})
        Me.DataAdapter = Me.GetHosePipingInspectionDataTableAdapter
        Me.DataMember = "GetHosePipingInspectionData"
        Me.DataSource = Me.ET2000TSDataSetDaily1
        Me.ExportOptions.Pdf.ImageQuality = DevExpress.XtraPrinting.PdfJpegImageQuality.Low
        Me.Margins = New System.Drawing.Printing.Margins(39, 8, 62, 75)
        Me.ShowPreviewMarginLines = False
        Me.ShowPrintMarginsWarning = False
        Me.ShowPrintStatusDialog = False
        Me.Version = "10.2"
        CType(Me.ET2000TSDataSetDaily1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
