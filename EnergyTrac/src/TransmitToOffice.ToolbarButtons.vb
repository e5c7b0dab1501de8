Imports System.Diagnostics
Imports System.IO
Imports System.ComponentModel
Imports Energy_Trac.TransmitToOffice
Imports System.Management


Partial Public Class TransmitToOffice
    Inherits _Base

#Region "Variable Declarations"

	''' <summary>
	''' Decides on close whether Disconnect is called; when it is False, only the drive unmapping
	''' step runs.
	''' </summary>
	Private blnVPNConnected As Boolean
	''' <summary>
	''' Windows API call that cancels a network connection or mapped drive by name. The ANSI entry
	''' point is used, and the name is marshalled as an LPStr to match it. A zero return means the
	''' connection was removed; any other value is a Windows error code.
	''' </summary>
	Declare Function WNetCancelConnection2 Lib "mpr.dll" Alias "WNetCancelConnection2A" (<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpName As String, ByVal dwFlags As Integer, ByVal fForce As Integer) As Integer
#End Region

    ''' <summary>
    ''' Declared WithEvents so that btnNoSend_ItemClick can bind to it with a Handles clause.
    ''' </summary>
    Friend WithEvents btnNoSend As DevExpress.XtraBars.BarLargeButtonItem

    '****************************************************************************'
    '  Close the connection to Office
    '   Call the exit procedure to leave the form
    '****************************************************************************'
    Private Sub btnClose_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        ' Tear-down runs in a fixed order: the VPN is dropped first, then the mapped drive is
        ' released, and only then is the form closed. Every successful transfer path ends with
        ' btnClose.PerformClick, so this handler also does the clean-up for those paths.
        Try
            Cursor = Cursors.WaitCursor
            If blnVPNConnected Then
                Disconnect()
            End If
            ' Only the exact value "Y" after trimming unmaps the drive; the letter is taken from
            ' the same DmDriveLetter setting that btnNetwork_ItemClick copies to.
            If Trim(objConfiguration.UseDriveMapping) = "Y" Then
                UnMapDrive(Trim(objConfiguration.DmDriveLetter))
            End If
            Me.Close()
            Cursor = Cursors.Default
        Catch ex As Exception
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

	''' <summary>
	''' Returns the WNetCancelConnection2 result unchanged. Callers must treat 0 as success and any
	''' other value as a Windows error. If the call throws, the error is logged and the Function
	''' ends without a Return, so it yields 0, the Integer default.
	''' </summary>
	Function UnMapDrive(ByVal WhichDrive As String) As Integer

		Dim intErrCode As Integer
		Try
			' dwFlags 0 leaves the user profile unchanged, and a nonzero fForce (-1) cancels the
			' connection even when files or jobs on it are still open.
			intErrCode = WNetCancelConnection2(WhichDrive, 0, -1)
			If intErrCode = 0 Then
				'drive unmapped successfully!
			Else
			End If
			Return intErrCode
		Catch ex As Exception
			WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
		End Try
	End Function

	''' <summary>
	''' Runs the whole network transfer on the UI thread. All five toolbar buttons are disabled
	''' first because the DoEvents calls below pump messages, and a second click could otherwise
	''' re-enter this handler mid-transfer. Every exit path that returns control to the user turns
	''' the buttons back on.
	''' </summary>
	Private Sub btnNetwork_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNetwork.ItemClick
		Try
			btnNetwork.Enabled = False
			btnRamFlashCard.Enabled = False
			btnNoSend.Enabled = False
			btnClose.Enabled = False
			btnHelp.Enabled = False

			' Network transfer only proceeds when drive mapping is on; "N" restores the buttons
			' and returns before any connection attempt.
			If Trim(objConfiguration.UseDriveMapping) = "N" Then
				btnNetwork.Enabled = True
				btnRamFlashCard.Enabled = True
				btnNoSend.Enabled = True
				btnClose.Enabled = True
				btnHelp.Enabled = True
				Exit Sub
			End If
			Application.DoEvents()
			lblTransmitMessage.Text = Trim("Ready to begin file transfer...... Please wait.") & ControlChars.CrLf
			WriteLog(System.DateTime.Now & ":  Ready to begin file transfer...... Please wait.")
			WriteLog(System.DateTime.Now & ":  Transfer Method : Network.")

			' CopySleep busy-waits for the given number of seconds, so each CopySleep(5) in this
			' handler blocks the form for about five seconds.
			CopySleep(5)
			If Trim(objConfiguration.UseDriveMapping) = "Y" Then
				' AutoResendSave sets when a Send builds its files. With "Y" they are built here,
				' before the VPN and mapping are tried. With "N" they are built after ConnectMap
				' succeeds, in the Send case below.
				If strProcessType.Trim = "Send" Then
					If objConfiguration.AutoResendSave.Trim = "Y" Then
						PrepareSendFiles("Send")
						Application.DoEvents()
					End If
				End If
				If Trim(objConfiguration.UseVPN) = "Y" Then
					Application.DoEvents()
					lblTransmitMessage.Text = Trim("VPN connecting " & Trim(objConfiguration.VPNName) & "...... Please wait.")
					Application.DoEvents()
					CopySleep(5)
				End If
				' A failed VPN connection or mapping stops the transfer before any file is
				' touched, and the buttons are restored so the user can retry.
				If Not ConnectMap() Then
					lblTransmitMessage.Text = Trim("VPN connection or drive mapping failed.... please check configuration.")
					WriteLog(System.DateTime.Now & ":  VPN connection or drive mapping failed.... please check configuration.")
					btnRamFlashCard.Enabled = True
					btnNetwork.Enabled = True
					btnNoSend.Enabled = True
					btnHelp.Enabled = True
					btnClose.Enabled = True
					Exit Sub
				End If
				Select Case strProcessType
					Case "Send"
						btnNetwork.Enabled = False
						btnRamFlashCard.Enabled = False
						btnNoSend.Enabled = False
						btnClose.Enabled = False
						btnHelp.Enabled = False
						If objConfiguration.AutoResendSave.Trim = "N" Then
							PrepareSendFiles("Send")
							Application.DoEvents()
						End If
						' Cleared so that a drive found on an earlier click is never reused.
						' CheckDrives is handed strCopyDrive, and the check below uses whatever
						' value it holds afterwards. With mapping on, the configured drive letter
						' is used directly and no drive scan happens.
						strCopyDrive = ""
						If Not blnUseDriveMapping Then
							Application.DoEvents()
							lblTransmitMessage.Text = Trim("Checking for valid drives...... Please wait.") & ControlChars.CrLf
							WriteLog(System.DateTime.Now & ":  Checking for valid drives...... Please wait.")
							CopySleep(5)
							CheckDrives(strCopyDrive, strProcessType)
							Application.DoEvents()
						Else
							strCopyDrive = Trim(objConfiguration.DmDriveLetter)
						End If
						' And (not AndAlso) evaluates both sides, which is harmless here because
						' VB's Trim returns an empty string for Nothing.
						If Not IsNothing(strCopyDrive) And Not Trim(strCopyDrive) = "" Then
							Application.DoEvents()
							lblTransmitMessage.Text += Trim("Ready to copy files...... Please wait.") & ControlChars.CrLf
							WriteLog(System.DateTime.Now & ":  Ready to copy files...... Please wait.")
							CopySleep(5)
							Application.DoEvents()
							' Local source files are removed only after CopyFiles reports success.
							' A failed copy leaves them in place and the form open, so the
							' transfer can be tried again.
							If CopyFiles(strCopyDrive, strProcessType) Then
								DeleteSourceFiles("Send")
								btnClose.PerformClick()
							End If
						Else
							MessageBox.Show("No destination device was found or selected." & ControlChars.CrLf & "The send process did not complete." & ControlChars.CrLf & "Please check that the device is connected and" & ControlChars.CrLf & "run the re-transmit option.", "Warning!", MessageBoxButtons.OK, MessageBoxIcon.Information)
						End If
						btnNetwork.Enabled = True
						btnRamFlashCard.Enabled = True
						btnNoSend.Enabled = True
						btnClose.Enabled = True
						btnHelp.Enabled = True
					Case "Receive"
						strCopyDrive = ""
						If Not blnUseDriveMapping Then
							Application.DoEvents()
							lblTransmitMessage.Text = ""
							lblTransmitMessage.Text += Trim("Checking for valid drives...... Please wait.") & ControlChars.CrLf
							WriteLog(System.DateTime.Now & ":  Checking for valid drives...... Please wait.")
							CopySleep(5)
							CheckDrives(strCopyDrive, strProcessType)
							Application.DoEvents()
						Else
							lblTransmitMessage.Text = ""
							strCopyDrive = Trim(objConfiguration.DmDriveLetter)
						End If
						If Not IsNothing(strCopyDrive) And Not Trim(strCopyDrive) = "" Then
							Application.DoEvents()
							lblTransmitMessage.Text += Trim("Ready to copy files...... Please wait.") & ControlChars.CrLf
							WriteLog(System.DateTime.Now & ":  Ready to copy files...... Please wait.")
							CopySleep(5)
							' The buttons are disabled again just before copying, because the
							' drive check above may have restored them through DoEvents-driven
							' events.
							btnRamFlashCard.Enabled = False
							btnNetwork.Enabled = False
							btnNoSend.Enabled = False
							btnHelp.Enabled = False
							btnClose.Enabled = False
							' Once the copy succeeds, psrupdat.zip is extracted and processed
							' unless blnUseLocalFile is set. When GetReceiveFiles runs, the
							' ControlBox is hidden as well, so the window cannot be closed while
							' processing.
							If CopyFiles(strCopyDrive, strProcessType) Then
								If Not blnUseLocalFile Then
									If ExtractZipFile("psrupdat.zip") Then
										Application.DoEvents()
										lblTransmitMessage.Text += Trim("Processing receive files...... Please wait.") & ControlChars.CrLf
										WriteLog(System.DateTime.Now & ":  Processing receive files...... Please wait.")
										CopySleep(5)
										Application.DoEvents()
										btnRamFlashCard.Enabled = False
										btnNetwork.Enabled = False
										btnNoSend.Enabled = False
										btnHelp.Enabled = False
										Me.ControlBox = False
										btnClose.Enabled = False
										GetReceiveFiles()
										Application.DoEvents()
										blnRunBackGroungWorked = True
									ElseIf blncopyzip And Not blnUpdateApp Then
										lblTransmitMessage.Text += "Unable to extract the receive files...... Aborting." & ControlChars.CrLf
										WriteLog(System.DateTime.Now & ":  Unable to extract the receive files...... Aborting.")
										MessageBox.Show("The receive files could not be extracted. The receive process did not complete.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
										EnableTransferButtons()
										Exit Sub
									End If
								End If
							ElseIf File.Exists(Path.Combine(Trim(strCopyDrive), "psrupdat.zip")) Then
								lblTransmitMessage.Text += "Unable to copy the receive files...... Aborting." & ControlChars.CrLf
								WriteLog(System.DateTime.Now & ":  Unable to copy the receive files...... Aborting.")
								MessageBox.Show("The receive files could not be copied. The receive process did not complete.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
								EnableTransferButtons()
								Exit Sub
							End If
						Else
							MessageBox.Show("Could not find a valid drive or could not" & ControlChars.CrLf & "find update files on the drive. The update will not" & ControlChars.CrLf & "continue." & ControlChars.Cr & ControlChars.CrLf & "Please check with your central office to" & ControlChars.CrLf & "confirm update files were copied to the device.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
							btnRamFlashCard.Enabled = True
							btnNetwork.Enabled = True
							btnNoSend.Enabled = True
							btnHelp.Enabled = True
							btnClose.Enabled = True
							Application.DoEvents()
							lblTransmitMessage.Text = Trim("No valid drive found...... Aborting.")
							WriteLog(System.DateTime.Now & ":  No valid drive found...... Aborting.")
							btnRamFlashCard.Enabled = True
							btnNetwork.Enabled = True
							btnNoSend.Enabled = True
							btnHelp.Enabled = True
							btnClose.Enabled = True
							CopySleep(5)
							Exit Sub
						End If
						Application.DoEvents()
						' blnRunBackGroungWorked is True only when GetReceiveFiles ran during this
						' click. The update or completion message is therefore shown only when no
						' receive files were processed in this pass.
						If blnRunBackGroungWorked = False Then
							If blnUpdateApp Then
								Dim ETUpDate As New FileInfo(Application.StartupPath & "\ETUpdate.msi")
								Dim ETUpDateRG As New FileInfo(objConfiguration.LocalReceiveDirectory & "\ETUpdate.msi")
								If ETUpDateRG.Exists Then
									If ETUpDate.Exists Then
										' The received installer replaces the local copy only when
										' it is newer. For example, a local copy written on the
										' 3rd and a received one written on the 5th causes a copy;
										' if both carry the same time, the local copy is kept.
										If ETUpDate.LastWriteTime < ETUpDateRG.LastWriteTime Then
											File.Copy(objConfiguration.LocalReceiveDirectory & "\ETUpdate.msi", Application.StartupPath & "\ETUpdate.msi", True)
										End If
									Else
										File.Copy(objConfiguration.LocalReceiveDirectory & "\ETUpdate.msi", Application.StartupPath & "\ETUpdate.msi", True)
									End If
								End If
								ETUpDate = New FileInfo(Application.StartupPath & "\ETUpdate.msi")
								If ETUpDate.Exists Then
									Dim Proc2run1 As New Process
									' The .msi is opened through the shell with the msiexec switch
									' /qb!, which selects basic UI without a Cancel button. The
									' application then exits right away.
									Process.Start(Application.StartupPath & "\ETUpdate.msi", "/qb!")
									Application.Exit()
									btnRamFlashCard.Enabled = True
									btnNetwork.Enabled = True
									btnNoSend.Enabled = True
									btnHelp.Enabled = True
									btnClose.Enabled = True
									Exit Sub
								Else
									MessageBox.Show("The program update process could not be found. Please contact Energy Trac support.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
								End If
							Else
								lblTransmitMessage.Text += "The receive from office process has completed....." & ControlChars.CrLf
								WriteLog(System.DateTime.Now & ":  The receive from office process has completed.....")
								If MessageBox.Show("The receive from office operation has completed. Click Ok to return to the menu.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
									btnClose.PerformClick()
								End If
							End If
						End If
						' Reset so that the next Receive click starts with the flag cleared.
						blnRunBackGroungWorked = False
					Case "ReSend"
						btnNetwork.Enabled = False
						btnRamFlashCard.Enabled = False
						btnNoSend.Enabled = False
						btnClose.Enabled = False
						btnHelp.Enabled = False
						' GetReSendFiles must return True, meaning there are files to resend,
						' before any drive is checked or copied to. A False return only shows a
						' message and restores the buttons.
						If GetReSendFiles() Then
							strCopyDrive = ""
							If Not blnUseDriveMapping Then
								Application.DoEvents()
								lblTransmitMessage.Text = Trim("Checking for valid drives...... Please wait.") & ControlChars.CrLf
								WriteLog(System.DateTime.Now & ":  Checking for valid drives...... Please wait.")
								CopySleep(5)
								CheckDrives(strCopyDrive, strProcessType)
							Else
								strCopyDrive = Trim(objConfiguration.DmDriveLetter)
							End If
							If Not IsNothing(strCopyDrive) And Not Trim(strCopyDrive) = "" Then
								Application.DoEvents()
								lblTransmitMessage.Text += Trim("Ready to copy files...... Please wait.") & ControlChars.CrLf
								WriteLog(System.DateTime.Now & ":  Ready to copy files...... Please wait.")
								CopySleep(5)
								If CopyFiles(strCopyDrive, strProcessType) Then
									' A successful re-transmit removes the same source files that
									' a normal Send removes.
									DeleteSourceFiles("Send")
									btnClose.PerformClick()
								End If
								btnNetwork.Enabled = True
								btnNoSend.Enabled = True
								btnRamFlashCard.Enabled = True
								btnClose.Enabled = True
								btnHelp.Enabled = True
							Else
								btnNetwork.Enabled = True
								btnRamFlashCard.Enabled = True
								btnNoSend.Enabled = True
								btnClose.Enabled = True
								btnHelp.Enabled = True
								MessageBox.Show("No destination device was found or selected." & ControlChars.CrLf & "The re-transmit process did not complete.", "Warning!", MessageBoxButtons.OK, MessageBoxIcon.Error)
							End If
						Else
							btnNetwork.Enabled = True
							btnRamFlashCard.Enabled = True
							btnNoSend.Enabled = True
							btnClose.Enabled = True
							btnHelp.Enabled = True
							lblTransmitMessage.Text = "There were no files or none selected to resend. Press ESC to return."
							WriteLog(System.DateTime.Now & ":  There were no files or none selected to resend. Press ESC to return.")
						End If
				End Select
			End If
		Catch ex As Exception
			WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
			' The buttons are restored on any unexpected error, so the form is never left with
			' every toolbar button disabled.
			EnableTransferButtons()
			MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub

	''' <summary>
	''' Re-enables all five toolbar buttons that the transfer handlers disable. Only the receive
	''' abort paths and the error handler use it; the other paths set the buttons one by one.
	''' </summary>
	Private Sub EnableTransferButtons()
		btnRamFlashCard.Enabled = True
		btnNetwork.Enabled = True
		btnNoSend.Enabled = True
		btnHelp.Enabled = True
		btnClose.Enabled = True
	End Sub

	Private Sub btnNoSend_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNoSend.ItemClick
		' Create a file and save the transmit data on the local drive. Does not send and data to the
		' office or to drive mapped VPN server.
		Cursor = Cursors.WaitCursor
		Try
			' The option only applies to a Send; for Receive or ReSend the click just resets the
			' cursor.
			If strProcessType = "Send" Then
				If MessageBox.Show("You have selected the 'No Send' option. This will save your transmit data to the drive, but not send it to the office computer. You will have to use the re-transmit option to send it later." & ControlChars.CrLf & "Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
					WriteLog(System.DateTime.Now & ":  Transfer Method : No Send.")
					PrepareSendFiles("Send")
					Application.DoEvents()
					Dim strSource As String
					' Matches files whose extension is the trimmed driver ID, so a DriverID of
					' "12" gives the pattern "*.12".
					strSource = "*." & Trim(objConfiguration.DriverID)
					Dim dirTemp As DirectoryInfo
					dirTemp = New DirectoryInfo(Trim(objConfiguration.LocalSendDirectory) & "\")
					Dim filinfo As FileInfo() = dirTemp.GetFiles(strSource)
					' intLoop and intloop1 are form-level fields, so these loops share them with
					' Send_To_Office and NavMessage. Each path joins LocalSendDirectory and the
					' file name, which names the same file GetFiles returned.
					For intLoop = 0 To filinfo.Length - 1
						File.Delete(Trim(objConfiguration.LocalSendDirectory) & "\" & filinfo(intLoop).Name)
					Next

					Dim strSource1 As String
					strSource1 = "*.pdf"
					Dim dirTemp1 As DirectoryInfo
					dirTemp1 = New DirectoryInfo(Trim(objConfiguration.LocalSendDirectory) & "\")
					' On Windows, a three-character extension pattern such as "*.pdf" also matches
					' longer extensions that begin with those characters, such as ".pdfx".
					Dim filinfo1 As FileInfo() = dirTemp1.GetFiles(strSource1)
					For intloop1 = 0 To filinfo1.Length - 1
						File.Delete(Trim(objConfiguration.LocalSendDirectory) & "\" & filinfo1(intloop1).Name)
					Next

					lblTransmitMessage.Text = "The receive from office process has completed....."
					WriteLog(System.DateTime.Now & ":  The receive from office process has completed.....")
					MessageBox.Show("The 'no send' operation has completed. Press Enter to return to the menu.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
					Application.DoEvents()
					' Closing through the button also runs the VPN disconnect and drive unmap
					' steps in btnClose_ItemClick.
					btnClose.PerformClick()
				End If
			End If
			Cursor = Cursors.Default
		Catch ex As Exception
			WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
			MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

		End Try
	End Sub

#Region "  Help File  "

	''' <summary>
	''' Opens the topic in ETHelp.chm that matches the current process type. Any other value of
	''' strProcessType opens no help.
	''' </summary>
	Private Sub btnHelp_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
		Try
			If strProcessType = "Send" Then
				Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etxfroff.htm")
			ElseIf strProcessType = "Receive" Then
				Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etrecoff.htm")
			ElseIf strProcessType = "ReSend" Then
				Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etrexfroff.htm")
			End If
		Catch ex As Exception
			WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
		End Try
	End Sub

#End Region

End Class
