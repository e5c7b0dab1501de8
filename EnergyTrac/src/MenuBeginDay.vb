Imports System.IO

''' <summary>
''' The begin-day menu, in the order the day takes: billing date and odometer, the vehicle
''' inspection, the two LP checklists, then route selection and the route list. The checklists are
''' kept under the billing date, so they wait until the billing date is updated; the LP checklists
''' are offered only when LP items are set up.
''' </summary>
Public Class MenuBeginDay
    Inherits _Base

    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter

    Private Sub MenuBeginDay_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Application.DoEvents()
        Try
            ' Top-row and keypad digits both map to the same button, only with the shortcut setting on.
            If Startup.objConfiguration.ShowShortCutKey = True Then
                If e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then btnBillingDateOdometer.PerformClick()
                If e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then btnVehicleInspection.PerformClick()
                If e.KeyCode = Keys.D3 Or e.KeyCode = Keys.NumPad3 Then btnLPHosePipingCheck.PerformClick()
                If e.KeyCode = Keys.D4 Or e.KeyCode = Keys.NumPad4 Then btnLPCheckList.PerformClick()
                If e.KeyCode = Keys.D5 Or e.KeyCode = Keys.NumPad5 Then btnRouteSelection.PerformClick()
                If e.KeyCode = Keys.D6 Or e.KeyCode = Keys.NumPad6 Then btnRouteViewPrint.PerformClick()
                If e.KeyCode = Keys.F1 Then btnHelp.PerformClick()
                If e.KeyCode = Keys.Escape Then btnReturn.PerformClick()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call WriteLog("Menu BeginDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub MenuBeginDay_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            lblCopyright.Caption = "© " & Startup.objConfiguration.Copyright
            lblCompany.Text = Startup.objConfiguration.prptCoopName
            lblVersion.Caption = "Energy Trac Version: " & Startup.objConfiguration.VersionNumber
            lblDate.Text = DateTime.Now.Date()
            ' Without an LP item the truck carries no LP, and the LP checklists are not offered.
            Dim hasLP As Boolean = False
            For Each lp As String In New String() {Startup.objConfiguration.LPItem1, Startup.objConfiguration.LPItem2, Startup.objConfiguration.LPItem3, Startup.objConfiguration.LPItem4, Startup.objConfiguration.LPItem5, Startup.objConfiguration.LPItem6, Startup.objConfiguration.LPItem7, Startup.objConfiguration.LPItem8, Startup.objConfiguration.LPItem9, Startup.objConfiguration.LPItem10, Startup.objConfiguration.LPItem11, Startup.objConfiguration.LPItem12, Startup.objConfiguration.StandardLPItem}
                If Trim(lp & "") <> "" Then hasLP = True
            Next
            btnLPHosePipingCheck.Enabled = hasLP
            btnLPCheckList.Enabled = hasLP
            If Startup.objConfiguration.ShowShortCutKey = True Then
                btnBillingDateOdometer.Text = " 1 - " & btnBillingDateOdometer.Text
                btnVehicleInspection.Text = " 2 - " & btnVehicleInspection.Text
                btnLPHosePipingCheck.Text = " 3 - " & btnLPHosePipingCheck.Text
                btnLPCheckList.Text = " 4 - " & btnLPCheckList.Text
                btnRouteSelection.Text = " 5 - " & btnRouteSelection.Text
                btnRouteViewPrint.Text = " 6 - " & btnRouteViewPrint.Text
                btnReturn.Caption = "Esc - " & btnReturn.Caption
            End If
            lblTime.Text = DateTime.Now.ToString("hh:mm tt")
            Timer1.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call WriteLog("Menu BeginDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' The billing date counts as not updated in the state the main menu's gate reads: EndDay "T"
    ''' and BeginDay "F".
    ''' </summary>
    Private Function BillingDateUpdated() As Boolean
        If Startup.objConfiguration.EndDay = "T" And Startup.objConfiguration.BeginDay = "F" Then
            MessageBox.Show("You must update the billing date before you can continue.", "Access Denied", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        Return True
    End Function

    Private Sub OpenForm(ByVal frm As Form)
        Try
            Me.Cursor = Cursors.WaitCursor
            frm.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Call WriteLog("Menu BeginDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
            frm.Dispose()
        End Try
    End Sub

    Private Sub btnBillingDateOdometer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBillingDateOdometer.Click
        OpenForm(New BillingDateOdometer)
    End Sub

    Private Sub btnVehicleInspection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVehicleInspection.Click
        If BillingDateUpdated() Then OpenForm(New PerformVehicleInspection)
    End Sub

    Private Sub btnLPHosePipingCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLPHosePipingCheck.Click
        If BillingDateUpdated() Then OpenForm(New PerformLPHosePipingSystemCheck)
    End Sub

    Private Sub btnLPCheckList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLPCheckList.Click
        If BillingDateUpdated() Then OpenForm(New LPPerTransferDailyMonthlyCheckList)
    End Sub

    Private Sub btnRouteSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRouteSelection.Click
        OpenForm(New DegreeDayRoute)
    End Sub

    ''' <summary>
    ''' Shows the day's driver routes as DegreeDayRoute's View Route does, with the tank filter and
    ''' sort order last used.
    ''' </summary>
    Private Sub btnRouteViewPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRouteViewPrint.Click
        Dim objBeginDayProcedure As New RenroRia.clsBeginDayProcedure
        Dim dsData As New DataSet, dsDat As New DataSet, strErrMsg As String = ""
        Try
            Dim intWillCall As Integer = 1, strOrder As String = "1"
            If Startup.objConfiguration.LastTanksToInclude = "All Tanks Except 'Will Call'" Then intWillCall = 2
            If Startup.objConfiguration.LastTanksToInclude = "Only 'Will Call'" Then intWillCall = 3
            If Startup.objConfiguration.LastRouteOrder = "Customer Number" Then strOrder = "2"
            If Not objBeginDayProcedure.GetRouteView(intWillCall, Startup.objConfiguration.HostType, strOrder, dsData, strErrMsg) Then Throw New Exception(strErrMsg)
            If Not objBeginDayProcedure.GetRouteViewMasterDetailGrid(intWillCall, Startup.objConfiguration.HostType, strOrder, dsDat, strErrMsg) Then Throw New Exception(strErrMsg)
            If dsData.Tables("dsGetRouteView").Rows.Count < 1 Then
                MessageBox.Show("Degree Day Routes are not Present to View/Print", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Dim frm As New DegreeDayRouteViewPrint
            frm.willcall = intWillCall
            frm.RouteOrder = strOrder
            frm.tblGetRouteView = dsData.Tables("dsGetRouteView")
            frm.dsGetRouteViewMasterDetail = dsDat
            OpenForm(frm)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call WriteLog("Menu BeginDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            objBeginDayProcedure.Dispose()
        End Try
    End Sub

    Private Sub btnReturn_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReturn.ItemClick
        Me.Close()
    End Sub

    Private Sub btnAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbout.ItemClick
        Using frm As New About
            frm.ShowInTaskbar = False
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etbegindaymenu.htm")
        Catch ex As Exception
            Call WriteLog("Menu BeginDay: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblTime.Text = DateTime.Now.ToString("hh:mm tt")
    End Sub

    Public Sub WriteLog(ByVal strComments As String)
        Try
            If Not Directory.Exists(Application.StartupPath + "\ETLogs") Then Directory.CreateDirectory(Application.StartupPath + "\ETLogs")
            fileStream = New FileStream(Application.StartupPath & "\ETLogs\" & "ETLogs-" & Replace(Now.ToShortDateString.Trim(), "/", "_") & ".log", FileMode.Append, FileAccess.Write)
            streamWriter = New StreamWriter(fileStream)
            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Dim st As New System.Diagnostics.StackTrace(ex1, True)
            Return Convert.ToString(st.GetFrame(st.FrameCount - 1).GetFileLineNumber())
        Catch ex As Exception
            Return "Line number not found."
        End Try
    End Function
End Class
