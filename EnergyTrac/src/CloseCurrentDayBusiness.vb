''' <summary>
''' Closes the current business day when the form is first shown, running the end-of-day steps in a
''' fixed order and adding a progress line to a label before each one. The steps are updating tank
''' wagon inventory for the configured driver, resetting the begin/end day flags, resetting the
''' truck inspection flag and clearing the selected route table. Each step goes through the shared
''' end-of-day object and shares one error-message string. Each step reports its own failure in a
''' message box, so the next step still runs.
''' </summary>
Public Class CloseCurrentDayBusiness
    ''' <summary>
    ''' One end-of-day instance serves all four helper methods below.
    ''' </summary>
    Dim objEndOfDay As New RenroRia.clsEndOfDay
    ''' <summary>
    ''' Handed to each end-of-day call; if a call returns False, its text becomes the message of the
    ''' exception that is shown.
    ''' </summary>
    Dim strErrMsg As String = ""

#Region " Private methods "

    Private Sub CloseCurrentDayBusiness_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape only closes the form when shortcut keys are turned on in the configuration.
            If Startup.objConfiguration.ShowShortCutKey = True Then
                If e.KeyCode = Keys.Escape Then
                    btnClose.PerformClick()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CloseCurrentDayBusiness_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            lblCloseList.Text &= "Updating tank wagon inventory....." & vbCrLf
            UpdateClosingInventory()

            lblCloseList.Text &= "Re-setting begin day/end day flags....." & vbCrLf
            ' The helper catches its own errors, so the configuration flags below are set even
            ' when the database update fails.
            UpdateBeginEndDayFlags()
            Startup.objConfiguration.EndDay = "T"
            Startup.objConfiguration.BeginDay = "F"

            lblCloseList.Text &= "Re-setting truck inspection flag....." & vbCrLf
            UpdateInspectionFlag()

            lblCloseList.Text &= "Clearing selected route table....." & vbCrLf
            DeleteRouteData()

            lblCloseList.Text &= "Backing up database....." & vbCrLf
            Dim dir As New System.IO.DirectoryInfo(Application.StartupPath)
            Dim objDirectory As System.IO.DirectoryInfo() = dir.GetDirectories()
            Dim objProgress As New DevExpress.XtraEditors.ProgressBarControl
            With objProgress
                .Properties.Minimum = 1
                ' The maximum comes from the number of subfolders under the startup path; for
                ' example, 4 subfolders give a maximum of 3.
                .Properties.Maximum = objDirectory.Length - 1
                .Text = "Backing up database....."
                .Show()
                .Properties.Step = 1
                ' Only one step is taken before the bar is hidden again.
                .PerformStep()
                .Hide()
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Try
            ' Also reached from Escape, through PerformClick in the KeyDown handler.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UpdateBeginEndDayFlags()
        Try
            ' "End" is the only mode this form passes.
            If objEndOfDay.UpdateBeginEndDayFlags("End", strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UpdateClosingInventory()
        Try
            ' Closing inventory is updated for the driver held in the startup configuration.
            If objEndOfDay.UpdateClosingInventory(Startup.objConfiguration.DriverID, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub UpdateInspectionFlag()
        Try
            If objEndOfDay.UpdateInspectionFlag(strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DeleteRouteData()
        Try
            If objEndOfDay.DeleteRouteData(strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
