Imports RenroRia
Imports DevExpress.XtraPrinting

''' <summary>
''' Loading the tank wagon from the bulk plant, opened from the menu's Load Truck button and the
''' load fuel menu: the bulk plant is picked, the truck's inventory listed (items are added to it),
''' the loaded and returned amounts entered; Save/Print updates the inventory under the next bill
''' of lading number and prints the bill of lading (LoadTankWagonViaBulk), filed in BOL\.
''' </summary>
Public Class TankwagonLoadViaBulkPlant

    ''' <summary>
    ''' Serves the inventory and bill-of-lading calls and all error logging in this form.
    ''' </summary>
    Private objBeginDay As New clsBeginDayProcedure
    Private objclsInvoice As New clsInvoice
    ''' <summary>
    ''' Holds tblMasterLocation from Shown and InventoryList across reloads; Save reads the amounts
    ''' entered here.
    ''' </summary>
    Private dsLoad As New DataSet
    Private strErrmsg As String = ""
    ''' <summary>
    ''' Set once in Shown from the lookup; Save stores it with each inventory row, and
    ''' PrintBillOfLading puts it and its name on the bill and in the file name.
    ''' </summary>
    Private strBulkPlant As String = ""
    Private strBulkPlantName As String = ""

    Private Sub TankwagonLoadViaBulkPlant_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' The F2, Esc and F6 prefixes match the keys handled in KeyDown, which also responds
            ' only when shortcuts are enabled.
            If Startup.objConfiguration.ShowShortCutKey = True Then
                Me.btnSave.Caption = "F2 - " + Me.btnSave.Caption
                Me.btnClose.Caption = "Esc - " + Me.btnClose.Caption
                Me.btnAdd.Caption = "F6 - " + Me.btnAdd.Caption
            End If
            ' A bill of lading already made on this billing date is only a warning.
            If Startup.objConfiguration.CheckCurrentBOL() Then
                If MessageBox.Show("A bill of lading has already been printed for this billing date." & vbNewLine & "Do you want to load again?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then
                    Me.Close()
                    Return
                End If
            End If
            If Not objclsInvoice.GetMasterLocation(dsLoad, strErrmsg) Then
                Throw New Exception("An error has occurred selecting the master location data.")
            End If
            Dim objLookUp As New Lookup
            objLookUp.DisplayMember = "Display-Location Name"
            objLookUp.ValueMember = "bp_no"
            objLookUp.FormText = "Bulk Plant Selection"
            objLookUp.ColumnCaption = "Bulk Plant"
            objLookUp.MultiSelectionMode = False
            objLookUp.LookupDataTable = dsLoad.Tables("tblMasterLocation")
            ' The lookup reports its result through the shared ListItemSelected and
            ' ListReturnValue, read below.
            objLookUp.ShowDialog()
            objLookUp.Dispose()
            If Startup.objConfiguration.ListItemSelected = False Then
                Me.Close()
                Return
            End If
            strBulkPlant = Trim(Startup.objConfiguration.ListReturnValue)
            ' Takes the bpname of the first row whose bp_no matches the trimmed choice.
            strBulkPlantName = Trim(CStr(dsLoad.Tables("tblMasterLocation").Select("bp_no = '" & strBulkPlant & "'")(0)("bpname")))
            lblTitle.Text = "Load Tankwagon via Bulk Plant " & strBulkPlant & " - " & strBulkPlantName
            ' Exceptions thrown in LoadInventory are shown and logged by the catch below.
            LoadInventory()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            objBeginDay.WriteLog("Load Tankwagon : Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & objBeginDay.FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>The truck's inventory with the amounts to load and return (kept over a reload).</summary>
    Private Sub LoadInventory()
        Dim dtOld As DataTable = Nothing
        ' Removing the old table frees the InventoryList name for the refreshed table. dtOld is
        ' kept so the amounts already typed can be copied across.
        If dsLoad.Tables.Contains("InventoryList") Then
            dtOld = dsLoad.Tables("InventoryList")
            dsLoad.Tables.Remove(dtOld)
        End If
        If Not objBeginDay.GetTankWagonInventory(Startup.objConfiguration.DriverID, dsLoad, strErrmsg) Then
            Throw New Exception("An error has occurred selecting the tank wagon inventory.")
        End If
        Dim dt As DataTable = dsLoad.Tables("InventoryList")
        ' The columns are added on each load because the table is new each time; both default to
        ' 0.
        dt.Columns.Add("Loaded", GetType(Decimal)).DefaultValue = 0D
        dt.Columns.Add("Returned", GetType(Decimal)).DefaultValue = 0D
        For Each dr As DataRow In dt.Rows
            dr("Loaded") = 0D
            dr("Returned") = 0D
            If Not dtOld Is Nothing Then
                ' Copies the entered amounts by Item No. For example, 500 loaded on item A before
                ' item B is added stays 500 after the reload, while B starts at 0.
                For Each drOld As DataRow In dtOld.Select("[Item No] = '" & Trim(CStr(dr("Item No"))) & "'")
                    dr("Loaded") = drOld("Loaded")
                    dr("Returned") = drOld("Returned")
                Next
            End If
        Next
        ' Only the amount columns and any other columns returned by the query remain editable; the
        ' three locked columns come from the inventory.
        grdInventory.DataSource = dt
        grvInventory.Columns("Item No").OptionsColumn.AllowEdit = False
        grvInventory.Columns("Description").OptionsColumn.AllowEdit = False
        grvInventory.Columns("Current Inventory").OptionsColumn.AllowEdit = False
    End Sub

    Private Sub btnAdd_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAdd.ItemClick
        Dim dsItems As New DataSet
        Dim intRecordCount As Integer = 0
        Try
            If Not objclsInvoice.GetItems(Startup.objConfiguration.DriverID, Startup.objConfiguration.LowestFuelID, "None", dsItems, strErrmsg) Then
                Throw New Exception("An error has occurred selecting the items data.")
            End If
            Dim objLookUp As New Lookup
            objLookUp.DisplayMember = "Display-Item Description"
            objLookUp.ValueMember = "initm"
            objLookUp.FormText = "Item Selection"
            objLookUp.ColumnCaption = "Item"
            objLookUp.MultiSelectionMode = False
            objLookUp.LookupDataTable = dsItems.Tables("tblGetItems")
            objLookUp.ShowDialog()
            objLookUp.Dispose()
            If Startup.objConfiguration.ListItemSelected = False Then Exit Sub
            Dim strItem As String = Trim(Startup.objConfiguration.ListReturnValue)
            ' A failed check stops the add with the call's error text.
            If Not objBeginDay.CheckTankInventoryItem(Startup.objConfiguration.DriverID, strItem, intRecordCount, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
            ' An item already listed is not inserted again; the grid is just reloaded.
            If dsLoad.Tables("InventoryList").Select("[Item No] = '" & strItem & "'").Length = 0 Then
                If Not objBeginDay.InsertTankInventoryItem(Startup.objConfiguration.DriverID, strItem, strErrmsg) Then
                    Throw New Exception(strErrmsg)
                End If
            End If
            ' Reloading keeps the amounts entered so far.
            LoadInventory()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            objBeginDay.WriteLog("Load Tankwagon : Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & objBeginDay.FindLineNumber(ex))
        Finally
            dsItems.Dispose()
        End Try
    End Sub

    ''' <summary>The bill of lading number after the last one: its digits counted up, width kept.</summary>
    Private Function NextBillOfLadingNumber() As String
        Dim strLast As String = Trim(Startup.objConfiguration.BillOfLadingID)
        Dim intDigits As Integer = 0
        ' Counts trailing digits: "BOL0099" gives 4.
        While intDigits < Len(strLast) AndAlso Char.IsDigit(strLast(Len(strLast) - 1 - intDigits))
            intDigits = intDigits + 1
        End While
        ' With no trailing digits, "1" is appended, so "BOL" becomes "BOL1".
        If intDigits = 0 Then Return strLast & "1"
        ' "BOL0099" becomes 100, padded to "BOL0100"; "999" becomes "1000", because padding never
        ' truncates.
        Dim strNumber As String = CStr(CLng(Strings.Right(strLast, intDigits)) + 1)
        Return Strings.Left(strLast, Len(strLast) - intDigits) & strNumber.PadLeft(intDigits, "0"c)
    End Function

    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            If MessageBox.Show("Is this information correct?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.No Then Exit Sub
            ' Computed before any write; BillOfLadingID is advanced only after the ticket number
            ' is stored.
            Dim strTicketNo As String = NextBillOfLadingNumber()
            ' A single load time is shared by every row and by the printed bill.
            Dim strLoadTime As String = Now.ToString("HH:mm")
            Dim dtLoadDate As Date = Startup.objConfiguration.BillingDate
            For Each dr As DataRow In dsLoad.Tables("InventoryList").Rows
                ' Blank or non-numeric cells count as 0.
                Dim dblLoaded As Double = If(IsNumeric(dr("Loaded")), CDbl(dr("Loaded")), 0)
                Dim dblReturned As Double = If(IsNumeric(dr("Returned")), CDbl(dr("Returned")), 0)
                ' Rows with nothing loaded and nothing returned are skipped and not updated.
                If dblLoaded <> 0 Or dblReturned <> 0 Then
                    Dim dblOpenInv As Double = If(IsDBNull(dr("Current Inventory")), 0, CDbl(dr("Current Inventory")))
                    ' For example, a current inventory of 1000 with 500 loaded and 100 returned
                    ' closes at 1400.
                    Dim dblCloseInv As Double = dblOpenInv + dblLoaded - dblReturned
                    If Not objBeginDay.UpdateTankInventory(Startup.objConfiguration.DriverID, Trim(CStr(dr("Item No"))), dblOpenInv, dblCloseInv, strTicketNo, strBulkPlant, dtLoadDate, strLoadTime, dblLoaded, dblReturned, 0, strErrmsg) Then
                        Throw New Exception("An error has occurred updating the tank wagon inventory value.")
                    End If
                End If
            Next
            ' The number is stored under "BOL"; a failure replaces the returned text with a fixed
            ' message.
            If Not objclsInvoice.UpdateTicketNumber(strTicketNo, "BOL", strErrmsg) Then
                Throw New Exception("An error has occurred updating the ticket number value.")
            End If
            Startup.objConfiguration.BillOfLadingID = strTicketNo
            ' Printing follows the saves, so the form closes only if printing returns without
            ' throwing. Otherwise the error is shown with the inventory already updated.
            PrintBillOfLading(strTicketNo, strLoadTime, dtLoadDate)
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("There was an error saving data. " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            objBeginDay.WriteLog("Load Tankwagon : Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & objBeginDay.FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>The bill of lading to the printer and, as PDF, into BOL\ (as the reprint lists it).</summary>
    Private Sub PrintBillOfLading(ByVal strTicketNo As String, ByVal strLoadTime As String, ByVal dtLoadDate As Date)
        Dim cfg As clsConfiguration = Startup.objConfiguration
        ' A flag of "C" selects the Chemtrec number; any other value selects the emergency number.
        Dim strPhone As String = IIf(cfg.CtOrPersPhone = "C", cfg.ChemtrecPhoneNumber, cfg.EmergencyPhoneNumber)
        Dim dsBOL As New DataSet
        If Not objBeginDay.GetBillOfLading(cfg.DriverID, cfg.DriverName, strTicketNo, strBulkPlantName, strLoadTime, dtLoadDate, cfg.prptCoopName, cfg.prptCoopAdr1, cfg.prptCoopAdr2, strPhone, cfg.CtOrPersPhone, strBulkPlant, dsBOL, strErrmsg) Then
            Throw New Exception(strErrmsg)
        End If
        ' If the query returns no rows, the method returns without writing a PDF or printing.
        If dsBOL.Tables("tblGetBillOfLading").Rows.Count = 0 Then Exit Sub
        If Not IO.Directory.Exists(Application.StartupPath & "\BOL") Then
            IO.Directory.CreateDirectory(Application.StartupPath & "\BOL")
        End If
        Dim report As New LoadTankWagonViaBulk(cfg.DriverID, cfg.DriverName, strTicketNo, strBulkPlantName, strLoadTime, dtLoadDate, cfg.prptCoopName, cfg.prptCoopAdr1, cfg.prptCoopAdr2, strPhone, cfg.CtOrPersPhone, strBulkPlant)
        With report.ExportOptions.Pdf
            .Compressed = True
            .ImageQuality = PdfJpegImageQuality.Low
            .NeverEmbeddedFonts = "Tahoma;Courier New"
            .DocumentOptions.Application = "Energy Trac"
        End With
        ' The name joins ticket, bulk plant and "Bill of Lading" with the billing date's slashes
        ' replaced by "~", all passed through ValidateFileName.
        report.ExportToPdf(Application.StartupPath & "\BOL\" & cfg.ValidateFileName(Trim(strTicketNo) & "_" & Trim(strBulkPlant) & " - Bill of Lading" & Space(1) & Replace(cfg.BillingDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text) & ".pdf"))
        report.ShowPrintStatusDialog = False
        report.PrintingSystem.ShowMarginsWarning = False
        report.Print(cfg.PrinterName)
        report.Dispose()
    End Sub

    Private Sub TankwagonLoadViaBulkPlant_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If Startup.objConfiguration.ShowShortCutKey = True Then
            ' These keys trigger the same handlers as the buttons.
            Select Case e.KeyCode
                Case Keys.F2
                    btnSave.PerformClick()
                Case Keys.F6
                    btnAdd.PerformClick()
                Case Keys.Escape
                    btnClose.PerformClick()
            End Select
        End If
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub
End Class
