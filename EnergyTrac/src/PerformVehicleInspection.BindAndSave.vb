' Loads, edits and saves one driver's daily vehicle inspection for the configured billing date,
' using a form of DevExpress check boxes and text boxes. BindData fills the boxes from the
' tblVehicleInspection table. Saving runs ValidateTruckID, then InsertData only when no record
' exists for the date, then UpdateData, which writes each direct child control to the column named
' in its Tag. Check boxes, text boxes and the no-defects rule are all found by scanning
' Me.Controls, so a control nested inside a container is not seen. After saving, old signature
' images in the startup folder are removed, an optional driver signature is captured, and the
' report is printed before the form closes.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing.Printing
Imports System.ComponentModel

Partial Public Class PerformVehicleInspection
    Inherits _Base

#Region " Bind Data "
    ''' <summary>
    ''' Reads the day's inspection row for the configured billing date and driver into the form's
    ''' controls, then moves focus to where the user should continue. Any failure is shown and
    ''' logged rather than rethrown, including a False return from the data call.
    ''' </summary>
    Private Sub BindData()
        ' Called before any objConfiguration value is read below, as InsertData also does.
        objConfiguration.LaptopConfiguration()
        dsVehicleInspection = New DataSet()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The call fills dsVehicleInspection and reports failure by returning False. Its
            ' reason is left in strErrMsg, which becomes the exception message shown to the user.
            If objBeginDayProcedure.GetVehicleInspectionData(objConfiguration.BillingDate, objConfiguration.DriverID, _
                                                             objConfiguration.prptCoopName, objConfiguration.prptCoopAdr1, _
                                                             objConfiguration.prptCoopAdr2, dsVehicleInspection, _
                                                             strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If
            ' A missing table or an empty table leaves every control as it was, so the form keeps
            ' whatever it held before this call.
            If dsVehicleInspection.Tables.Contains("tblVehicleInspection") Then
                If dsVehicleInspection.Tables("tblVehicleInspection").Rows.Count > 0 Then
                    ' Only row 0 is used. Each column is converted to Boolean implicitly, so a
                    ' DBNull or a text that is not a Boolean value throws. Binding then stops at
                    ' that box and the boxes after it are left untouched.
                    chkAirCompressor.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("air_comp").ToString.Trim

                    chkBatteryConnections.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("battery").ToString.Trim

                    chkBodyCabDoors.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("body").ToString.Trim

                    chkBrakeAccessories.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("brakeacces").ToString.Trim

                    chkBrakes.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("brake").ToString.Trim

                    chkClutch.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("clutch").ToString.Trim

                    chkCoolantLeak.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("coolant").ToString.Trim

                    chkDriveLine.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("driveline").ToString.Trim

                    chkEngine.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("engine").ToString.Trim

                    chkExhaust.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("exhaust").ToString.Trim

                    chkFireExtinguisher.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("fire_ext").ToString.Trim

                    chkFrontAxle.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("faxle")

                    chkFuelLeak.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("fuel_leak")

                    chkFuelTanks.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("fuel_tanks")

                    chkGauges.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("gauges")

                    chkHeaterDefroster.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("heater")

                    chkHorn.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("horn")

                    chkUnloadingHosesPumps.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("hoses")

                    chkLightsReflectors.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("lights")

                    chkMirrors.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("mirrors")

                    chkMudFlaps.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("mud_flaps")

                    ' Setting chkNoDefects here raises its CheckStateChanged handler. When
                    ' no_defect is true, the boxes bound above this line are cleared and disabled,
                    ' while the boxes bound after it still get their stored values.
                    chkNoDefects.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("no_defect")

                    chkOilLeak.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("oil_Leak")

                    chkOilPressure.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("oil_press")

                    chkOther.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("other")

                    chkPlacards.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("placards")

                    chkRadiator.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("radiator")

                    chkRearEndAxleStuds.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("rear_end")

                    chkSafetyEquipment.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("safety")

                    chkSprings.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("springs")

                    chkSteering.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("steering")

                    chkTanks.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("tanks")

                    chkTires.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("tires")

                    chkTachograph.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("tachograph")

                    chkTransmission.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("transmisn")

                    chkWheelsRimsLugs.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("wheels")

                    chkWindows.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("windows")

                    chkWindshieldWipers.Checked = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("wipers")

                    txtTruckID.Text = dsVehicleInspection.Tables("tblVehicleInspection").Rows(0).Item("truckID").ToString.Trim
                End If
            End If

            ' Clears blnCheckDate when any check box directly on the form is checked. Nothing here
            ' sets it back to True, so its value on entry decides the case where no box is
            ' checked.
            For intloop = Me.Controls.Count - 1 To 0 Step -1
                Dim strCtrlName As Control = New Control()

                strCtrlName = Me.Controls.Item(intloop)
                If TypeOf strCtrlName Is CheckEdit Then
                    Dim chk As CheckEdit = CType(strCtrlName, CheckEdit)
                    If chk.Checked Then
                        blnCheckDate = False
                    End If
                End If
            Next intloop

            ' With nothing checked, the user is sent to chkNoDefects. Otherwise a box is already
            ' set, and the next expected input is the truck ID.
            If blnCheckDate = True Then
                chkNoDefects.Focus()
            Else
                txtTruckID.Focus()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Vehicle Inspection: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' The values have already been copied into the controls, so the data set is not needed
            ' past this point.
            If Not dsVehicleInspection Is Nothing Then dsVehicleInspection.Dispose()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region " Insert Data "
    ''' <summary>
    ''' Creates the day's inspection record. A failure is shown, logged and rethrown, so
    ''' btnSave stops before UpdateData.
    ''' </summary>
    Private Sub InsertData()
        objConfiguration.LaptopConfiguration()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The time is built from the hour and minute without padding. For example, 9:05 is
            ' sent as "9:5" and 14:30 as "14:30".
            If objBeginDayProcedure.InsertVehicleInspectionRecord(objConfiguration.BillingDate, DateTime.Now.Hour.ToString + ":" + DateTime.Now.Minute.ToString, _
                                                                  objConfiguration.DriverID, objConfiguration.OdometerReading, strErrMsg) = False Then
                ' strErrMsg is not passed on here. The user sees the fixed message below, and the
                ' log gets this text.
                Throw New Exception("Error inserting inspection record.")
            End If
        Catch ex As Exception
            MessageBox.Show("There was an error inserting vehicle inspection record. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Vehicle Inspection: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Throw
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region " Update Data "
    ''' <summary>
    ''' Writes every direct child check box and text box of the form to the inspection for the
    ''' billing date and driver, with one UpdateVehicleInspectionData call per control, then stores
    ''' the truck ID. Errors are shown, logged and rethrown, so btnSave_ItemClick stops.
    ''' </summary>
    Private Sub UpdateData()

        Try
            Me.Cursor = Cursors.WaitCursor
            ' On the save path, ValidateTruckID has already required a truck ID, so this guard
            ' only acts when UpdateData is reached some other way. Exit Try returns without an
            ' exception, so the caller carries on as if the update had run.
            If txtTruckID.Text Is Nothing Or Trim(txtTruckID.Text) = "" Then
                MessageBox.Show("DOT has required all inspections to have a truck ID. Enter the truck ID before saving.", _
                                "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtTruckID.Focus()
                Exit Try
            End If

            ' Each control's Tag holds the column name passed to the update. For a check box with
            ' no Tag, Tag.ToString throws and the whole update is abandoned.
            For intloop As Integer = Me.Controls.Count - 1 To 0 Step -1
                Dim strCtrlName As Control = New Control()

                strCtrlName = Me.Controls.Item(intloop)
                If TypeOf strCtrlName Is CheckEdit Then
                    Dim chk As CheckEdit = New CheckEdit()
                    chk = CType(strCtrlName, CheckEdit)
                    If chk.Checked = True Then
                        bitvalue = CInt(1)
                    Else
                        bitvalue = CInt(0)
                    End If
                    ' Check boxes send the literal text "Nothing" as their text value, along with
                    ' their Checked state.
                    Coulmntext = "Nothing"
                    If objBeginDayProcedure.UpdateVehicleInspectionData(objConfiguration.BillingDate, _
                                                                        objConfiguration.DriverID, chk.Checked, _
                                                                        chk.Tag.ToString.Trim, Coulmntext, _
                                                                        strErrMsg) = False Then
                        Throw New Exception("An error has occurred updating the vehicle inspection data.")
                    End If
                ElseIf TypeOf strCtrlName Is TextEdit Then
                    Dim txt As New TextEdit()
                    txt = CType(strCtrlName, TextEdit)
                    bitvalue = CInt(0)
                    If txt.Text Is Nothing Or txt.Text = "" Then
                        Coulmntext = ""
                    Else
                        ' Single quotes are doubled before sending, so O'Brien's becomes
                        ' O''Brien''s. Start 1 and count -1 replace every occurrence, and
                        ' surrounding spaces are trimmed.
                        Coulmntext = Trim(Replace(txt.Text, "'", "''", 1, -1, CompareMethod.Text))
                    End If

                    ' Text boxes always send 0 as the flag, and pass Tag as an object rather than
                    ' as text.
                    If objBeginDayProcedure.UpdateVehicleInspectionData(objConfiguration.BillingDate, objConfiguration.DriverID, _
                                                                        bitvalue, txt.Tag, Coulmntext, strErrMsg) = False Then
                        Throw New Exception("An error has occurred updating the vehicle inspection data.")
                    End If
                End If
            Next intloop
            ' Runs after the per-control loop. And evaluates both sides, which is harmless here
            ' because Trim of Nothing gives an empty string. UpdateTruckID receives only the text,
            ' not the date or driver.
            If Not txtTruckID.Text Is Nothing And Not Trim(txtTruckID.Text) = "" Then
                If objBeginDayProcedure.UpdateTruckID(txtTruckID.Text, strErrMsg) = False Then
                    Throw New Exception("An error has occurred updating the truck ID data.")
                End If
            End If

        Catch ex As Exception
            MessageBox.Show("There was an error updating data. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Vehicle Inspection: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            Throw
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region " Uncheck Others If No Defects Selected "
    ''' <summary>
    ''' Enforces that No Defects excludes every other check box. Changing the other boxes here does
    ''' not re-enter this handler, because it is attached only to chkNoDefects.
    ''' </summary>
    Private Sub chkNoDefects_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNoDefects.CheckStateChanged
        Try
            If chkNoDefects.Checked Then
                For intloop = Me.Controls.Count - 1 To 0 Step -1
                    Dim ctrl As Control = New Control()

                    ctrl = Me.Controls.Item(intloop)
                    If TypeOf ctrl Is CheckEdit Then
                        Dim chk As CheckEdit = New CheckEdit()
                        chk = ctrl
                        If chk.Name <> "chkNoDefects" Then
                            ' Each other box is unchecked before it is disabled, so an inspection
                            ' saved with No Defects sends False for every other check box.
                            chk.Checked = False
                            chk.Enabled = False
                        Else
                            chk.Enabled = True
                        End If
                        chk = Nothing
                        ctrl = Nothing
                    End If
                Next
                txtTruckID.Focus()
            Else
                ' Unchecking No Defects re-enables the boxes but leaves them unchecked, without
                ' restoring their earlier states. The name compared is "cbNoDefects", so
                ' chkNoDefects is included too; that has no effect because it is already enabled.
                For intloop = Me.Controls.Count - 1 To 0 Step -1
                    Dim ctrl As Control = New Control()

                    ctrl = Me.Controls.Item(intloop)
                    If TypeOf ctrl Is CheckEdit Then
                        Dim chk As CheckEdit = New CheckEdit()
                        chk = ctrl
                        If chk.Name <> "cbNoDefects" Then
                            chk.Enabled = True
                        End If
                        chk = Nothing
                        ctrl = Nothing
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Vehicle Inspection: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
#End Region

#Region " Save Button - Saves records and closes form "
    ''' <summary>
    ''' A confirmed save needs at least one checked box and a truck ID. It then creates the day's
    ''' record if missing, updates it, prepares signatures, prints and closes. Any exception before
    ''' Close leaves the form open with a generic message.
    ''' </summary>
    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor
            If ValidateTruckID() = True Then
                If MessageBox.Show("Are you sure this information is correct?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                    ' intRecordCount is filled by the check for the billing date. Only 0 triggers
                    ' an insert, so a second save on the same date goes straight to UpdateData.
                    If objBeginDayProcedure.CheckVehicleInspectionRecord(objConfiguration.BillingDate, intRecordCount, strErrMsg) = False Then Throw New Exception("Error checking for inspection record.")
                    If intRecordCount = 0 Then
                        InsertData()
                    End If
                    UpdateData()
                    ' This is skipped when InsertData or UpdateData fails, because both rethrow
                    ' after reporting their error.
                    blnSave = True
                    ' Removes the five signature images left in the startup folder before a new
                    ' driver signature may be captured.
                    ClearSign()
                    If objConfiguration.DevExpressReports = "Y" Then
                        If objConfiguration.ESignatureVIP.Trim = "Y" Then
                            StrSignerType = "Driver"
                            ' With ESignatureVIP set to "Y", the driver signs only when No Defects
                            ' is checked; when it is off, sign.jpeg is deleted instead. Neither
                            ' branch runs unless DevExpressReports is "Y".
                            If chkNoDefects.Checked = True Then
                                eSignatureCapture()
                            End If
                        Else
                            If File.Exists(Application.StartupPath & "\" & "sign.jpeg") = True Then
                                File.Delete(Application.StartupPath & "\" & "sign.jpeg")
                            End If
                        End If
                    End If
                    ' The same DevExpressReports flag chooses PrintPdf over PrintReport.
                    If objConfiguration.DevExpressReports = "Y" Then
                        PrintPdf()
                    Else
                        PrintReport()
                    End If
                    ' Reached only after printing returns normally. A failure in any earlier step
                    ' keeps the form open.
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("There was an error saving the details. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Vehicle Inspection: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region " eSignature Capture "
    ''' <summary>
    ''' Shows the signature dialog titled with StrSignerType and disposes it in every case. Errors
    ''' are shown and logged but not rethrown, so saving and printing continue without a signature.
    ''' </summary>
    Private Sub eSignatureCapture()
        Dim objeSignature As New eSignature
        Try
            objeSignature.Title = StrSignerType
            objeSignature.ShowDialog()
            Dim SecureValue As String = objeSignature.InkSecureSignature1.Value
        Catch ex As Exception
            MessageBox.Show("There was an error capturing e-Singnature. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Vehicle Inspection: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If Not objeSignature Is Nothing Then objeSignature.Dispose()
        End Try
    End Sub
#End Region

#Region " Clear Signatures "
    ''' <summary>
    ''' Deletes five fixed signature files from the application's startup folder, checking that each
    ''' exists first. Errors are only logged, with no message to the user, and the first failure
    ''' skips the deletions after it.
    ''' </summary>
    Private Sub ClearSign()
        Try
            If File.Exists(Application.StartupPath & "\" & "Customersign.jpeg") = True Then
                File.Delete(Application.StartupPath & "\" & "Customersign.jpeg")
            End If
            If File.Exists(Application.StartupPath & "\" & "Driversign.jpeg") = True Then
                File.Delete(Application.StartupPath & "\" & "Driversign.jpeg")
            End If
            If File.Exists(Application.StartupPath & "\" & "Mechanicsign.jpeg") = True Then
                File.Delete(Application.StartupPath & "\" & "Mechanicsign.jpeg")
            End If
            If File.Exists(Application.StartupPath & "\" & "Person Performing Inspectionsign.jpeg") = True Then
                File.Delete(Application.StartupPath & "\" & "Person Performing Inspectionsign.jpeg")
            End If
            If File.Exists(Application.StartupPath & "\" & "Completedsign.jpeg") = True Then
                File.Delete(Application.StartupPath & "\" & "Completedsign.jpeg")
            End If
        Catch ex As Exception
            WriteLog("Vehicle Inspection: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
#End Region

#Region " Validate Presence of Truck ID "
    ''' <summary>
    ''' Returns True only when at least one direct child check box is checked and the truck ID is
    ''' not blank. With no box checked it returns False without any message, so Save does nothing.
    ''' For example, only No Defects checked with truck ID "T12" gives True; the same boxes with a
    ''' blank ID show the warning and give False.
    ''' </summary>
    Private Function ValidateTruckID() As Boolean
        Dim blnDefectsFound As Boolean = False

        Try
            For intloop As Integer = Me.Controls.Count - 1 To 0 Step -1
                Dim ctrl As Control = New Control()

                ctrl = Me.Controls.Item(intloop)
                If TypeOf ctrl Is CheckEdit Then
                    Dim chk As CheckEdit = New CheckEdit()
                    chk = ctrl
                    If chk.Checked = True Then
                        blnDefectsFound = True
                        ' One checked box is enough, so the scan stops at the first one found.
                        Exit For
                    End If
                    chk = Nothing
                    ctrl = Nothing
                End If
            Next
            If blnDefectsFound = True Then
                If (txtTruckID.Text Is Nothing) Or (Trim(txtTruckID.Text) = "") Then
                    MessageBox.Show("You must enter the truck ID before saving the data.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    txtTruckID.Focus()
                    ValidateTruckID = False
                Else
                    ValidateTruckID = True
                End If
            Else
                ValidateTruckID = False
            End If
        Catch ex As Exception
            MessageBox.Show("There was an error validating truc id. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Vehicle Inspection: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            ' An exception counts as a failed validation, so the save does not proceed.
            ValidateTruckID = False
        End Try
    End Function
#End Region

#Region " Undo Button Functionality- Reloads records and clears comment"
    ''' <summary>
    ''' Clears the comment and reruns the form's Load handler with Nothing for both sender and event
    ''' args, so that handler must not rely on either.
    ''' </summary>
    Private Sub btnUndo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick
        Try
            txtComment.Text = ""
            PerformVehicleInspection_Load(Nothing, Nothing)
        Catch ex As Exception
            MessageBox.Show("There was an error undoing the changes.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Vehicle Inspection: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
#End Region

#Region " Show ETHelp File for  Vehicle Inspection"
    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            ' Opens the compiled help file from the HelpFiles folder under the startup path, at
            ' the vehicle inspection topic.
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etvehicleinsp.htm")
        Catch ex As Exception
            MessageBox.Show("There was an error opening help file. " & vbCrLf & "Please contact support.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Vehicle Inspection: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
#End Region

End Class
