Imports System.IO

Module modDrives
    ''' <summary>
    ''' Gives the root of the first removable drive that is ready (e.g. "E:\"), ending in a path
    ''' separator so that callers can append a file name. strDrive is left as it was when no such
    ''' drive is present.
    ''' </summary>
    Public Sub CheckDrives(ByRef strDrive As String)
        For Each diDrive As DriveInfo In DriveInfo.GetDrives()
            If diDrive.DriveType = DriveType.Removable AndAlso diDrive.IsReady Then
                strDrive = diDrive.RootDirectory.FullName
                Exit For
            End If
        Next
    End Sub
End Module
