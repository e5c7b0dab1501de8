' Lets the user pick a location for the current data viewer ("View Bookings" or "View Splits") and
' shows customer tank information in a grid; GetData then fetches the dataset for the view named
' in strCommandText. On load, LoadLocations fills tblLocations, GetLocation shows a lookup dialog
' with an "All Locations" row added, and the choice (or "*") goes into
' objConfiguration.BSRLocationSelected and the viewer's own location before UpdateLocationFlag
' runs. The methods share state through objConfiguration and the form fields dsDisplay,
' tblLocations, dsDataSet and strErrmsg. GetData reads BSRLocationSelected for the splits and
' bookings views, so the load steps must run first.
Imports System.Data.SqlClient

Partial Public Class TestScroll
    Inherits _Base

    ''' <summary>
    ''' An exception while closing is only logged, never shown to the user.
    ''' </summary>
    Private Sub btnClose_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        '================================================
        'Close the form.
        '================================================
        Try

            Me.Close()

        Catch ex As Exception
            Me.WriteLog("Test Scroll: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    Private Sub TestScroll_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strHostType As String
        Dim strCustomer As String
        Dim strRoute As String

        Try

            ' Both locals take the same ListReturnValue, so the customer and route passed to
            ' GetCustomerRouteView are equal.
            strCustomer = objConfiguration.ListReturnValue
            strRoute = objConfiguration.ListReturnValue
            LoadLocations()

            ' With no location rows, the selection falls back to "*" and no dialog is shown.
            If tblLocations.Rows.Count > 0 Then

                objConfiguration.ListReturnValue = ""
                If GetLocation() Then

                    ' Stored as the shared selection that GetData passes to the splits and
                    ' bookings views.
                    objConfiguration.BSRLocationSelected = objConfiguration.ListReturnValue

                    Select Case objConfiguration.DataViewerSelectionName

                        Case "View Bookings"
                            objConfiguration.BookingsLocation = objConfiguration.ListReturnValue
                            UpdateLocationFlag()

                        Case "View Splits"
                            objConfiguration.SplitsLocation = objConfiguration.ListReturnValue
                            UpdateLocationFlag()
                    End Select
                Else
                    ' No item was chosen (or GetLocation failed), so "*" is used, the same value
                    ' as the "All Locations" row.
                    objConfiguration.BSRLocationSelected = "*"
                    Select Case objConfiguration.DataViewerSelectionName

                        Case "View Bookings"
                            objConfiguration.BookingsLocation = "*"
                            UpdateLocationFlag()

                        Case "View Splits"
                            objConfiguration.SplitsLocation = "*"
                            UpdateLocationFlag()
                    End Select
                End If
            Else
                objConfiguration.BSRLocationSelected = "*"
                Select Case objConfiguration.DataViewerSelectionName

                    Case "View Bookings"
                        objConfiguration.BookingsLocation = "*"
                        UpdateLocationFlag()

                    Case "View Splits"
                        objConfiguration.SplitsLocation = "*"
                        UpdateLocationFlag()
                End Select
            End If
            ' The inner Try lets a failed route view show its message and still reach the grid
            ' binding below.
            strHostType = objConfiguration.HostType
            Try
                If Not objclsCustomer.GetCustomerRouteView(strHostType, strCustomer, strRoute, dsCustomerTankInfo, strErrmsg) Then
                    ' The returned text is passed on, so the message box shows strErrmsg.
                    Throw New System.Exception(strErrmsg)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Me.WriteLog("Test Scroll: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
            End Try
            grdItemlist.DataSource = dsCustomerTankInfo.Tables("CustomerTankInfo")
            ' Saves the customer read at load time for other code that reads RouteDirectCustomer.
            objConfiguration.RouteDirectCustomer = strCustomer

        Catch ex As Exception
            Me.WriteLog("Test Scroll: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try

    End Sub
    ''' <summary>
    ''' Only the "View Splits" case stores anything, saving BSRLocationSelected as the user's last
    ''' splits location; "View Bookings" does nothing. Callers must set BSRLocationSelected first.
    ''' Errors are shown and logged but not rethrown, so the form's load carries on.
    ''' </summary>
    Private Sub UpdateLocationFlag()
        Dim LocationID As String
        Dim cmdDataCmd As SqlCommand = objConfiguration.prptDataCommand
        Dim cnnDataConn As SqlConnection = objConfiguration.prptDataConnection
        Try
            Select Case objConfiguration.DataViewerSelectionName
                Case "View Bookings"

                Case "View Splits"
                    'Get the last used Splits location for the current user.
                    LocationID = objConfiguration.BSRLocationSelected
                    'Update the last used Splits location for the current user.
                    If Not objclsDisplayFile.UpdateLastUsedSplitsLocation(LocationID, strErrmsg) Then
                        Throw New System.Exception(strErrmsg)
                    End If
            End Select
        Catch ex As Exception
            MessageBox.Show("An error has occurred updating the location data." & vbCr & _
                ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.WriteLog("Test Scroll: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub
    ''' <summary>
    ''' Fills dsDisplay with booking or split locations for the current viewer and takes them as
    ''' tblLocations. For any other viewer name it returns without loading anything.
    ''' </summary>
    Private Sub LoadLocations()

        Try

            Select Case objConfiguration.DataViewerSelectionName

                Case "View Bookings"

                    If Not objclsDisplayFile.GetBookingsLocations(dsDisplay, strErrmsg) Then
                        Throw New System.Exception(strErrmsg)
                    End If

                Case "View Splits"

                    If Not objclsDisplayFile.GetSplitsLocations(dsDisplay, strErrmsg) Then
                        Throw New System.Exception(strErrmsg)
                    End If

                Case Else
                    ' For other viewers tblLocations keeps whatever it held before.
                    Exit Sub

            End Select
            ' The display calls are expected to return a table named "tblLocations" in dsDisplay.
            tblLocations = dsDisplay.Tables("tblLocations")

        Catch ex As Exception
            ' On failure tblLocations is not reassigned.
            MessageBox.Show("An error has occurred selecting the location data. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.WriteLog("Test Scroll: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when the lookup dialog reports a selected item; returns False for other
    ''' viewer names, when nothing is chosen, or on an exception, because a Boolean function left by
    ''' the catch returns its default False.
    ''' </summary>
    Private Function GetLocation() As Boolean

        Dim drLoc As DataRow
        Dim strSplitsLoc As String = ""

        Try

            ' Any other viewer name returns False before tblLocations is touched.
            Select Case objConfiguration.DataViewerSelectionName

                Case "View Bookings"
                    strSplitsLoc = objConfiguration.BookingsLocation.Trim

                Case "View Splits"
                    strSplitsLoc = objConfiguration.SplitsLocation.Trim

                Case Else
                    Return False
            End Select

            ' Every path in the loop body returns, so the body runs once.
            Do While True

                ' The "All Locations" row gets bp_no "*" and goes in at index 0, so it is listed
                ' first and picking it gives the same wildcard used when nothing is chosen.
                drLoc = tblLocations.NewRow
                drLoc("bp_no") = "*"
                drLoc("bpname") = "All Locations"
                tblLocations.Rows.InsertAt(drLoc, 0)
                ' The list shows its "Display-" columns.
                tblLocations.Columns.Add("Display-Location", GetType(String), "bp_no")
                ' These are expression columns that copy bp_no and bpname row by row;
                ' DataColumnCollection.Add throws if a column of that name is already in the
                ' table, and the catch then makes this function return False.
                tblLocations.Columns.Add("Display-Name", GetType(String), "bpname")
                objLookUp.LookupDataTable = tblLocations
                objLookUp.DisplayMember = "bpname"
                objLookUp.ValueMember = "bp_no"
                objLookUp.FormText = "Location Selection"
                ' ShowDialog blocks until the lookup closes; the outcome is read back through
                ' objConfiguration.ListItemSelected.
                objLookUp.ShowDialog()

                If Not objConfiguration.ListItemSelected Then

                    ' After this warning, the False result makes TestScroll_Load store "*" as the
                    ' location.
                    MessageBox.Show("You have not selected a location. All items will be displayed.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    Return False

                Else

                    Return True

                End If
            Loop

        Catch ex As Exception

            ' Errors are only logged here; the caller sees False and uses "*".
            Me.WriteLog("Test Scroll: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))


        End Try

    End Function
    ''' <summary>
    ''' Picks the fetch by strCommandText and fills the dsDataSet field, then adds "tblSchema", a
    ''' copy of table "Table" with its columns but no rows. Some cases only read configuration
    ''' values into locals and fetch nothing.
    ''' </summary>
    Public Function GetData() As DataSet
        Dim dsData As New DataSet
        Dim dtTable As New DataTable
        Dim strMainCustomer As String
        Dim strSplitsLoc As String
        Dim strChainID As String
        Dim strHostType As String
        Dim strCustomer As String
        Dim strRoute As String
        Dim strTankID As String
        Dim strSalesNumber As String
        Dim strInvoiceNumber As String


        Try
            Select Case strCommandText

                Case "GetCustomerSplitsView"
                    ' This is "*" when "All Locations" was picked or no location was chosen.
                    strSplitsLoc = objConfiguration.BSRLocationSelected
                    If Not objclsDisplayFile.GetCustomerSplitsView(strSplitsLoc, dsDataSet, strErrmsg) Then
                        Throw New System.Exception(strErrmsg)
                    End If
                Case "GetCustomerBookingsView"
                    strSplitsLoc = objConfiguration.BSRLocationSelected
                    ' DriverID is what is passed as the chain ID in every case that uses one.
                    strChainID = objConfiguration.DriverID
                    If Not objclsDisplayFile.GetCustomerBookingsView(strChainID, strSplitsLoc, dsDataSet, strErrmsg) Then
                        Throw New System.Exception(strErrmsg)
                    End If
                Case "GetTankWagonInventory"
                    strChainID = objConfiguration.DriverID

                Case "GetCustomerInquireMain"
                    strMainCustomer = objConfiguration.ListReturnValue
                Case "GetTermsCodesView"
                    strChainID = objConfiguration.DriverID
                    If Not objclsDisplayFile.GetTermsCodesView(strChainID, dsDataSet, strErrmsg) Then
                        Throw New System.Exception(strErrmsg)
                    End If
                Case "GetInventoryView"
                    strChainID = objConfiguration.DriverID
                    If Not objclsDisplayFile.GetInventoryView(strChainID, dsDataSet, strErrmsg) Then
                        Throw New System.Exception(strErrmsg)
                    End If

                Case "GetAvailableDiscountsView"
                    strChainID = objConfiguration.DriverID
                    If Not objclsDisplayFile.GetAvailableDiscountsView(strChainID, dsDataSet, strErrmsg) Then
                        Throw New System.Exception(strErrmsg)
                    End If

                Case "GetFuelTaxesView"
                    strChainID = objConfiguration.DriverID
                    If Not objclsDisplayFile.GetFuelTaxesView(strChainID, dsDataSet, strErrmsg) Then
                        Throw New System.Exception(strErrmsg)
                    End If

                Case "GetProductPricesView"
                    strChainID = objConfiguration.DriverID
                    If Not objclsDisplayFile.GetProductPricesView(strChainID, dsDataSet, strErrmsg) Then
                        Throw New System.Exception(strErrmsg)
                    End If
                    ' The print button is hidden only for the product prices view.
                    btnPrint.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                Case "GetCustomerRouteView"
                    strMainCustomer = objConfiguration.ListReturnValue
                    strHostType = objConfiguration.HostType
                    strRoute = objConfiguration.ListReturnValue
                    objConfiguration.RouteDirectCustomer = objConfiguration.ListReturnValue

                Case "GetCustomerSalesView"
                    strCustomer = objConfiguration.ListReturnValue
                Case "GetCustomerInvoiceRouteView"
                    strMainCustomer = objConfiguration.ListReturnValue
                    strHostType = objConfiguration.HostType
                    strRoute = objConfiguration.ListReturnValue
                    'Customer Invoice tank number Filter
                    strTankID = objConfiguration.TankFilterCust
                    strSalesNumber = ""
                    strInvoiceNumber = ""
                    'End Customer Invoice tank number Filter
                Case "GetCustomerNotes"
                    strCustomer = objConfiguration.NotesCustomerNumber

                Case "GetFuelTaxExemptView"
                    If Not objclsDisplayFile.GetFuelTaxExemptView(dsDataSet, strErrmsg) Then
                        Throw New System.Exception(strErrmsg)

                    End If
            End Select

            ' Clone copies the columns and constraints, not the rows; if dsDataSet has no "Table",
            ' the error is shown and no "tblSchema" is added.
            dtTable = dsDataSet.Tables("Table").Clone()

            dtTable.TableName = "tblSchema"

            dsDataSet.Tables.Add(dtTable)
        Catch ex As Exception
            MessageBox.Show("Error extracting view data. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.WriteLog("Test Scroll: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))


        End Try

        ' The field is returned even after an error, so the caller gets whatever dsDataSet already
        ' holds.
        Return dsDataSet

    End Function

End Class
