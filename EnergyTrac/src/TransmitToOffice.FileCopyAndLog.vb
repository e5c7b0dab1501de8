Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class TransmitToOffice
    Inherits _Base

    ''' <summary>
    ''' Shared like the other forms' log streams: one entry is written per open.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    Dim blnStopClickingF8 As Boolean

    Structure NETRESOURCE
        Dim dwScope As Integer
        Dim dwType As Integer
        Dim dwDisplayType As Integer
        Dim dwUsage As Integer
        Dim lpLocalName As String
        Dim lpRemoteName As String
        Dim lpComment As String
        Dim lpProvider As String
    End Structure

    Declare Function WNetAddConnection2 Lib "mpr.dll" Alias "WNetAddConnection2A" (ByRef lpNetResource As NETRESOURCE, <MarshalAs(UnmanagedType.LPStr)> ByVal lpPassword As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpUserName As String, ByVal dwFlags As Integer) As Integer
    ''' <summary>
    ''' PyroTrans batch interface: runs one script command in the session of lpApp. The reply
    ''' ("[nnn] text", nnn 2xx on success) is written into lpResult, at most lngLength characters.
    ''' Strings go as LPStr: Mono cannot marshal VB's default for Declare strings (VBByRefStr).
    ''' </summary>
    Declare Function PyroBatch Lib "PyroBatch.dll" (<MarshalAs(UnmanagedType.LPStr)> ByVal lpApp As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpBuffer As String, <MarshalAs(UnmanagedType.LPStr)> ByRef lpResult As String, ByRef lngLength As Long) As Long

    ''' <summary>
    ''' "Send", "ReSend" or "Receive": which transfer the buttons run.
    ''' </summary>
    Public Property ProcessType() As String
        Get
            Return strProcessType
        End Get
        Set(ByVal value As String)
            strProcessType = value
        End Set
    End Property

    Public Property StopClickingF8() As Boolean
        Get
            Return blnStopClickingF8
        End Get
        Set(ByVal value As Boolean)
            blnStopClickingF8 = value
        End Set
    End Property

    ''' <summary>
    ''' Looks for a removable drive that is ready. For a receive the drive must also hold an office
    ''' update file (psrupdat.zip or prgupdat.zip) in its root. strDrive gets the drive's root and
    ''' is left as it was when no drive qualifies.
    ''' </summary>
    Private Sub CheckDrives(ByRef strDrive As String, ByVal strType As String)
        Try
            For Each diDrive As DriveInfo In DriveInfo.GetDrives()
                If diDrive.DriveType = DriveType.Removable AndAlso diDrive.IsReady Then
                    If strType <> "Receive" OrElse File.Exists(Path.Combine(diDrive.RootDirectory.FullName, "psrupdat.zip")) _
                        OrElse File.Exists(Path.Combine(diDrive.RootDirectory.FullName, "prgupdat.zip")) Then
                        strDrive = diDrive.RootDirectory.FullName
                        WriteLog(DateTime.Now & ":  Drive found : " & strDrive)
                        Exit For
                    End If
                End If
            Next
        Catch ex As Exception
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Send and ReSend copy the driver files (*.DriverID) from the local send directory to the
    ''' drive. Receive copies psrupdat.zip, prgupdat.zip and ETUpdate.msi, those present, from the
    ''' drive into the local receive directory; a copied psrupdat.zip is what ExtractZipFile
    ''' unpacks. Returns True when at least one file was copied.
    ''' </summary>
    Private Function CopyFiles(ByVal strDrive As String, ByVal strType As String) As Boolean
        Dim intCopied As Integer = 0
        Try
            If strType = "Receive" Then
                blncopyzip = False
                For Each strFile As String In New String() {"psrupdat.zip", "prgupdat.zip", "ETUpdate.msi"}
                    If File.Exists(Path.Combine(Trim(strDrive), strFile)) Then
                        File.Copy(Path.Combine(Trim(strDrive), strFile), Trim(objConfiguration.LocalReceiveDirectory) & "\" & strFile, True)
                        WriteLog(DateTime.Now & ":  Received File : " & strFile)
                        If strFile = "psrupdat.zip" Then blncopyzip = True
                        intCopied += 1
                    End If
                Next
                ' The office's program package on the drive is what the version check compares
                ' with the installed version (blnUpdateApp, read once the received files are loaded).
                fiFilesmsi = New DirectoryInfo(Trim(strDrive)).GetFiles("ETUpdate.msi")
                GetEnergyTracVersionNumber(blnUpdateApp)
            Else
                For Each strFile As String In Directory.GetFiles(Trim(objConfiguration.LocalSendDirectory), "*." & Trim(objConfiguration.DriverID))
                    File.Copy(strFile, Path.Combine(Trim(strDrive), Path.GetFileName(strFile)), True)
                    WriteLog(DateTime.Now & ":  Transmitted File : " & Path.GetFileName(strFile))
                    intCopied += 1
                Next
            End If
            lblTransmitMessage.Text += Trim("Copied " & intCopied & " file(s).") & vbCrLf
            Application.DoEvents()
            Return intCopied > 0
        Catch ex As Exception
            WriteLog("Transmit/Receive files: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            MessageBox.Show("An error occurred copying the files. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    Sub OpenFile()
        Dim fileName As String
        Try
            If System.IO.Directory.Exists(Application.StartupPath & "\SendReceivelogs") = False Then
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\SendReceivelogs")
            End If
            fileName = Application.StartupPath & "\SendReceivelogs\SendReceivelogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"
            If File.Exists(fileName) Then
                fileStream = New FileStream(fileName, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(fileName, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Callers put the time in front of their text themselves.
    ''' </summary>
    Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            streamWriter.WriteLine(strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            ' Release the daily log so later entries can open it again.
            CloseFile()
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Sub CloseFile()
        Try
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim st As New StackTrace(ex1, True)
            Dim sf As StackFrame = st.GetFrame(st.FrameCount - 1)
            Return Convert.ToString(sf.GetFileLineNumber())
        Catch ex As Exception
            Return "Line Number not found."
        End Try
    End Function
End Class
