' Builds a printable propane-transfer checklist report (per transfer, daily and monthly checks)
' for one billing date and driver. The constructor does all the work: it fetches inspection data
' through the table adapter, writes the fixed checklist wording into the report labels, and ticks
' a check box for each flag column that holds True. The header, the completed-date mode and the
' signer name come from the shared Startup configuration. A signature image is loaded from a file
' in the application folder when one exists. The configured signer name is cleared after it is
' printed, so it has to be set again before the next report is built.
Imports System.ComponentModel
Imports System.IO
Imports System.Math
Imports System.Drawing.Printing
Imports DevExpress.Data

Public Class LP_Transfer_Daily
    ''' <summary>
    ''' Hold the current hour and minute as two-digit strings; they are filled and read only inside
    ''' the constructor.
    ''' </summary>
    Dim strHour As String = ""
  Dim strMin As String = ""
  ''' <summary>
  ''' The billing date and driver ID filter the inspection query, and the billing date can also be
  ''' printed as the completed date.
  ''' </summary>
  Public Sub New(dtBillingDate As DateTime, strDriverID As String)
    MyBase.New()
        InitializeComponent()

        GetTranDayMonthInspectionDataTableAdapter.GetData(dtBillingDate, strDriverID)
    Dim dtTran As ET2000TSDataSetDaily.GetTranDayMonthInspectionDataDataTable
    ' The rows read below come from this query; it uses the same arguments as the call just above.
    dtTran = GetTranDayMonthInspectionDataTableAdapter.GetData(dtBillingDate, strDriverID)
    If Startup.objConfiguration.PrintCoopName = "Y" Then
      ' The coop name and both address lines go into one label text, separated by 100 spaces each.
      prptCoopName.Text = Startup.objConfiguration.prptCoopName & Space(100) & Startup.objConfiguration.prptCoopAdr1 & Space(100) & Startup.objConfiguration.prptCoopAdr2
    Else
      prptCoopName.Text = ""
    End If

    XrLabel1.Text = "COMMON BOBTAILS: PER TRANSFER / DAILY / MONTHLY CHECKLIST"
    XrLabel2.Text = "(FOR CARGO TANKS IN METERED DELIVERY SERVICE)"
    ' Every field below is read from the first returned row only; with no inspection row an empty
    ' row is used, so the date prints blank and no box is ticked.
    If dtTran.Rows.Count = 0 Then dtTran.Rows.Add(Nothing, Nothing, Nothing, False, False, False, False, False, False, False, False, False, False)
    XrLabel3.Text = "Date of Inspection: " & dtTran.Rows(0).Item("currentdate")
        ' Pads the hour to two digits: hour 9 becomes "09", while 14 stays "14". The time is the
        ' machine clock when the report is built, not a value from the inspection row.
        If Len(Trim(DateTime.Now.Hour)) = 1 Then : strHour = "0" & Trim(DateTime.Now.Hour) : Else : strHour = Trim(DateTime.Now.Hour) : End If
        ' Minutes are padded the same way, so 5 becomes "05" and the label reads, for example,
        ' "09:05".
        If Len(Trim(DateTime.Now.Minute)) = 1 Then : strMin = "0" & Trim(DateTime.Now.Minute) : Else : strMin = Trim(DateTime.Now.Minute) : End If

    XrLabel4.Text = "Time: " & Trim(strHour) & ":" & Trim(strMin)

    XrLabel5.Text = "PER TRANSFER"
    XrLabel6.Text = "Verified"
    XrLabel7.Text = "Conduct visual inspection of delivery hose deployed during each unloading operation. Rejection criteria"
    ' Each flag is tested for DBNull first, because comparing DBNull with True would throw. Only a
    ' True value ticks the box, so a null or False flag leaves it unticked. The True branch sets
    ' the same wording again.
    If Not IsDBNull(dtTran.Rows(0).Item("pertrans1")) Then
      If dtTran.Rows(0).Item("pertrans1") = True Then
        XrLabel7.Text = "Conduct visual inspection of delivery hose deployed during each unloading operation. Rejection criteria"
        XrCheckBox1.Checked = True
      End If
    End If

    ' The rest of the sentence is appended after the flag check, so the label holds the full text
    ' whether or not the box is ticked.
    XrLabel7.Text = XrLabel7.Text & " including exposed reinforcement; permanently deformed wire braid reinforcement; soft spots (hose not under"
    XrLabel7.Text = XrLabel7.Text & "pressure); loose outer covering; damaged, slipped or worn couplings; loose, missing, or severely corroded"
    XrLabel7.Text = XrLabel7.Text & " bolts"

    XrLabel8.Text = "Carry in truck written emergency descharge control procedures for all delivery operations"
    If Not IsDBNull(dtTran.Rows(0).Item("pertrans2")) Then
      If dtTran.Rows(0).Item("pertrans2") = True Then
        XrLabel8.Text = "Carry in truck written emergency descharge control procedures for all delivery operations"
        XrCheckBox2.Checked = True
      End If
    End If

    XrLabel9.Text = "Verify each component of discharge system that is readily observable during normal course of unloading is"
    If Not IsDBNull(dtTran.Rows(0).Item("pertrans3")) Then
      If dtTran.Rows(0).Item("pertrans3") = True Then
        XrLabel9.Text = "Verify each component of discharge system that is readily observable during normal course of unloading is"
        XrCheckBox3.Checked = True
      End If
    End If

    XrLabel9.Text = XrLabel9.Text & " of sound quality, free of leaks and connections are secure after pressue in discharge system has reached"
    XrLabel9.Text = XrLabel9.Text & " equilibrium with pressure in cargo tank"

    XrLabel10.Text = "Observe both cargo tank and receiving tank at least once every 5 minutes during any delivery taking more"
    If Not IsDBNull(dtTran.Rows(0).Item("pertrans4")) Then
      If dtTran.Rows(0).Item("pertrans4") = True Then
        XrLabel10.Text = "Observe both cargo tank and receiving tank at least once every 5 minutes during any delivery taking more"
        XrCheckBox4.Checked = True
      End If
    End If

    XrLabel10.Text = XrLabel10.Text & " than 5 minutes. Remain awake and within 150 ft. of cargo tank and 25 ft. of delivery hose throughout"
    XrLabel10.Text = XrLabel10.Text & " unloading operation"

    XrLabel11.Text = "For a truck so equipped, attendant must possess off-truck remote activation device at all times during"
    If Not IsDBNull(dtTran.Rows(0).Item("pertrans5")) Then
      If dtTran.Rows(0).Item("pertrans5") = True Then
        XrLabel11.Text = "For a truck so equipped, attendant must possess off-truck remote activation device at all times during"
        XrCheckBox5.Checked = True
      End If
    End If

    XrLabel11.Text = XrLabel11.Text & " the unloading operation"

    XrLabel17.Text = "DAILY"

    XrLabel18.Text = "For a truck so equipped, check that off-truck remote mechanism is in good operational order within 18 hours"
    ' The single daily flag drives check box 6, and the check box numbers continue in order
    ' through the monthly items.
    If Not IsDBNull(dtTran.Rows(0).Item("daily")) Then
      If dtTran.Rows(0).Item("daily") = True Then
        XrLabel18.Text = "For a truck so equipped, check that off-truck remote mechanism is in good operational order within 18 hours"
        XrCheckBox6.Checked = True
      End If
    End If

    XrLabel18.Text = XrLabel18.Text & " of the first delivery of each day and from 150 ft. from the vehicle"

    XrLabel20.Text = "MONTHLY"

    XrLabel21.Text = "Inspect delivery hose assembly"
    If Not IsDBNull(dtTran.Rows(0).Item("monthly1")) Then
      If dtTran.Rows(0).Item("monthly1") = True Then
        XrLabel21.Text = "Inspect delivery hose assembly"
        XrCheckBox7.Checked = True
      End If
    End If

    XrLabel22.Text = "Conduct visual inspection of piping system, including fusible elements and components such as bolts, "
    If Not IsDBNull(dtTran.Rows(0).Item("monthly2")) Then
      If dtTran.Rows(0).Item("monthly2") = True Then
        ' This branch adds a leading space, so when monthly2 is True the printed text starts one
        ' space further in than when it is not.
        XrLabel22.Text = " Conduct visual inspection of piping system, including fusible elements and components such as bolts, "
        XrCheckBox8.Checked = True
      End If
    End If

    XrLabel22.Text = XrLabel22.Text & " connections, and seals"

    XrLabel23.Text = "Actuate all emergency discharge control devices designed to close the internal self-closing stop valve"
    If Not IsDBNull(dtTran.Rows(0).Item("monthly3")) Then
      If dtTran.Rows(0).Item("monthly3") = True Then
        XrLabel23.Text = "Actuate all emergency discharge control devices designed to close the internal self-closing stop valve"
        XrCheckBox9.Checked = True
      End If
    End If


    ' The monthly3 label above gets nothing appended, so its sentence ends at "stop valve".
    XrLabel24.Text = "Check internal self-closing stop valve in the liquid discharge opening for leakage (dead meter test)"
    If Not IsDBNull(dtTran.Rows(0).Item("monthly4")) Then
      If dtTran.Rows(0).Item("monthly4") = True Then
        XrLabel24.Text = "Check internal self-closing stop valve in the liquid discharge opening for leakage (dead meter test)"
        XrCheckBox10.Checked = True
      End If
    End If

    ' The setting is trimmed before the comparison, so a padded "Y" still counts. With "Y", the
    ' billing date is printed; otherwise a blank line is left for a handwritten date.
    If Startup.objConfiguration.EsignatureLPTrnaferDailyMomthlyCheck.Trim = "Y" Then
      XrLabel29.Text = "Completed Date:" & Space(3) & dtBillingDate
    Else
      XrLabel29.Text = "Completed Date: ____________________"
    End If
    XrLabel30.Text = "Completed By: ___________________________________"
    ' The signature is read from Completedsign.jpeg in the startup folder.
    If (System.IO.File.Exists(Application.StartupPath & "\Completedsign.jpeg")) Then
      Dim newstream As New FileStream(Application.StartupPath & "\Completedsign.jpeg", FileMode.Open, FileAccess.Read)
      ' Image.FromStream needs its stream open for as long as the image is used. Copying into a
      ' new Bitmap gives the report its own image, so the source image and the stream can both be
      ' disposed.
      Using img As Image = Image.FromStream(newstream)
        XrPictureBox1.Image = New Bitmap(img)
      End Using
      ' Closing the stream after the copy releases the file.
      newstream.Dispose()
    Else
      ' With no signature file, the picture box is cleared and nothing prints.
      XrPictureBox1.Image = Nothing
    End If
    XrLabel12.Text = Startup.objConfiguration.Signername.Trim()
    ' Clearing the shared signer name means a later report built without a newly set name prints a
    ' blank signer.
    Startup.objConfiguration.Signername = ""
  End Sub

End Class
