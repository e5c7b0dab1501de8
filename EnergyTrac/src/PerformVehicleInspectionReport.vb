' Builds a printable vehicle inspection sheet on a DevExpress XtraReport, with all the work done
' in the constructor once InitializeComponent has created the designer controls. It runs one
' query, keyed on the shared Startup.objConfiguration values, and reads only the first returned
' row. That row's boolean columns go into checkboxes and its text columns into labels. Driver
' details, the report date and time, and a driver signature image loaded from the application
' folder fill the rest of the page. The signer name in the shared configuration is printed and
' then cleared, so each name set there is used by only one report.
Imports DevExpress.XtraReports.UI
Imports System.IO
Public Class PerformVehicleInspectionReport
    ''' <summary>
    ''' Hold the current hour and minute as two-digit strings. They are written and read only inside
    ''' the constructor to build the time shown on the page.
    ''' </summary>
    Dim strHour As String = ""
    Dim strMin As String = ""
    Public Sub New()
        InitializeComponent()
        GetVehicleInspectionDataTableAdapter.GetData(Startup.objConfiguration.BillingDate, Startup.objConfiguration.DriverID, Startup.objConfiguration.prptCoopName, Startup.objConfiguration.prptCoopAdr1, Startup.objConfiguration.prptCoopAdr2)
        ' The five arguments are the billing date, the driver ID, the coop name and the two coop
        ' address lines from the shared configuration. Every later read uses Rows(0), so the query
        ' must return at least one row; with an empty table, Rows(0) throws before any control
        ' below is filled.
        Dim inspectionData As ET2000TSDataSet2.GetVehicleInspectionDataDataTable = GetVehicleInspectionDataTableAdapter.GetData(Startup.objConfiguration.BillingDate, Startup.objConfiguration.DriverID, Startup.objConfiguration.prptCoopName, Startup.objConfiguration.prptCoopAdr1, Startup.objConfiguration.prptCoopAdr2)
        ' Only the exact string "Y" prints the header; any other value, including lowercase "y" or
        ' Nothing, leaves the label empty. The name and address lines are read back from the
        ' returned row rather than from configuration, and 100 spaces separate each part.
        If Startup.objConfiguration.PrintCoopName = "Y" Then
            XrLabel7.Text = inspectionData.Rows(0).Item("CoopName") & Space(100) & inspectionData.Rows(0).Item("CoopAddr1") & Space(100) & inspectionData.Rows(0).Item("CoopAddr2")
        Else
            XrLabel7.Text = ""
        End If

        ' Every flag block that follows uses the same pattern. If the column is DBNull, the
        ' checkbox keeps its designer default; otherwise True checks it and False unchecks it. The
        ' "= True" test is a late-bound comparison on the Object value from the row.
        If IsDBNull(inspectionData.Rows(0).Item("air_comp")) = False Then
            If inspectionData.Rows(0).Item("air_comp") = True Then
                XrCheckBox1.Checked = True
            Else
                XrCheckBox1.Checked = False
            End If
        End If

        ' The blocks take checkboxes from three numbered groups in turn: 1–13, 14–26 and 27–38.
        ' For example, air_comp, faxle and springs map to boxes 1, 14 and 27, then battery,
        ' fuel_tanks and steering map to 2, 15 and 28.
        If IsDBNull(inspectionData.Rows(0).Item("faxle")) = False Then
            If inspectionData.Rows(0).Item("faxle") = True Then
                XrCheckBox14.Checked = True
            Else
                XrCheckBox14.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("springs")) = False Then
            If inspectionData.Rows(0).Item("springs") = True Then
                XrCheckBox27.Checked = True
            Else
                XrCheckBox27.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("battery")) = False Then
            If inspectionData.Rows(0).Item("battery") = True Then
                XrCheckBox2.Checked = True
            Else
                XrCheckBox2.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("fuel_tanks")) = False Then
            If inspectionData.Rows(0).Item("fuel_tanks") = True Then
                XrCheckBox15.Checked = True
            Else
                XrCheckBox15.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("steering")) = False Then
            If inspectionData.Rows(0).Item("steering") = True Then
                XrCheckBox28.Checked = True
            Else
                XrCheckBox28.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("body")) = False Then
            If inspectionData.Rows(0).Item("body") = True Then
                XrCheckBox3.Checked = True
            Else
                XrCheckBox3.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("heater")) = False Then
            If inspectionData.Rows(0).Item("heater") = True Then
                XrCheckBox16.Checked = True
            Else
                XrCheckBox16.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("tachograph")) = False Then
            If inspectionData.Rows(0).Item("tachograph") = True Then
                XrCheckBox29.Checked = True
            Else
                XrCheckBox29.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("brakeacces")) = False Then
            If inspectionData.Rows(0).Item("brakeacces") = True Then
                XrCheckBox4.Checked = True
            Else
                XrCheckBox4.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("horn")) = False Then
            If inspectionData.Rows(0).Item("horn") = True Then
                XrCheckBox17.Checked = True
            Else
                XrCheckBox17.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("tanks")) = False Then
            If inspectionData.Rows(0).Item("tanks") = True Then
                XrCheckBox30.Checked = True
            Else
                XrCheckBox30.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("brake")) = False Then
            If inspectionData.Rows(0).Item("brake") = True Then
                XrCheckBox5.Checked = True
            Else
                XrCheckBox5.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("lights")) = False Then
            If inspectionData.Rows(0).Item("lights") = True Then
                XrCheckBox18.Checked = True
            Else
                XrCheckBox18.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("tires")) = False Then
            If inspectionData.Rows(0).Item("tires") = True Then
                XrCheckBox31.Checked = True
            Else
                XrCheckBox31.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("clutch")) = False Then
            If inspectionData.Rows(0).Item("clutch") = True Then
                XrCheckBox6.Checked = True
            Else
                XrCheckBox6.Checked = False
            End If
        End If


        ' The blank lines around some blocks change nothing. Gauges still follows the three-group
        ' order, with clutch in box 6, gauges in box 19 and transmisn in box 32.
        If IsDBNull(inspectionData.Rows(0).Item("gauges")) = False Then
            If inspectionData.Rows(0).Item("gauges") = True Then
                XrCheckBox19.Checked = True
            Else
                XrCheckBox19.Checked = False
            End If
        End If


        If IsDBNull(inspectionData.Rows(0).Item("transmisn")) = False Then
            If inspectionData.Rows(0).Item("transmisn") = True Then
                XrCheckBox32.Checked = True
            Else
                XrCheckBox32.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("driveline")) = False Then
            If inspectionData.Rows(0).Item("driveline") = True Then
                XrCheckBox7.Checked = True
            Else
                XrCheckBox7.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("mirrors")) = False Then
            If inspectionData.Rows(0).Item("mirrors") = True Then
                XrCheckBox20.Checked = True
            Else
                XrCheckBox20.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("hoses")) = False Then
            If inspectionData.Rows(0).Item("hoses") = True Then
                XrCheckBox33.Checked = True
            Else
                XrCheckBox33.Checked = False
            End If
        End If


        If IsDBNull(inspectionData.Rows(0).Item("engine")) = False Then
            If inspectionData.Rows(0).Item("engine") = True Then
                XrCheckBox8.Checked = True
            Else
                XrCheckBox8.Checked = False
            End If
        End If


        If IsDBNull(inspectionData.Rows(0).Item("mud_flaps")) = False Then
            If inspectionData.Rows(0).Item("mud_flaps") = True Then
                XrCheckBox21.Checked = True
            Else
                XrCheckBox21.Checked = False
            End If
        End If


        If IsDBNull(inspectionData.Rows(0).Item("wheels")) = False Then
            If inspectionData.Rows(0).Item("wheels") = True Then
                XrCheckBox34.Checked = True
            Else
                XrCheckBox34.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("exhaust")) = False Then
            If inspectionData.Rows(0).Item("exhaust") = True Then
                XrCheckBox9.Checked = True
            Else
                XrCheckBox9.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("oil_press")) = False Then
            If inspectionData.Rows(0).Item("oil_press") = True Then
                XrCheckBox22.Checked = True
            Else
                XrCheckBox22.Checked = False
            End If
        End If

        ' The column name is "Windows" with a capital W. DataRow lookup by name does not depend on
        ' case here, because DataTable column names match case-insensitively when there is no
        ' exact-case duplicate.
        If IsDBNull(inspectionData.Rows(0).Item("Windows")) = False Then
            If inspectionData.Rows(0).Item("Windows") = True Then
                XrCheckBox35.Checked = True
            Else
                XrCheckBox35.Checked = False
            End If
        End If


        If IsDBNull(inspectionData.Rows(0).Item("fuel_leak")) = False Then
            If inspectionData.Rows(0).Item("fuel_leak") = True Then
                XrCheckBox10.Checked = True
            Else
                XrCheckBox10.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("placards")) = False Then
            If inspectionData.Rows(0).Item("placards") = True Then
                XrCheckBox23.Checked = True
            Else
                XrCheckBox23.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("wipers")) = False Then
            If inspectionData.Rows(0).Item("wipers") = True Then
                XrCheckBox36.Checked = True
            Else
                XrCheckBox36.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("oil_leak")) = False Then
            If inspectionData.Rows(0).Item("oil_leak") = True Then
                XrCheckBox11.Checked = True
            Else
                XrCheckBox11.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("radiator")) = False Then
            If inspectionData.Rows(0).Item("radiator") = True Then
                XrCheckBox24.Checked = True
            Else
                XrCheckBox24.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("coolant")) = False Then
            If inspectionData.Rows(0).Item("coolant") = True Then
                XrCheckBox37.Checked = True
            Else
                XrCheckBox37.Checked = False
            End If
        End If

        If IsDBNull(inspectionData.Rows(0).Item("rear_end")) = False Then
            If inspectionData.Rows(0).Item("rear_end") = True Then
                XrCheckBox12.Checked = True
            Else
                XrCheckBox12.Checked = False
            End If
        End If
        If IsDBNull(inspectionData.Rows(0).Item("fire_ext")) = False Then
            If inspectionData.Rows(0).Item("fire_ext") = True Then
                XrCheckBox25.Checked = True
            Else
                XrCheckBox25.Checked = False
            End If
        End If


        If IsDBNull(inspectionData.Rows(0).Item("safety")) = False Then
            If inspectionData.Rows(0).Item("safety") = True Then
                XrCheckBox38.Checked = True
            Else
                XrCheckBox38.Checked = False
            End If
        End If


        ' "other" fills box 13, the last box in the first group.
        If IsDBNull(inspectionData.Rows(0).Item("other")) = False Then
            If inspectionData.Rows(0).Item("other") = True Then
                XrCheckBox13.Checked = True
            Else
                XrCheckBox13.Checked = False
            End If
        End If


        ' no_defect fills box 26, which closes the second group. It is set independently of the
        ' defect flags above, so the report shows whatever combination the row holds, even
        ' no_defect checked next to a checked defect box.
        If IsDBNull(inspectionData.Rows(0).Item("no_defect")) = False Then
            If inspectionData.Rows(0).Item("no_defect") = True Then
                XrCheckBox26.Checked = True
            Else
                XrCheckBox26.Checked = False
            End If
        End If

        ' A null odometer prints the caption followed by 10 spaces as a blank field. Otherwise the
        ' value is turned into a string by the & operator using the current culture's formatting.
        If IsDBNull(inspectionData.Rows(0).Item("odometer")) = False Then
            XrLabel3.Text = "Odometer: " & inspectionData.Rows(0).Item("odometer")
        Else
            XrLabel3.Text = "Odometer: " & Space(10)
        End If

        ' The driver number and name come from configuration, not from the query row. The ID is
        ' trimmed and joined to the name with one space, so an ID of "  42 " and the name "Smith"
        ' print as "Driver #: 42 Smith".
        XrLabel4.Text = "Driver #: " & Trim(Startup.objConfiguration.DriverID) & Space(1) & Startup.objConfiguration.DriverName

        If IsDBNull(inspectionData.Rows(0).Item("truckID")) = False Then
            XrLabel10.Text = "Truck ID: " & inspectionData.Rows(0).Item("truckID")
        Else
            XrLabel10.Text = "Truck ID: "
        End If
        ' These signature and date lines are fixed text for filling in by hand on the printed
        ' sheet.
        XrLabel11.Text = "Mechanic Signature: ______________________________     Date: ___________________"
        XrLabel12.Text = "Driver Signature: _________________________________     Date: ___________________"

        ' Mid keeps at most the first 128 characters, so a 200-character remark prints only its
        ' first 128 and a shorter remark prints whole. A null remark leaves just the caption.
        If IsDBNull(inspectionData.Rows(0).Item("remarks")) = False Then
            XrLabel13.Text = "Remarks: " & Mid(inspectionData.Rows(0).Item("remarks"), 1, 128)
        Else
            XrLabel13.Text = "Remarks: "
        End If

        ' Pads a one-digit hour with a leading zero, so 7 becomes "07" and 14 stays "14". The hour
        ' is read from the clock twice here, once for the length test and once for the value.
        If Len(Trim(CStr(System.DateTime.Now.Hour))) = 1 Then
            Me.strHour = "0" & Trim(CStr(System.DateTime.Now.Hour))
        Else
            Me.strHour = Trim(CStr(System.DateTime.Now.Hour))
        End If

        ' Pads the minute the same way, so 5 becomes "05" and 30 stays "30". This reads the clock
        ' separately from the hour reads above.
        If Len(Trim(CStr(System.DateTime.Now.Minute))) = 1 Then
            Me.strMin = "0" & Trim(CStr(System.DateTime.Now.Minute))
        Else
            Me.strMin = Trim(CStr(System.DateTime.Now.Minute))
        End If

        ' DateTime.Today has a midnight time part, so Visual Basic's date-to-string conversion in
        ' & prints only the date in the current culture's short format. A time of 9:05 appears as
        ' "09:05", built from the padded fields.
        XrLabel14.Text = "Date: " & System.DateTime.Today & Space(100) & "Time: " & Trim(strHour) & ":" & Trim(strMin)

        ' The signature file is expected in the application's startup folder. The loaded image is
        ' copied into a new Bitmap before the source image and the stream are disposed. This
        ' matters because a GDI+ image created from a stream needs that stream open for its
        ' lifetime; the copy lets the file be closed and not stay locked. If the file is missing,
        ' the picture box is cleared.
        If System.IO.File.Exists(Application.StartupPath & "\Driversign.jpeg") Then
            Dim fs As New System.IO.FileStream(Application.StartupPath & "\Driversign.jpeg", FileMode.Open, FileAccess.Read)
            Using img As Image = Image.FromStream(fs)
                XrPictureBox3.Image = New System.Drawing.Bitmap(img)
            End Using
            fs.Dispose()
        Else
            XrPictureBox3.Image = Nothing
        End If

        ' The signer name is printed and then reset to an empty string in the shared
        ' configuration. A later report built without the name being set again shows an empty
        ' signer label.
        XrLabel21.Text = Startup.objConfiguration.Signername.Trim
        Startup.objConfiguration.Signername = ""


    End Sub
End Class
