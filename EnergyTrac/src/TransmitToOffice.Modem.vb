Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Management
Imports RenroRia
Imports System.IO.Ports
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Partial Public Class TransmitToOffice
    Inherits _Base

    ''' <summary>
    ''' Toolbar buttons that the transfer code disables while it works and enables again when it
    ''' stops early.
    ''' </summary>
    Friend WithEvents btnClose As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnRamFlashCard As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnNetwork As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents btnHelp As DevExpress.XtraBars.BarLargeButtonItem

    ''' <summary>
    ''' Root of the drive AutoReceive copies from. It is set by CheckDrives or taken from
    ''' DmDriveLetter, and cleared at the start of each AutoReceive so that an empty value means no
    ''' drive was found.
    ''' </summary>
    Private strCopyDrive As String      'Which drive are we going to access for file update ?  - 09/08/2008
    ''' <summary>
    ''' Set to True in AutoReceive only after the received files were unpacked and posted. While it
    ''' is False, AutoReceive goes on to the installer or completion step. It is reset at the end of
    ''' each run.
    ''' </summary>
    Private blnRunBackGroungWorked As Boolean   'Worker - 09/23/2008
    ''' <summary>
    ''' Full path of rasdial, filled by GetRASFile. It keeps its previous value when neither Windows
    ''' folder exists.
    ''' </summary>
    Private strRASFile As String    '02/23/2009
    ''' <summary>
    ''' When True, the configured mapped drive letter is used instead of scanning for a removable
    ''' drive.
    ''' </summary>
    Private blnUseDriveMapping As Boolean   '02/23/2009

    ''' <summary>
    ''' Clears the rollback flag and version in the config table first. It then copies "N" and an
    ''' empty version into objConfiguration so later reads in this session match the stored values.
    ''' </summary>
    Private Sub UpdateRollBack()
        Try
            objclsFileTransfer.UpdateRollBackFlag(strErrMsg)            'Update the RollBack Flag In Config table     - 02/23/2009
            objclsFileTransfer.UpdateRollBackVersion(strErrMsg)         'Update the RollBack Version In Config table - 02/23/2009
            objConfiguration.RollBackFlag = "N"
            objConfiguration.RollBackVersion = ""
            Application.DoEvents()
            Me.Refresh()
        Catch exp As Exception
            WriteLog("Transmit/Receive files: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when UseVPN is "Y" and a VPN name is set. The name is wrapped in double quotes so
    ''' a name with spaces reaches rasdial as one argument, for example "Office VPN" /disconnect.
    ''' </summary>
    Private Sub Disconnect() 'Disconnect the VPN Account - 02/23/2009
        Dim iRetCode As Integer
        Dim strDisconnect As String
        Try
            If Trim(objConfiguration.UseVPN) = "Y" Then
                If Trim(objConfiguration.VPNName) <> "" Then
                    strDisconnect = Chr(34) & Trim(objConfiguration.VPNName) & Chr(34) & " /disconnect"
                    GetRASFile()                                                                                     'System32 - XP ; Winnt - 2k - 02/23/2009
                    Application.DoEvents()
                    Me.Refresh()
                    ' With Wait set to True, Shell returns 0 when rasdial ends within the 60000 ms
                    ' timeout, and a non-zero process ID when the wait runs out. A non-zero value
                    ' here therefore means the disconnect had not finished after 60 seconds.
                    iRetCode = Shell(strRASFile & " " & strDisconnect, AppWinStyle.Hide, True, 60000)                'Disconnect the VPN connection - 02/23/2009
                    Application.DoEvents()
                    Me.Refresh()
                    If iRetCode <> 0 Then
                        MessageBox.Show("The VPN connection has failed with error code - " & Trim(iRetCode) & ". Please check the settings in the configuration and try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                End If
            End If
        Catch exp As Exception
            WriteLog("Transmit/Receive files: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Chooses the rasdial path by which Windows folder exists. C_Windows is checked before
    ''' C_Winnt, so a machine with both folders gets System32_Rasdial.
    ''' </summary>
    Private Sub GetRASFile()    'Get the Location Of the rasdial.exe file - 02/23/2009
        Try
            If Directory.Exists(objConfiguration.C_Windows) Then        'XP
                strRASFile = objConfiguration.System32_Rasdial
            ElseIf Directory.Exists(objConfiguration.C_Winnt) Then      'Win2k
                strRASFile = "C:\Winnt\System32\Rasdial.exe"
            End If
            Application.DoEvents()
            Me.Refresh()
        Catch exp As Exception
            WriteLog("Transmit/Receive files: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a Yes/No confirmation, then dispatches on strProcessType to CaseSend, CaseReceive
    ''' or CaseReSend. A No restores the label and cursor and returns. Any other process type only
    ''' resets the cursor.
    ''' </summary>
    Private Sub btnModem_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnModem.ItemClick
        lblTransmitMessage.Text = Trim("Ready to begin file transfer...... Please wait.")
        WriteLog(Date.Now() & ":  Ready to begin file transfer...... Please wait.")
        WriteLog(Date.Now() & ":  Transfer Method : Modem.")
        Cursor = Cursors.WaitCursor
        Try
            CopySleep(5)                            'Insert a dealy - 09/08/2008
            Application.DoEvents()
            Me.Refresh()

            Select Case strProcessType              'Transmit or receive file - 09/08/2008
                Case Is = "Send"
                    If MessageBox.Show("You have selected the 'Modem' option. This is exclusively used for transmitting via a Local Area Network." & vbCrLf & "Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                        ' Restores the column header. "File Description" is 16 characters, so 34
                        ' spaces pad it out to column 50 before "Record Count/Status".
                        lblTransmitMessage.Text = Trim("File Description") & Space(50 - Len(Trim("File Description"))) & "Record Count/Status"
                        Cursor = Cursors.Default
                        Exit Sub
                    End If
                    CaseSend()                  'Send  - 09/08/2008
                    Application.DoEvents()      'Yield to other threads for monitoring modem status - 09/08/2008
                    Me.Refresh()
                Case Is = "Receive"
                    If MessageBox.Show("You have selected the 'Modem' option. This is exclusively used for transmitting via a Local Area Network." & vbCrLf & "Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                        lblTransmitMessage.Text = Trim("Select Transmission Method......")
                        WriteLog(Date.Now() & ":  Select Transmission Method......")
                        Cursor = Cursors.Default
                        Exit Sub
                    End If
                    CaseReceive()               'Receive said files - 09/08/2008
                    Application.DoEvents()      'Yield to other threads for monitoring modem status - 09/08/2008
                    Me.Refresh()
                Case Is = "ReSend"
                    If MessageBox.Show("You have selected the 'Modem' option. This is exclusively used for transmitting via a Local Area Network." & vbCrLf & "Do you want to continue?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                        lblTransmitMessage.Text = Trim("Select Transmission Method......")
                        Cursor = Cursors.Default
                        Exit Sub
                    End If
                    CaseReSend()                  'Send  - 09/08/2008
                    Application.DoEvents()      'Yield to other threads for monitoring modem status - 09/08/2008
                    Me.Refresh()
            End Select
            ' The cursor is reset on each exit path, including the Catch below.
            Cursor = Cursors.Default
        Catch exp As Exception
            Cursor = Cursors.Default
            WriteLog("Transmit/Receive files: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Receives from a removable or mapped drive: it finds the drive, copies the office files, and
    ''' unpacks and posts psrupdat.zip. If nothing was posted, it either starts the program
    ''' installer or reports completion.
    ''' </summary>
    Private Sub AutoReceive()
        ' Cleared first so that a CheckDrives scan that finds nothing leaves it empty, which leads
        ' to the abort branch below.
        strCopyDrive = ""
        Try
            GetSendReceiveData("Receive")
            If blnUseDriveMapping = False Then      'If Drive not Mapped - 02/23/2009
                Application.DoEvents()
                lblTransmitMessage.Text = Trim("Checking for valid drives...... Please wait.") & vbCrLf
                WriteLog(Date.Now() & ":  Checking for valid drives...... Please wait.")
                CopySleep(5)
                Application.DoEvents()
                CheckDrives(strCopyDrive, strProcessType)
            Else
                lblTransmitMessage.Text = ""
                strCopyDrive = Trim(objConfiguration.DmDriveLetter)
            End If

            ' A value of Nothing and a blank value both mean that no drive is available.
            If (strCopyDrive Is Nothing) = False And Trim(strCopyDrive) <> "" Then
                Application.DoEvents()
                lblTransmitMessage.Text += Trim("Ready to copy files...... Please wait.") & vbCrLf
                WriteLog(Date.Now() & ":  Ready to copy files...... Please wait.")
                CopySleep(5)
                Application.DoEvents()

                ' CopyFiles returns True when at least one file was copied. For a receive, it also
                ' sets blnUpdateApp from the ETUpdate.msi on the drive.
                If CopyFiles(strCopyDrive, strProcessType) Then         'Actualy Copy files to local machine - 10/03/2007
                    ' When blnUseLocalFile is True, nothing is unpacked or posted.
                    ' blnRunBackGroungWorked then stays False, so the installer or completion
                    ' branch runs.
                    If blnUseLocalFile = False Then                     'If not first installation - 07/26/2010
                        Application.DoEvents()
                        If ExtractZipFile("psrupdat.zip") Then              'Unzip files ONLY in incoming dir (local) - 09/05/07
                            Application.DoEvents()
                            lblTransmitMessage.Text += Trim("Processing receive files...... Please wait.") & vbCrLf
                            WriteLog(Date.Now() & ":  Processing receive files...... Please wait.")
                            CopySleep(5)
                            Application.DoEvents()
                            ' The buttons and control box are disabled while posting so the form
                            ' cannot be closed and no other transfer can start. They are not
                            ' re-enabled in this method.
                            btnRamFlashCard.Enabled = False             'Disable all buttons from being pressed - 12/24/07
                            btnNetwork.Enabled = False
                            btnHelp.Enabled = False
                            ControlBox = False
                            btnClose.Enabled = False

                            GetReceiveFiles()                           'Post/Unpack files to local DB - 10/04/2007
                            Application.DoEvents()
                            blnRunBackGroungWorked = True               'Since we are here without any error - We can now run the backgound worker task - 09/23/2008
                        End If
                    End If
                End If
            Else
                MessageBox.Show("Could not find a valid drive or could not find update files on the drive. The update will not continue." & vbCrLf & "Please check with your central office to confirm update files were copied to the device.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                btnNetwork.Enabled = True               'Enable all buttons - 08/13/2008
                btnRamFlashCard.Enabled = True
                btnClose.Enabled = True
                btnHelp.Enabled = True
                Application.DoEvents()
                lblTransmitMessage.Text = Trim("No valid drive found...... Aborting. Click close button to exit.")
                CopySleep(5)
                Application.DoEvents()
                Exit Sub
            End If

            Application.DoEvents()

            ' The flag is still False here when copying, extraction or posting did not happen, and
            ' only then are the installer or completion message handled. After a successful post
            ' this block is skipped.
            If blnRunBackGroungWorked = False Then  'Some error has occured. So we are done - 09/23/2008
                CopySleep(5)
                If blnUpdateApp = True Then         'is it an apllication upgrade ?
                    'Use the ETUpdate.msi going to overwrite the existing file into it's own directory without fail
                    Dim filMSI As FileInfo = New FileInfo(Application.StartupPath & "\ETUpdate.msi")
                    Dim filMSI1 As FileInfo = New FileInfo(objConfiguration.LocalReceiveDirectory & "\ETUpdate.msi")

                    Application.DoEvents()
                    ' The received installer replaces the one in the startup folder only when that
                    ' copy is missing or has an earlier write time.
                    If filMSI1.Exists = True Then                       'Look for the file in the incoming dir
                        If filMSI.Exists = True Then                    'check file time stamp and overwrite with newer file
                            If filMSI.LastWriteTime < filMSI1.LastWriteTime Then
                                File.Copy(objConfiguration.LocalReceiveDirectory & "\ETUpdate.msi", Application.StartupPath & "\ETUpdate.msi", True)
                            End If
                        Else
                            File.Copy(objConfiguration.LocalReceiveDirectory & "\ETUpdate.msi", Application.StartupPath & "\ETUpdate.msi", True)
                        End If
                    End If

                    Dim filMSI2 As FileInfo = New FileInfo(Application.StartupPath & "\ETUpdate.msi")
                    If filMSI2.Exists = True Then
                        Dim p As System.Diagnostics.Process
                        p = New System.Diagnostics.Process()
                        ' Starts the installer with the Windows Installer switch /qb!, which shows
                        ' a basic UI without a cancel button, then exits the application at once.
                        System.Diagnostics.Process.Start(Application.StartupPath & "\ETUpdate.msi", "/qb!")
                        Application.Exit()
                        Exit Sub
                    Else
                        ' Reached when, after the copy step, there is still no installer in the
                        ' startup folder.
                        MessageBox.Show("The program update process could not be found. Please contact Energy Trac support.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    lblTransmitMessage.Text += "The receive from office process has completed....."
                    WriteLog(Date.Now() & ": The receive from office process has completed.....")
                    If MessageBox.Show("The receive from office operation has completed. Click Ok to return to the menu.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then

                    End If
                    Application.DoEvents()
                End If
            End If

            ' Reset so the next AutoReceive starts from False.
            blnRunBackGroungWorked = False
        Catch exp As Exception
            WriteLog("Transmit/Receive files: Error Message:" & exp.Message & "Error Description :" & exp.StackTrace & " Line No: " & FindLineNumber(exp))
            MessageBox.Show(exp.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
