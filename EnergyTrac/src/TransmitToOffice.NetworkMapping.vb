Imports RenroRia
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Diagnostics
Imports System.Management

Partial Public Class TransmitToOffice
    Inherits _Base

    ''' <summary>
    ''' When True, the form stays open after the completion message is acknowledged; when False, the
    ''' close button is clicked automatically.
    ''' </summary>
    Private blnAutoReceive As Boolean
    ''' <summary>
    ''' The version check only opens the update package when this array holds at least one entry; an
    ''' empty array makes the check report that no update is needed.
    ''' </summary>
    Private fiFilesmsi() As System.IO.FileInfo

#Region "Network mapping"

    ''' <summary>
    ''' Returns True when drive mapping is not configured, or when the share is mapped and
    ''' reachable. Returns False after showing a message when a VPN dial, VPN reachability check,
    ''' mapping or directory check fails. If an exception is caught it is only logged, and the
    ''' function falls through with the Boolean default of False.
    ''' </summary>
    Private Function ConnectMap() As Boolean

        Dim intResult As Integer
        Dim strLine As String = ""
        Dim strVPNAccess As String
        Dim intVPNLoop As Integer
        Dim intAddrLoop As Integer
        Dim objMgmtPath As System.Management.ManagementObject
        Dim colMgmtPath As System.Management.ManagementObjectCollection
        Dim objMgmgPathEnum As System.Management.ManagementObjectSearcher
        Dim Item As Management.ManagementObject
        Try
            'Drive Mapping: To a drive letter
            If objConfiguration.UseDriveMapping = "Y" Then

                'Only check VPN if there is a directory, drive letter and an Ip address entered.
                If Not (Trim(objConfiguration.DmDirectory) = "") And Not (Trim(objConfiguration.DmDriveLetter) = "") And Not (Trim(objConfiguration.DmServerIp) = "") Then

                    ' Builds the dialer arguments as a quoted connection name followed by user
                    ' name and password, e.g. name Office, user jsmith and password pw give
                    ' "Office" jsmith pw. The quotes keep a name containing spaces together as one
                    ' argument.
                    strVPNAccess = """" & Trim(objConfiguration.VPNName) & """ " & Trim(objConfiguration.VPNUserName) & " " & Trim(objConfiguration.VPNUserPwd)

                    ' The VPN step runs only when UseVPN is "Y"; otherwise the code goes straight
                    ' to unmapping and mapping the drive.
                    If Trim(objConfiguration.UseVPN) = "Y" Then
                        'Connect using VPN
                        'First, see if we need to open a VPN to the network
                        'To do this, the VPN Name, user name and the user password must be populated
                        If Not (Trim(objConfiguration.VPNName) = "") And Not (Trim(objConfiguration.VPNUserName) = "") And Not (Trim(objConfiguration.VPNUserPwd) = "") Then

                            ' Sets strRASFile, the program launched below; it must run before the
                            ' Shell call.
                            GetRASFile()

                            Application.DoEvents()

                            ' Outer loop: up to three dial attempts. Each one is followed by up to
                            ' three pings of the server, so at most nine pings run before the
                            ' timeout message.
                            intVPNLoop = 1
                            Do While True
                                If intVPNLoop > 3 Then
                                    MessageBox.Show("The VPN connection has timed out and processing will not continue." & vbCrLf & "Please check the settings in the configuration and try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                    Return False
                                Else
                                    ' With Wait set to True, Shell returns zero when the dialer
                                    ' exits within the 60000 ms timeout, and returns the process
                                    ' ID if it is still running. Any nonzero value therefore stops
                                    ' the whole process on the first attempt instead of retrying.
                                    intResult = Shell(strRASFile & " " & strVPNAccess, AppWinStyle.Hide, True, 60000)
                                    If intResult <> 0 Then
                                        MessageBox.Show("The VPN connection shell has failed with error code - " & Trim(CStr(intResult)) & "." & vbCrLf & "Please check the settings in the configuration and try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                                        Return False
                                    Else
                                        ' Inner loop: pings the server up to three times and stops
                                        ' early on the first successful reply.
                                        intAddrLoop = 1
                                        Do While True
                                            If intAddrLoop > 3 Then
                                                Exit Do
                                            Else
                                                objMgmtPath = New System.Management.ManagementObject
                                                ' Cleared before each ping, so only a reply to the
                                                ' current query can end the loops.
                                                blnVPNConnected = False
                                                ' Backslashes are stripped so that a UNC-style
                                                ' setting such as \\SERVER\ becomes the host name
                                                ' SERVER. Single quotes are escaped so the value
                                                ' stays inside the WQL string literal.
                                                objMgmgPathEnum = New System.Management.ManagementObjectSearcher("Select StatusCode From Win32_PingStatus Where address = '" & Trim(Replace(objConfiguration.DmServerIp, "\", "", 1, -1, CompareMethod.Text)).Replace("'", "\'") & "'")
                                                colMgmtPath = objMgmgPathEnum.Get
                                                For Each Item In colMgmtPath
                                                    objMgmtPath = Item
                                                    ' A Win32_PingStatus StatusCode of 0 means the host
                                                    ' replied.
                                                    If Convert.ToInt32(objMgmtPath.Item("StatusCode")) = 0 Then
                                                        blnVPNConnected = True
                                                        Exit For
                                                    End If
                                                Next
                                            End If
                                            If blnVPNConnected = True Then
                                                Exit Do
                                            End If
                                            intAddrLoop += 1
                                        Loop
                                    End If
                                End If
                                ' If none of the three pings succeeded, the dialer is run again on
                                ' the next pass.
                                If blnVPNConnected = True Then
                                    Exit Do
                                End If
                                intVPNLoop += 1
                            Loop
                        Else
                            ' Reached when UseVPN is "Y" but the VPN name, user name or password
                            ' is blank.
                            MessageBox.Show("The VPN Name was blank and no connection can be made." & vbCrLf & "Please check the settings in the configuration and try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            blnVPNConnected = False
                            Return False
                        End If
                    End If

                    'Unmap the drives before trying to map
                    intResult = UnMapDrive(objConfiguration.DmDriveLetter)

                    ' Trim only affects the literal here; the text is appended to the running
                    ' on-screen log and also written to the log file.
                    lblTransmitMessage.Text &= Trim("Mapping network drive...... Please wait.") & vbCrLf
                    WriteLog(CStr(DateTime.Now) & ":  Mapping network drive...... Please wait.")

                    ' Credentials are passed only when both user name and password are set.
                    ' Otherwise both go as Nothing, so the connection uses the current user's
                    ' default credentials.
                    If Not (Trim(objConfiguration.DmUserName) = "") And Not (Trim(objConfiguration.DmUserPwd) = "") Then
                        intResult = MapDrive(Trim(objConfiguration.DmDriveLetter), Trim(objConfiguration.DmServerIp), Trim(objConfiguration.DmDirectory), Trim(objConfiguration.DmUserName), Trim(objConfiguration.DmUserPwd))
                    Else
                        intResult = MapDrive(Trim(objConfiguration.DmDriveLetter), Trim(objConfiguration.DmServerIp), Trim(objConfiguration.DmDirectory), Nothing, Nothing)
                    End If

                    ' Turns the Win32 error code returned by WNetAddConnection2 into readable text
                    ' for the message box. A nonzero code not listed here leaves strLine empty, so
                    ' the message shows only the number.
                    Select Case intResult
                        Case 5
                            strLine = "The caller does not have access to the network resource."
                        Case 85
                            strLine = "The local device specified by the lpLocalName member" & vbCrLf & _
                                      "is already connected to a network resource."
                        Case 66
                            strLine = "The type of local device and the type of network resource do not match."
                        Case 1200
                            strLine = "The value specified by lpLocalName is invalid."
                        Case 67
                            strLine = "The value specified by the lpRemoteName member is not" & vbCrLf & _
                                       "acceptable to any network resource provider," & vbCrLf & _
                                       "either because the resource name is invalid," & vbCrLf & _
                                       "or because the named resource cannot be located."
                        Case 1206
                            strLine = "The user profile is in an incorrect format."
                        Case 1204
                            strLine = "The value specified by the lpProvider member does not match any provider."
                        Case 170
                            strLine = "The router or provider is busy, possibly initializing." & vbCrLf & _
                                       "The caller should retry."
                        Case 1223
                            strLine = "The attempt to make the connection was canceled by the" & vbCrLf & _
                                       "user through a dialog box from one of the network" & vbCrLf & _
                                       "resource providers, or by a called resource."
                        Case 1205
                            strLine = "The system is unable to open the user profile to process" & vbCrLf & _
                                      "persistent connections."
                        Case 1202
                            strLine = "An entry for the device specified by lpLocalName is already" & vbCrLf & _
                                      "in the user profile."
                        Case 1208
                            strLine = "A network-specific error occurred. Call the WNetGetLastError" & vbCrLf & _
                                       "function to obtain a description of the error."
                        Case 86
                            strLine = "The specified password is invalid and the CONNECT_INTERACTIVE flag is not set."
                        Case 1203
                            strLine = "The operation cannot be performed because a network component is" & vbCrLf & _
                                       "not started or because a specified name cannot be used."
                        Case 1222
                            strLine = "The network is unavailable."
                        Case 53
                            strLine = "The destination machine or configured path was not found."
                    End Select

                    ' Both branches report the same failure. The AutoResendSave branch also tells
                    ' the user the files are kept for a later retransmission.
                    If intResult <> 0 Then
                        'MapDrive failed due to a network error or other error.
                        If objConfiguration.AutoResendSave = "Y" Then
                            MessageBox.Show("The drive mapping failed with error code - " & Trim(CStr(intResult)) & "." & vbCrLf & strLine & vbCrLf & "Please check the settings in the configuration and try again." & vbCrLf & vbCrLf & "The files have been processed and are ready for retransmission" & vbCrLf & "when the drive mapping configuration is valid and operational.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Else
                            MessageBox.Show("The drive mapping failed with error code - " & Trim(CStr(intResult)) & "." & vbCrLf & strLine & vbCrLf & "Please check the settings in the configuration and try again.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                        Return False
                    Else
                        ' Lets the UI repaint before the file-system check on the new mapping.
                        Application.DoEvents()

                        'Valid drive mapped, now check to make sure that the connected mapped drive letter has a valid directory. 
                        If System.IO.Directory.Exists(Trim(objConfiguration.DmDriveLetter)) = False Then
                            MessageBox.Show("The system failed to find a valid directory." & vbCrLf & "Please check the settings in the configuration and try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Return False
                        End If
                        ' Records that later transfer steps should go through the mapped drive.
                        blnUseDriveMapping = True
                    End If
                Else
                    ' Mapping is configured but the directory, drive letter or server setting is
                    ' blank, so mapping is turned off and the function still returns True.
                    blnUseDriveMapping = False
                End If

            End If
            Application.DoEvents()
            Return True

        Catch ex As Exception
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Function
    ''' <summary>
    ''' Map a network drive by network path: eg \\SERVER\SHARED FILES
    ''' </summary>
    Function MapDrive(ByVal WhichDrive As String, ByVal UNC As String, ByVal MyShare As String, ByVal MyUser As String, ByVal MyPass As String) As Integer

        ' Returns the raw result of WNetAddConnection2: 0 on success, otherwise a Win32 error
        ' code. If an exception is caught it is only logged, and the function returns the Integer
        ' default of 0, which callers read as success.
        Try
            Dim intResult As Integer
            Dim objResource As NETRESOURCE

            ' The values are the standard NETRESOURCE constants: global network scope, disk
            ' resource type, generic display type and connectable usage, so the share is mapped as
            ' a disk drive.
            objResource.dwScope = 2
            objResource.dwType = 1
            objResource.dwDisplayType = 0
            objResource.dwUsage = 1

            objResource.lpLocalName = WhichDrive       ' Local machine drive letter
            ' Server and share are joined with no separator, so the server setting must end with a
            ' backslash. For example, \\SERVER\ plus Data gives \\SERVER\Data.
            objResource.lpRemoteName = UNC & MyShare   ' Remote machine & share

            ' The API takes the password before the user name, which matches this argument order.
            ' Flags of 0 means the mapping is not saved to the user profile for reconnection at
            ' logon.
            intResult = WNetAddConnection2(objResource, MyPass, MyUser, 0)

            Return intResult

        Catch ex As Exception
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Function

#End Region

    'used when background worker completes
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Hides the progress indicators as soon as the background transfer reports completion.
        LabelControl1.Visible = False
        ProgressBarControl2.Hide()
        MarqueeProgressBarControl1.Visible = False

        '************************************************************************************************
        'Determine if the background thread is finished with the file transfer process.
        '************************************************************************************************
        blnBackgroundThread = True

        ' Compare the update package already beside the executable with the one received from the
        ' office.
        Dim ofiEnergyTracMSI As System.IO.FileInfo
        Dim nfiEnergyTracMSI As System.IO.FileInfo

        Try
            'Keep checking if the file transfer thread is completed.
            Do While True
                ' The flag is set just above, so this loop pumps pending messages, repaints and
                ' exits on its first pass.
                If blnBackgroundThread = True Then
                    Application.DoEvents()
                    Me.Refresh()
                    Exit Do
                End If
            Loop

            ' Reset so that the next transfer starts with the flag cleared.
            blnBackgroundThread = False
            '************************************************************************************************

            'Update messages for confirmation of primary tables
            Application.DoEvents()

            lblTransmitMessage.Text &= Trim("Confirming primary tables...... Please wait.") & vbCrLf

            WriteLog(CStr(DateTime.Now) & ":  Confirming primary tables...... Please wait.")
            Application.DoEvents()

            'Update label to show what is now being processed.
            lblTransmitMessage.Text &= Trim("Checking received count...... Please wait.") & vbCrLf

            ' Pauses through CopySleep before counting received records, then checks counts before
            ' the source files are removed.
            CopySleep(5)
            Application.DoEvents()
            CheckReceiveCounts()

            'Update label to show what is now being processed.
            lblTransmitMessage.Text &= Trim("Removing source files...... Please wait.") & vbCrLf
            ' Removes the received source files only after the counts have been checked.
            DeleteSourceFiles("Receive")

            'After the sourcefiles are removed set consolidation.
            'Update label to show what is now being processed.
            If objConfiguration.ConsolodationSwitch = "Y" Then
                Application.DoEvents()
                lblTransmitMessage.Text &= Trim("Setting consolidation records...... Please wait.") & vbCrLf
                WriteLog(CStr(DateTime.Now) & ":  Setting consolidation records...... Please wait.")
                CopySleep(5)
                ' Runs only when the consolidation switch is "Y", after the source files have been
                ' deleted.
                SetConsolodation()
            End If

            'Check to see if the application needs to be updated
            If blnUpdateApp Then
                ' Copies the received package next to the executable when no copy exists there or
                ' the local copy has an older last-write time. If no package was received, any
                ' existing local copy is still used.
                ofiEnergyTracMSI = New IO.FileInfo(Application.StartupPath & "\ETUpdate.msi")
                nfiEnergyTracMSI = New IO.FileInfo(objConfiguration.LocalReceiveDirectory & "\ETUpdate.msi")

                'Test to see if the file needs to be downloaded again because it is not the most recent version or the file does not exist.
                If nfiEnergyTracMSI.Exists Then
                    If ofiEnergyTracMSI.Exists Then
                        'Compare files
                        If ofiEnergyTracMSI.LastWriteTime < nfiEnergyTracMSI.LastWriteTime Then
                            'Older file exists, the last write time of the original file is early than the last write time fo the file from the office. Download the most recent file again.
                            System.IO.File.Copy(objConfiguration.LocalReceiveDirectory & "\ETUpdate.msi", Application.StartupPath & "\ETUpdate.msi", True)
                        End If
                    Else
                        'No file exists download the most recent file again.
                        System.IO.File.Copy(objConfiguration.LocalReceiveDirectory & "\ETUpdate.msi", Application.StartupPath & "\ETUpdate.msi", True)
                    End If
                End If

                Application.DoEvents()
                ofiEnergyTracMSI = New IO.FileInfo(Application.StartupPath & "\ETUpdate.msi")

                ' Launches the package through its file association with msiexec's /qb! switch,
                ' which shows basic progress with no cancel button. The application then exits so
                ' the installer can replace its files.
                If ofiEnergyTracMSI.Exists Then
                    Dim ps As New Process
                    System.Diagnostics.Process.Start(Application.StartupPath & "\ETUpdate.msi", "/qb!")

                    Application.Exit()

                Else
                    ' An update was flagged, but no package is available next to the executable.
                    MessageBox.Show("The program update process could not be found. Please contact Energy Trac support.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                ' No update: re-enable the transfer and navigation buttons that were locked during
                ' the run.
                btnRamFlashCard.Enabled = True
                btnNetwork.Enabled = True
                btnNoSend.Enabled = True
                btnHelp.Enabled = True
                btnClose.Enabled = True
                lblTransmitMessage.Text &= "The receive from office process has completed....."
                WriteLog(CStr(DateTime.Now) & ": The receive from office process has completed.....")

                ' The dialog has only an OK button, so this condition holds whenever the user
                ' closes it normally.
                If MessageBox.Show("The receive from office operation has completed. Click Ok to return to the menu.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                    If blnAutoReceive = False Then
                        btnClose.PerformClick()
                    End If
                End If
            End If
        Catch ex As Exception
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Sets boolUpdateApp to True only when the update package's ProductVersion is newer than the
    ''' version stored in the database. Every handled failure sets it to False. An exception outside
    ''' the inner Try is only logged and leaves the caller's value unchanged.
    ''' </summary>
    Private Sub GetEnergyTracVersionNumber(ByRef boolUpdateApp As Boolean)
        Dim objAdminDS As DataSet
        Dim chr_ValueChar As String
        Dim localVersion As String
        Dim remoteVersion As String
        Dim boolVersion As Boolean

        'Select the existing version number so it can be compared with the version number that is to be updated.
        Dim streamReader As IO.StreamReader
        ' The data layer fills this DataSet, and a tblVersion table is expected in it.
        objAdminDS = New DataSet
        boolVersion = False

        Try
            Try

                ' Errors from the data layer or an empty tblVersion are shown to the user, and the
                ' method exits reporting no update.
                If Not objclsFileTransfer.GetchrParamValue(objAdminDS, strErrMsg) Then
                    Throw New Exception(strErrMsg)

                ElseIf objAdminDS.Tables("tblVersion").Rows.Count = 0 Then
                    Throw New Exception("No Data Found.")

                End If
            Catch ex As Exception
                WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
                MessageBox.Show("An error has occurred selecting the existing version number. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                boolUpdateApp = False
                Exit Sub
            End Try


            ' This check repeats the table test so the code does not index a missing table when
            ' reading the first row.
            If objAdminDS.Tables.Contains("tblVersion") Then
                If objAdminDS.Tables("tblVersion").Rows.Count > 0 Then
                    ' Only the first row's chrParamValue is used as the installed version.
                    chr_ValueChar = CStr(objAdminDS.Tables("tblVersion").Rows(0)("chrParamValue"))

                Else
                    boolUpdateApp = False
                    Exit Sub
                End If
            Else
                boolUpdateApp = False
                Exit Sub
            End If

            'Local version
            If chr_ValueChar Is Nothing Or Trim(chr_ValueChar) = "" Then
                boolUpdateApp = False
                Exit Sub
            End If
            localVersion = Trim(chr_ValueChar)


            'Get the version number from the msi file to be imported. 
            If fiFilesmsi.Length > 0 Then

                ' Open database
                Dim objCatalogInstaller As Object
                Dim objView As Object
                Dim objRecord As Object

                ' Open database
                objCatalogInstaller = CreateObject("WindowsInstaller.Installer")

                ' Opens the package read-only (mode 0) through the Windows Installer automation
                ' object. The file name is appended directly to strCopyDrive, so that path must
                ' end with a separator.
                objView = objCatalogInstaller.OpenDataBase(strCopyDrive & "ETUpdate.msi", 0)
                ' Convert return to version
                objRecord = objView.OpenView("SELECT `Value` FROM `Property` WHERE `Property` = '" + "ProductVersion" + "'")
                objRecord.Execute()
                ' Fetch returns the first matching record, and StringData(1) is its first column.
                ' If no row exists, Fetch returns Nothing, and the resulting exception goes to the
                ' outer Catch.
                remoteVersion = objRecord.Fetch().StringData(1)
                ' Releases the view, database and installer COM objects so the package file is not
                ' held open by the installer.
                If Marshal.IsComObject(objRecord) Then
                    objRecord.Close()
                    Marshal.ReleaseComObject(objRecord)
                    Marshal.ReleaseComObject(objView)
                    Marshal.ReleaseComObject(objCatalogInstaller)
                End If

                ' A positive result means the package version is newer, for example 2.1.0 against
                ' an installed 2.0.9.
                If CompareVersionText(remoteVersion, localVersion) > 0 Then
                    boolUpdateApp = True
                Else
                    boolUpdateApp = False
                End If
            Else
                ' No package entries means there is nothing to install.
                boolUpdateApp = False
                Exit Sub

            End If
        Catch ex As Exception
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' Delete pdf files
    ''' </summary>
    Private Sub DeletePdfFiles(ByVal strCase As String)
        ' Deletes every *.pdf file in the send directory for "Send", or in the resend directory
        ' for "Receive". Any other value of strCase does nothing.
        Dim diTargetDirectory As System.IO.DirectoryInfo
        Dim filelist() As System.IO.FileInfo
        ' This path is joined directly to each file name below, so it must end with a backslash.
        Dim targetDirectory As String = objConfiguration.alnovik_resend
        Dim fileType As String

        Try
            Select Case strCase
                Case Is = "Send"
                    fileType = "*.pdf"
                    'Set the target directory location                      
                    diTargetDirectory = New System.IO.DirectoryInfo(Trim(objConfiguration.LocalSendDirectory) & "\")

                    'Set the array equal to the files in the target directory location.
                    filelist = diTargetDirectory.GetFiles(fileType)
                    'Delete each pdf file.
                    If filelist.Length - 1 >= 0 Then
                        ' Each file is deleted by rebuilding its path from the send directory
                        ' setting plus a separator, not from its FullName.
                        For intloop1 = 0 To filelist.Length - 1
                            System.IO.File.Delete(Trim(objConfiguration.LocalSendDirectory) & "\" & filelist(intloop1).Name)
                        Next
                    End If

                Case Is = "Receive"
                    fileType = "*.pdf"
                    'Set the target directory location                      
                    diTargetDirectory = New System.IO.DirectoryInfo(targetDirectory)

                    'Set the array equal to the files in the target directory location.
                    filelist = diTargetDirectory.GetFiles(fileType)
                    'Delete each pdf file.
                    If filelist.Length - 1 >= 0 Then
                        For intloop1 = 0 To filelist.Length - 1

                            ' No separator is added here, unlike the Send branch. The setting
                            ' itself supplies the trailing backslash.
                            System.IO.File.Delete(targetDirectory & filelist(intloop1).Name)
                        Next
                    End If

            End Select

        Catch ex As Exception
            ' Any failure, such as a missing directory or a locked file, is logged and stops the
            ' remaining deletions.
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

End Class
