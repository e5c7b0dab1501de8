' Presents a per-transfer, daily and monthly inspection checklist on two tab pages, keeps the
' check states in stored records, and prints the result. On load, the form makes sure a record
' exists for the configured billing date and driver, creating one if needed, then reads it into
' the ten check boxes. Switching pages and saving each write the current page's check boxes back
' through objBeginDayProcedure. Saving then optionally captures a signature and prints either a
' report exported to PDF or a fixed-width text file sent to the printer, and finally closes the
' form. Every handler writes its errors to a daily log file through WriteLog, which opens and
' closes the shared stream for each entry.
Imports System.IO
Imports RenroRia 'From RenroRia.dll


Public Class LPPerTransferDailyMonthlyCheckList

    ''' <summary>
    ''' Shared by every instance of the form; it holds the daily log file only between OpenFile and
    ''' CloseFile inside one WriteLog call.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    ''' <summary>
    ''' Data access object used for the check, insert, select and update of the inspection record;
    ''' it is disposed in FormClosing.
    ''' </summary>
    Dim objBeginDayProcedure As New clsBeginDayProcedure
    ''' <summary>
    ''' Read after CheckTranDayMonthInspectionRecord to decide whether a new record must be inserted
    ''' first.
    ''' </summary>
    Dim intRecordCount As Integer
    ''' <summary>
    ''' Error text passed to updatedata's and PrintReport's data calls; Load declares its own local
    ''' variable of the same name, which hides this one there.
    ''' </summary>
    Dim strErrMsg As String = ""
    ''' <summary>
    ''' Holds the table "tblTDMInspection"; Load fills it, and PrintReport fills it again so the
    ''' text printout reflects the saved values.
    ''' </summary>
    Dim dsTDMChecklist As New DataSet
    ''' <summary>
    ''' Billing date and driver captured in Load from the configuration; PrintReport uses these to
    ''' select and print the record.
    ''' </summary>
    Dim dtbillingdate As DateTime
    Dim strdriverid As String = ""
    ''' <summary>
    ''' Title shown on the signature dialog; it is set just before eSignatureCapture is called.
    ''' </summary>
    Dim StrSignerType As String = ""


    ''' <summary>
    ''' Closing needs a Yes answer, so unsaved check changes are discarded only on purpose; No
    ''' leaves the form open.
    ''' </summary>
    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            If MessageBox.Show("This will cancel the LP inspection data update." & vbCrLf & _
              "Do you want to cancel?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If


        Catch ex As Exception
            WriteLog("LP Transfer Daily monthly Check List:  Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every close path, including the close after a save, and releases the data access
    ''' object and the dataset.
    ''' </summary>
    Private Sub LPPerTransferDailyMonthlyCheckList_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If objBeginDayProcedure IsNot Nothing Then
                objBeginDayProcedure.Dispose()
            End If
            If dsTDMChecklist IsNot Nothing Then
                dsTDMChecklist.Dispose()
            End If
        Catch ex As Exception
            WriteLog("LP Transfer Daily monthly Check List:  Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Maps the shortcut keys to the toolbar buttons only when the configuration enables them;
    ''' PerformClick runs the same ItemClick handler a mouse click would. Ctrl+Z needs Control as
    ''' the only modifier, and Z without it does nothing.
    ''' </summary>
    Private Sub LPPerTransferDailyMonthlyCheckList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Application.DoEvents()
        Try
            If Startup.objConfiguration.ShowShortCutKey Then
                Select Case e.KeyCode
                    Case Keys.F1
                        btnHelp.PerformClick()
                    Case Keys.F2
                        btnSave.PerformClick()
                    Case Keys.F3
                        btnPerTransfer.PerformClick()
                    Case Keys.F4
                        btnDailyMonthly.PerformClick()
                    Case Keys.Escape
                        btnClose.PerformClick()
                    Case Keys.Z
                        If e.Modifiers = Keys.Control Then
                            btnUndo.PerformClick()
                        End If
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LP Transfer Daily monthly Check List:  Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Also called by btnUndo with Nothing arguments to reload the stored values. The order check,
    ''' insert when missing, then select guarantees a row exists before the check boxes are filled.
    ''' Any failure stops the load, shows a message and logs it, leaving the boxes as they were.
    ''' </summary>
    Private Sub LPPerTransferDailyMonthlyCheckList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strErrMsg As String = ""
        Try
            strdriverid = Startup.objConfiguration.DriverID
            dtbillingdate = Startup.objConfiguration.BillingDate

            If objBeginDayProcedure.CheckTranDayMonthInspectionRecord(dtbillingdate, strdriverid, intRecordCount, strErrMsg) = False Then
                Throw New Exception("Error checking for inspection record.")
            End If

            ' A count of zero means no record yet for this billing date and driver, so an empty
            ' one is created and the select below can find it.
            If intRecordCount = 0 Then
                If objBeginDayProcedure.InsertTranDayMonthInspectionRecord(dtbillingdate, strdriverid, strErrMsg) = False Then
                    Throw New Exception("Error inserting inspection record.")
                End If
            End If

            If objBeginDayProcedure.GetTranDayMonthInspectionData(dtbillingdate, strdriverid, dsTDMChecklist, strErrMsg) = False Then
                Throw New Exception("Error selecting inspection record.")
            End If

            ' Each row overwrites all ten boxes, so when the table holds several rows the last
            ' row's values stay on screen; with no rows the boxes keep their current states.
            For intCt1 As Integer = 0 To dsTDMChecklist.Tables("tblTDMInspection").Rows.Count - 1

                ' Boxes 1 to 5 map to the per-transfer fields, box 6 to the daily field and boxes
                ' 7 to 10 to the monthly fields; the printout uses the same field names.
                chkVerify1.Checked = CBool(dsTDMChecklist.Tables("tblTDMInspection").Rows(intCt1)("pertrans1"))
                chkVerify2.Checked = CBool(dsTDMChecklist.Tables("tblTDMInspection").Rows(intCt1)("pertrans2"))
                chkVerify3.Checked = CBool(dsTDMChecklist.Tables("tblTDMInspection").Rows(intCt1)("pertrans3"))
                chkVerify4.Checked = CBool(dsTDMChecklist.Tables("tblTDMInspection").Rows(intCt1)("pertrans4"))
                chkVerify5.Checked = CBool(dsTDMChecklist.Tables("tblTDMInspection").Rows(intCt1)("pertrans5"))

                chkVerify6.Checked = CBool(dsTDMChecklist.Tables("tblTDMInspection").Rows(intCt1)("daily"))

                chkVerify7.Checked = CBool(dsTDMChecklist.Tables("tblTDMInspection").Rows(intCt1)("monthly1"))
                chkVerify8.Checked = CBool(dsTDMChecklist.Tables("tblTDMInspection").Rows(intCt1)("monthly2"))
                chkVerify9.Checked = CBool(dsTDMChecklist.Tables("tblTDMInspection").Rows(intCt1)("monthly3"))
                chkVerify10.Checked = CBool(dsTDMChecklist.Tables("tblTDMInspection").Rows(intCt1)("monthly4"))
            Next

            ' The form always opens on the per-transfer title, to match the page shown first.
            Me.Text = "LP Per Transfer Daily/Monthly Check List - Per Transfer"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LP Transfer Daily monthly Check List:  Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' updatedata saves the check boxes of the page currently selected, so it has to run before the
    ''' switch. Switching first would save the wrong page. If saving throws, the page stays where it
    ''' is.
    ''' </summary>
    Private Sub btnPerTransfer_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPerTransfer.ItemClick
        Try
            Me.Text = "LP Per Transfer Daily/Monthly Check List - Per Transfer"
            updatedata()
            tabSystemCheck.SelectedTabPage = tab1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LP Transfer Daily monthly Check List:  Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Same order as btnPerTransfer: the page being left is saved before tab2 is selected.
    ''' </summary>
    Private Sub btnDailyMonthly_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDailyMonthly.ItemClick
        Try
            Me.Text = "LP Per Transfer Daily/Monthly Check List - Daily / Monthly"
            updatedata()
            tabSystemCheck.SelectedTabPage = tab2
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LP Transfer Daily monthly Check List:  Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Reruns Load, which reads the stored record again and so drops changes not yet written by a
    ''' page switch or save.
    ''' </summary>
    Private Sub btnUndo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick
        Try
            LPPerTransferDailyMonthlyCheckList_Load(Nothing, Nothing)
        Catch ex As Exception
            WriteLog("LP Transfer Daily monthly Check List:  Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Writes each CheckEdit on the selected tab page to the store, one update call per box. The
    ''' box's Tag string is passed as the key of the value to update, together with its checked
    ''' state. Controls of any other type on the page are skipped. The loop stops at the first
    ''' failed update, so boxes not yet visited in this call are not written.
    ''' </summary>
    Private Sub updatedata()
        Dim ctrltoUpdate As Control
        Dim ckeEdit As DevExpress.XtraEditors.CheckEdit
        Try
            ' Walks the page's controls from the last index down to 0; each index is visited once.
            For i As Integer = tabSystemCheck.SelectedTabPage.Controls.Count - 1 To 0 Step -1
                ctrltoUpdate = New Control
                ctrltoUpdate = tabSystemCheck.SelectedTabPage.Controls.Item(i)
                If TypeOf (ctrltoUpdate) Is DevExpress.XtraEditors.CheckEdit Then
                    ckeEdit = ctrltoUpdate
                    If Not objBeginDayProcedure.UpdateTranDayMonthInspectionData(Startup.objConfiguration.BillingDate, _
                                                                                  Startup.objConfiguration.DriverID, _
                                                                                  CStr(ckeEdit.Tag), _
                                                                                  ckeEdit.Checked, _
                                                                                  strErrMsg) Then
                        Throw New Exception("An error has occurred updating the configuration data.")
                    End If
                End If
            Next
        Catch ex As Exception
            ' The caller shows and logs the error and stops (no page switch, no print or close).
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Yes runs the whole sequence: save the current page, handle the signature, print, and close.
    ''' No leaves everything unchanged and the form open.
    ''' </summary>
    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            If MessageBox.Show("Are you sure this information is correct?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                ' A failed save throws to the Catch below, so nothing is signed, printed or closed.
                ' PrintReport catches its own errors, so a failed print still closes the form.
                updatedata()
                ' The signature step applies only to the report path. When e-signature is not
                ' configured, any sign.jpeg left in the startup folder is deleted instead.
                If Startup.objConfiguration.DevExpressReports = "Y" Then
                    If Startup.objConfiguration.EsignatureLPTrnaferDailyMomthlyCheck.Trim = "Y" Then
                        StrSignerType = "Completed By:"
                        eSignatureCapture()
                    Else
                        If File.Exists(Application.StartupPath & "\sign.jpeg") Then
                            File.Delete(Application.StartupPath & "\sign.jpeg")
                        End If
                    End If

                End If
                PrintReport()
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LP Transfer Daily monthly Check List:  Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Shows the signature dialog modally with StrSignerType as its title and always disposes it.
    ''' Errors here are shown as a warning and logged, not rethrown, so btnSave still goes on to
    ''' print and close.
    ''' </summary>
    Private Sub eSignatureCapture()
        Dim frm As New eSignature()
        Try
            frm.Title = StrSignerType
            frm.ShowDialog()
            Dim Signfile1 As String = frm.InkSecureSignature1.Value
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            WriteLog("LP Transfer Daily monthly Check List:  Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frm IsNot Nothing Then
                frm.Dispose()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Deletes each of the five named signature images in the startup folder when it exists; a
    ''' failed delete is logged and stops the remaining deletes.
    ''' </summary>
    Private Sub ClearSign()
        Try
            If File.Exists(Application.StartupPath & "\Customersign.jpeg") Then
                File.Delete(Application.StartupPath & "\Customersign.jpeg")
            End If
            If File.Exists(Application.StartupPath & "\Driversign.jpeg") Then
                File.Delete(Application.StartupPath & "\Driversign.jpeg")
            End If

            If File.Exists(Application.StartupPath & "\Mechanicsign.jpeg") Then
                File.Delete(Application.StartupPath & "\Mechanicsign.jpeg")
            End If
            If File.Exists(Application.StartupPath & "\Person Performing Inspectionsign.jpeg") Then
                File.Delete(Application.StartupPath & "\Person Performing Inspectionsign.jpeg")
            End If
            If File.Exists(Application.StartupPath & "\Completedsign.jpeg") Then
                File.Delete(Application.StartupPath & "\Completedsign.jpeg")
            End If
        Catch ex As Exception
            WriteLog("LP Transfer Daily monthly Check List:  Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub


    ''' <summary>
    ''' Prints the checklist in one of two ways, chosen by the DevExpressReports setting. Errors are
    ''' shown and logged here, not passed back, which is why btnSave closes the form even after a
    ''' failed print.
    ''' </summary>
    Private Sub PrintReport()
        Dim PageNumber As Integer = 1
        Dim Offset As Integer
        Dim hr As String = ""
        Dim Tag As String
        Dim min As String = ""
        Dim invPrinStream As StreamWriter = Nothing
        Try
            ' The LPCheck folder under the startup path receives the archived PDF, so it is
            ' created before any export.
            If Not Directory.Exists(Application.StartupPath & "\LPCheck") Then
                Directory.CreateDirectory(Application.StartupPath & "\LPCheck")
            End If
            If Startup.objConfiguration.DevExpressReports = "Y" Then
                ' Report path. The report is built from the billing date and driver captured in
                ' Load, and the inner Finally disposes it even when exporting or printing throws.
                Dim report As New LP_Transfer_Daily(dtbillingdate, strdriverid)
                Try
                'Export to PDF
                Dim invoicePath As String = Application.StartupPath & "\invoice.pdf"
                ' Archive name is "LPCheck " plus the billing date as a short date with every "/"
                ' replaced by "~", because "/" cannot appear in a file name; ValidateFileName is
                ' applied to the result.
                Dim invoicePath1 As String = Application.StartupPath & "\LPCheck\" & Startup.objConfiguration.ValidateFileName("LPCheck" & Space(1) & Replace(Startup.objConfiguration.BillingDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text) & ".pdf")
                With report.ExportOptions.Pdf
                    .Compressed = True
                    .ImageQuality = DevExpress.XtraPrinting.PdfJpegImageQuality.Low
                    .NeverEmbeddedFonts = "Tahoma" & ";" & "Courier New"
                    .DocumentOptions.Application = "Energy Trac"
                    .PageRange = "1, 3-5"
                End With
                ' Exports twice: to invoice.pdf in the startup folder, which is overwritten each
                ' time, and to the per-date archive path in LPCheck.
                report.ExportToPdf(invoicePath)
                report.ExportToPdf(invoicePath1)


                report.ShowPrintStatusDialog = False
                report.PrintingSystem.ShowMarginsWarning = False
                ' Copy count comes from a string setting. For "3" the loop prints 2 copies and the
                ' print below adds the third. Blank or "1" skips the loop, so one copy is printed.
                If Startup.objConfiguration.NoOfCopyLPPerTransfer.Trim <> "" Then
                    If Startup.objConfiguration.NoOfCopyLPPerTransfer.Trim <> "1" Then
                        For i As Integer = 1 To Startup.objConfiguration.NoOfCopyLPPerTransfer - 1
                            report.Print(Startup.objConfiguration.PrinterName)
                        Next
                    End If
                End If
                report.Print(Startup.objConfiguration.PrinterName)

                Finally
                If report IsNot Nothing Then
                    report.Dispose()
                End If
                End Try

            Else

                ' Text path. The record is read again so the printout shows the values just saved
                ' by updatedata rather than the values loaded when the form opened.
                If objBeginDayProcedure.GetTranDayMonthInspectionData(dtbillingdate, strdriverid, dsTDMChecklist, strErrMsg) = False Then
                    Throw New Exception("Error selecting inspection record.")
                End If

                ' Only row 0 is printed. With no rows nothing is written or printed and no error
                ' is raised.
                If dsTDMChecklist.Tables("tblTDMInspection").Rows.Count > 0 Then
                    ' Any earlier invoice.prn is deleted so File.CreateText starts an empty file
                    ' for this printout.
                    If Not File.Exists(Application.StartupPath & "\invoice.prn") Then
                        invPrinStream = File.CreateText(Application.StartupPath & "\invoice.prn")
                    Else
                        File.Delete(Application.StartupPath & "\invoice.prn")
                        invPrinStream = File.CreateText(Application.StartupPath & "\invoice.prn")
                    End If
                    invPrinStream.Write(Chr(29) & Chr(15))
                    If Startup.objConfiguration.PrintCoopName = "Y" Then
                        invPrinStream.WriteLine(Startup.objConfiguration.prptCoopName)
                        invPrinStream.WriteLine(Startup.objConfiguration.prptCoopAdr1)
                        invPrinStream.WriteLine(Startup.objConfiguration.prptCoopAdr2)
                    Else
                        invPrinStream.WriteLine("")
                        invPrinStream.WriteLine("")
                        invPrinStream.WriteLine("")
                    End If
                    invPrinStream.WriteLine("")
                    ' Centers a title around column 66 of the page width: Space(66 - half the text
                    ' length). For "PER TRANSFER", with 12 characters, that gives 60 spaces. CInt
                    ' rounds halves to even, so "MONTHLY", with 7 characters, gets 66 - 4 = 62
                    ' spaces.
                    invPrinStream.WriteLine(Space(66 - CInt(Len(Trim("COMMON BOBTAILS: PER TRANSFER / DAILY / MONTHLY CHECKLIST")) / 2)) & "COMMON BOBTAILS: PER TRANSFER / DAILY / MONTHLY CHECKLIST")
                    invPrinStream.WriteLine(Space(66 - CInt(Len(Trim("(FOR CARGO TANKS IN METERED DELIVERY SERVICE)")) / 2)) & "(FOR CARGO TANKS IN METERED DELIVERY SERVICE)")
                    ' Gap that pushes the time toward column 130. It is computed from the lengths
                    ' of the stored currentdate and currenttime values, although the time printed
                    ' is taken from the clock below.
                    Offset = 130 - (Len("Date of Inspection: " & dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("currentdate")) + Len("Time: " & dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("currenttime")))

                    Dim dtNow As Date = Date.Now
                    ' Pads the hour and the minute to two digits, so 9 o'clock prints as "09".
                    If Len(Trim(dtNow.Hour)) = 1 Then
                        hr = "0" & Trim(dtNow.Hour())
                    Else
                        hr = Trim(dtNow.Hour())
                    End If
                    If Len(Trim(dtNow.Minute)) = 1 Then
                        min = "0" & Trim(dtNow.Minute())
                    Else
                        min = Trim(dtNow.Minute())
                    End If
                    invPrinStream.WriteLine("Date of Inspection: " & dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("currentdate") & Space(Offset) & "Time: " & Trim(hr) & ":" & Trim(min))
                    invPrinStream.WriteLine("")
                    invPrinStream.WriteLine("")
                    ' The header starts at column 121. Each checked item below adds Space(120 -
                    ' text length) and then "X", which puts the X in column 121 under this header.
                    invPrinStream.WriteLine(Space(120) & "Verified")
                    invPrinStream.WriteLine(Space(66 - CInt(Len(Trim("PER TRANSFER")) / 2)) & "PER TRANSFER")
                    invPrinStream.WriteLine("")

                    ' Each item starts as its plain first line and gets the X only when its field
                    ' is non-null and True; a null field prints like an unchecked one.
                    Tag = "Conduct visual inspection of delivery hose deployed during each unloading operation. Rejection criteria"
                    If Not IsDBNull(dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("pertrans1")) Then
                        If dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("pertrans1") = True Then
                            Tag = "Conduct visual inspection of delivery hose deployed during each unloading operation. Rejection criteria" _
                                  & Space(120 - Len("Conduct visual inspection of delivery hose deployed during each unloading operation. Rejection criteria")) & "X"
                        End If
                    End If
                    invPrinStream.WriteLine(Tag)
                    invPrinStream.WriteLine("including exposed reinforcement; permanently deformed wire braid reinforcement; soft spots (hose not under")
                    invPrinStream.WriteLine("pressure); loose outer covering; damaged, slipped or worn couplings; loose, missing, or severely corroded")
                    invPrinStream.WriteLine("bolts")
                    invPrinStream.WriteLine("")

                    Tag = "Carry in truck written emergency descharge control procedures for all delivery operations"
                    If Not IsDBNull(dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("pertrans2")) Then
                        If dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("pertrans2") = True Then
                            Tag = "Carry in truck written emergency descharge control procedures for all delivery operations" _
                                  & Space(120 - Len("Carry in truck written emergency descharge control procedures for all delivery operations")) & "X"
                        End If
                    End If
                    invPrinStream.WriteLine(Tag)
                    invPrinStream.WriteLine("")

                    Tag = "Verify each component of discharge system that is readily observable during normal course of unloading is"
                    If Not IsDBNull(dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("pertrans3")) Then
                        If dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("pertrans3") = True Then
                            Tag = "Verify each component of discharge system that is readily observable during normal course of unloading is" _
                                  & Space(120 - Len("Verify each component of discharge system that is readily observable during normal course of unloading is")) & "X"
                        End If
                    End If
                    invPrinStream.WriteLine(Tag)
                    invPrinStream.WriteLine("of sound quality, free of leaks and connections are secure after pressue in discharge system has reached")
                    invPrinStream.WriteLine("equilibrium with pressure in cargo tank")
                    invPrinStream.WriteLine("")

                    Tag = "Observe both cargo tank and receiving tank at least once every 5 minutes during any delivery taking more"
                    If Not IsDBNull(dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("pertrans4")) Then
                        If dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("pertrans4") = True Then
                            Tag = "Observe both cargo tank and receiving tank at least once every 5 minutes during any delivery taking more" _
                                  & Space(120 - Len("Observe both cargo tank and receiving tank at least once every 5 minutes during any delivery taking more")) & "X"
                        End If
                    End If
                    invPrinStream.WriteLine(Tag)
                    invPrinStream.WriteLine("than 5 minutes. Remain awake and within 150 ft. of cargo tank and 25 ft. of delivery hose throughout")
                    invPrinStream.WriteLine("unloading operation")
                    invPrinStream.WriteLine("")


                    Tag = "For a truck so equipped, attendant must possess off-truck remote activation device at all times during"
                    If Not IsDBNull(dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("pertrans5")) Then
                        If dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("pertrans5") = True Then
                            Tag = "For a truck so equipped, attendant must possess off-truck remote activation device at all times during" _
                                  & Space(120 - Len("For a truck so equipped, attendant must possess off-truck remote activation device at all times during")) & "X"
                        End If
                    End If
                    invPrinStream.WriteLine(Tag)
                    invPrinStream.WriteLine("the unloading operation")
                    invPrinStream.WriteLine("")
                    invPrinStream.WriteLine("")
                    invPrinStream.WriteLine(Space(66 - CInt(Len(Trim("DAILY")) / 2)) & "DAILY")
                    invPrinStream.WriteLine("")

                    Tag = "For a truck so equipped, check that off-truck remote mechanism is in good operational order within 18 hours"
                    If Not IsDBNull(dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("daily")) Then
                        If dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("daily") = True Then
                            Tag = "For a truck so equipped, check that off-truck remote mechanism is in good operational order within 18 hours" _
                                  & Space(120 - Len("For a truck so equipped, check that off-truck remote mechanism is in good operational order within 18 hours")) & "X"
                        End If
                    End If
                    invPrinStream.WriteLine(Tag)
                    invPrinStream.WriteLine("of the first delivery of each day and from 150 ft. from the vehicle")
                    invPrinStream.WriteLine("")
                    invPrinStream.WriteLine("")
                    invPrinStream.WriteLine(Space(66 - CInt(Len(Trim("MONTHLY")) / 2)) & "MONTHLY")
                    invPrinStream.WriteLine("")

                    ' Worked case: this text is 30 characters long, so 90 spaces follow it before
                    ' the X.
                    Tag = "Inspect delivery hose assembly"
                    If Not IsDBNull(dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("monthly1")) Then
                        If dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("monthly1") = True Then
                            Tag = "Inspect delivery hose assembly" _
                                  & Space(120 - Len("Inspect delivery hose assembly")) & "X"
                        End If
                    End If
                    invPrinStream.WriteLine(Tag)
                    invPrinStream.WriteLine("")

                    Tag = "Conduct visual inspection of piping system, including fusible elements and components such as bolts,"
                    If Not IsDBNull(dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("monthly2")) Then
                        If dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("monthly2") = True Then
                            Tag = "Conduct visual inspection of piping system, including fusible elements and components such as bolts," _
                                  & Space(120 - Len("Conduct visual inspection of piping system, including fusible elements and components such as bolts,")) & "X"
                        End If
                    End If
                    invPrinStream.WriteLine(Tag)
                    invPrinStream.WriteLine("connections, and seals")
                    invPrinStream.WriteLine("")

                    Tag = "Actuate all emergency discharge control devices designed to close the internal self-closing stop valve"
                    If Not IsDBNull(dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("monthly3")) Then
                        If dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("monthly3") = True Then
                            Tag = "Actuate all emergency discharge control devices designed to close the internal self-closing stop valve" _
                                  & Space(120 - Len("Actuate all emergency discharge control devices designed to close the internal self-closing stop valve")) & "X"
                        End If
                    End If
                    invPrinStream.WriteLine(Tag)
                    invPrinStream.WriteLine("")

                    Tag = "Check internal self-closing stop valve in the liquid discharge opening for leakage (dead meter test)"
                    If Not IsDBNull(dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("monthly4")) Then
                        If dsTDMChecklist.Tables("tblTDMInspection").Rows(0)("monthly4") = True Then
                            Tag = "Check internal self-closing stop valve in the liquid discharge opening for leakage (dead meter test)" _
                                  & Space(120 - Len("Check internal self-closing stop valve in the liquid discharge opening for leakage (dead meter test)")) & "X"
                        End If
                    End If
                    invPrinStream.WriteLine(Tag)
                    invPrinStream.WriteLine("")
                    invPrinStream.WriteLine("")

                    invPrinStream.WriteLine("")
                    ' Spaces the two signature blanks so the "Completed By" blank ends at column
                    ' 130.
                    Offset = 130 - (Len("Completed Date: ____________________") + Len("Completed By: __________________________________________________"))
                    invPrinStream.WriteLine("Completed Date: ____________________" & Space(Offset) & "Completed By: __________________________________________________")
                    ' Control characters close the page and the file content; the stream is closed
                    ' before the file is handed to the printer so the whole text is flushed and
                    ' readable.
                    invPrinStream.WriteLine(Chr(12))
                    invPrinStream.Write(Chr(26))
                    invPrinStream.Close()
                    Dim PrinterName As String = ""
                    PrinterName = Startup.objConfiguration.PrinterName
                    ' The file goes straight to the configured printer unless the meter type is
                    ' VeederRoot, in which case it goes through the meter interface with the
                    ' configured extra character setting.
                    If Startup.objConfiguration.MeterType <> clsTankOpeningClosing.MeterTypes.VeederRoot Then
                        clsRawPrint.SendFileToPrinter(PrinterName, Application.StartupPath & "\invoice.prn")
                    Else
                        clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\invoice.prn", Startup.objConfiguration.PrintExtraLCCharacter.Trim)
                    End If
                    ' Keeps a copy of the printed file in the LPCheck archive, named like the PDF
                    ' archive but ending in ".prn".
                    Startup.objConfiguration.PrintArchive(Application.StartupPath & "\invoice.prn", "RE-PRINT", "LPCheck", Startup.objConfiguration.ValidateFileName("LPCheck" & Space(1) & Replace(Startup.objConfiguration.BillingDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text) & ".prn"))

                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LP Transfer Daily monthly Check List:  Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' Closed on every path, so a failure while writing leaves invoice.prn unlocked.
            If invPrinStream IsNot Nothing Then invPrinStream.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the checklist topic in the application's help file under HelpFiles.
    ''' </summary>
    Private Sub BarLargeButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etLPtdmchklst.htm")
        Catch ex As Exception
            WriteLog("LP Transfer Daily monthly Check List:  Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub


    ''' <summary>
    ''' Prefixes each caption with its shortcut key only when shortcuts are enabled; this matches
    ''' the keys handled in KeyDown. Focus goes to the first check box.
    ''' </summary>
    Private Sub LPPerTransferDailyMonthlyCheckList_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            If Startup.objConfiguration.ShowShortCutKey Then
                btnSave.Caption = "F2 - " & btnSave.Caption
                btnClose.Caption = "Esc - " & btnClose.Caption
                btnDailyMonthly.Caption = "F4 - " & btnDailyMonthly.Caption
                btnPerTransfer.Caption = "F3 - " & btnPerTransfer.Caption
                btnUndo.Caption = "Ctrl + Z - " & btnUndo.Caption
            End If
            chkVerify1.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("LP Transfer Daily monthly Check List:  Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub


    ''' <summary>
    ''' Opens the log file for the current day in ETLogs under the startup folder, appending when
    ''' the file already exists. The name carries the short date with "/" turned into "_". On
    ''' failure the shared stream fields keep their previous values, and the next write in WriteLog
    ''' then raises its own error.
    ''' </summary>
    Public Sub OpenFile()
        Try
            Dim pathString As String
            'Check if the directory ETLogs is created in the app folder.
            If Not Directory.Exists(Application.StartupPath & "\ETLogs") Then
                Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            pathString = Application.StartupPath & "\ETLogs\" & "ETLogs" & "-" & Replace(DateAndTime.Now.ToShortDateString.Trim, "/", "_") & ".log"
            If File.Exists(pathString) Then
                fileStream = New FileStream(pathString, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(pathString, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Each entry opens the log file, writes a timestamped line and a separator line, and closes it
    ''' again, so the file is never held open between entries.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            streamWriter.WriteLine(Date.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            ' Release the daily log so later entries can open it again.
            CloseFile()
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the writer and then the underlying stream. Any failure, including streams that were
    ''' never opened, shows the same message instead of throwing.
    ''' </summary>
    Public Sub CloseFile()
        Try
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the outermost frame of the exception's stack trace, which is the method whose handler
    ''' caught it. Without debug symbols GetFileLineNumber returns 0, so "0" is logged. Any failure
    ''' gives the fallback text instead.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim line_number As Integer
            Dim st As New StackTrace(ex1, True)
            Dim sf As StackFrame = st.GetFrame(st.FrameCount - 1)
            line_number = sf.GetFileLineNumber()
            Return Convert.ToString(line_number)
        Catch ex As Exception
            Return "Line Number not found."
        End Try
    End Function

End Class
