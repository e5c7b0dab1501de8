Imports RenroRia
''' <summary>
''' Form code for entering a transfer or line flush ticket. Load picks a source location, can import
''' meter readings, and fills tblTransfers. Save copies the text box edits into that table, inserts
''' each row through clsInvoice, adjusts the driver's tank inventory, stores the ticket number and
''' prints. Every row built here uses the chosen source location as both FromLoc and ToLoc, with
''' sub-location "LFH".
''' </summary>
Public Class LineFlushPumpRecord
#Region "Variables"
    ''' <summary>
    ''' Ticket number for this session. It is computed once at load from the configured TransferID
    ''' and stamped on every row, on the print request and in the archive file name.
    ''' UpdateTicketNumber copies it back into the configuration after saving.
    ''' </summary>
    Private strTransferNumber As String
    ''' <summary>
    ''' Receives the error text from clsInvoice calls that take it as an output argument. LoadItems
    ''' and GetItem declare a local of the same name, so their errors never reach this field.
    ''' </summary>
    Private strErrmsg As String
    Private objclsInvoice As New clsInvoice
    Private objclsMeterinterface As clsMeterInterface
    ''' <summary>
    ''' Working dataset shared by every method. tblMasterLocation, tblTransfers, tblGetItems,
    ''' tblInventory, tblFavoriteItems, tblExcludedSaleItems and tblIntDeptTransferPrintDetail are
    ''' all looked up in it by name.
    ''' </summary>
    Private dsIntDeptTransfer As New DataSet
    ''' <summary>
    ''' One lookup dialog is reused for locations and items. Each caller sets the title, display
    ''' column, value column and table before showing it, because the settings from the previous use
    ''' are still there. The result is then read from Startup.objConfiguration.
    ''' </summary>
    Private objLookUp As New Lookup
    'Variables for modify method
    Private strTicketId As String
    ''' <summary>
    ''' These fields are scratch space. UpdateData and PrintReport load them just before each
    ''' clsInvoice call, so a value only means something right after it has been set.
    ''' </summary>
    Private strdriverId As String
    Private strItemId As String
    ''' <summary>
    ''' Signed quantity for InsertTransfers. It is negative when the row's ToLoc equals the
    ''' configured driver ID.
    ''' </summary>
    Private dblQuantity As Double
    Private strFromLoc As String
    Private strToLoc As String
    Private strToSubLoc As String
    Private StrComment As String
    Private dtbillingdate As Date
    Private blnvoid As Boolean
    Private blnTransmitd As Boolean
    'End of variable for modify method
    Private boolDataSaved As Boolean = False
    ''' <summary>
    ''' Set when Load gives up, either because the user declined a source location or because an
    ''' exception occurred.
    ''' </summary>
    Private boolCancelled As Boolean = False
    ''' <summary>
    ''' The bp_no chosen in the source lookup. It goes into FromLoc and ToLoc of every new row and
    ''' into the archive file name.
    ''' </summary>
    Private strFromLocation As String
    Private strToLocation As String
    ''' <summary>
    ''' One "~"-delimited string per meter, read from clsMeterInterface.MeterValues after the meter
    ''' dialog closes.
    ''' </summary>
    Private arrMeteredResults As Array
    ''' <summary>
    ''' Text lines from clsMeterInterface.MeterBlock. Load prints them right-aligned before any
    ''' items are entered.
    ''' </summary>
    Private arrMeterBlock As Array
    ''' <summary>
    ''' Set by BlendItemSelection together with strSelectedDesc. ProcessMeteredResults reads both
    ''' after the call, which makes them a second output of that method.
    ''' </summary>
    Private strSelectedItem As String
    Private strSelectedDesc As String
    Private strFromLocationName As String
    Private frmMeterInterface As Form
    Private strToLocationName As String
    ''' <summary>
    ''' True while a metered import is running. ProcessMeteredResults clears it at the end, and Load
    ''' clears it when the meters returned nothing.
    ''' </summary>
    Private boolMeteredDelivery As Boolean
#End Region

#Region " Check Last Transfer Number "

    ''' <summary>
    ''' Treats TransferID as a four-character prefix plus a five-digit counter and returns the next
    ''' number, zero-padded back to five digits. For example, "T00100041" gives counter 41, then 42,
    ''' which becomes "T001" &amp; "000" &amp; "42" = "T00100042".
    ''' </summary>
    Private Function CheckLastTransferNumber() As String

        Try

            ' A counter of 99999 wraps to 00000 with the prefix unchanged, so the Select below
            ' never sees a six-digit result.
            If Mid(Startup.objConfiguration.TransferID, 5, 5) = "99999" Then
                Return Mid(Startup.objConfiguration.TransferID, 1, 4) & "00000"
            End If

            ' The case key is the digit count of the incremented counter minus one, and it picks
            ' how many zeros to pad. For example, 9 + 1 = 10 has two digits, so the key is 1 and
            ' the zeros are "000". 99998 + 1 has five digits, so the key is 4 and no zeros are
            ' added.
            Select Case Len(Trim(CInt(Mid(Startup.objConfiguration.TransferID, 5, 5)) + 1)) - 1

                Case 0
                    Return Mid(Startup.objConfiguration.TransferID, 1, 4) & "0000" & Trim(CInt(Mid(Startup.objConfiguration.TransferID, 5, 5)) + 1)
                Case 1
                    Return Mid(Startup.objConfiguration.TransferID, 1, 4) & "000" & Trim(CInt(Mid(Startup.objConfiguration.TransferID, 5, 5)) + 1)
                Case 2
                    Return Mid(Startup.objConfiguration.TransferID, 1, 4) & "00" & Trim(CInt(Mid(Startup.objConfiguration.TransferID, 5, 5)) + 1)
                Case 3
                    Return Mid(Startup.objConfiguration.TransferID, 1, 4) & "0" & Trim(CInt(Mid(Startup.objConfiguration.TransferID, 5, 5)) + 1)
                Case 4
                    Return Mid(Startup.objConfiguration.TransferID, 1, 4) & Trim(CInt(Mid(Startup.objConfiguration.TransferID, 5, 5)) + 1)
            End Select
        Catch excArgument As Exception
            MessageBox.Show(excArgument.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return Nothing
        End Try

    End Function
#End Region

#Region "Load Master Locations"
    ''' <summary>
    ''' Fills tblMasterLocation for the location lookups. A failure only shows a message. If the
    ''' table is then absent, GetSourceLocation returns False and Load cancels the form.
    ''' </summary>
    Private Sub LoadMasterLocations()
        Try
            If Not objclsInvoice.GetMasterLocation(dsIntDeptTransfer, strErrmsg) Then
                Throw New Exception("An error has occurred selecting the master location data.")
            End If

        Catch excArgument As Exception
            MessageBox.Show(excArgument.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
#End Region

#Region "Get Source Location"
    ''' <summary>
    ''' Shows the location lookup again and again until a location is chosen or the user confirms
    ''' cancelling. Answering No to the prompt repeats the lookup. When the table is missing or
    ''' empty, no dialog is shown and the function ends with its default False, which Load treats as
    ''' a cancel.
    ''' </summary>
    Private Function GetSourceLocation() As Boolean
        If dsIntDeptTransfer.Tables.Contains("tblMasterLocation") = True Then
            While 1 = 1
                objLookUp.DisplayMember = "bpname"
                objLookUp.ValueMember = "bp_no"
                objLookUp.MultiSelectionMode = False
                objLookUp.LookupDataTable = dsIntDeptTransfer.Tables("tblMasterLocation")
                objLookUp.FormText = "Driver Selection"
                If dsIntDeptTransfer.Tables("tblMasterLocation").Rows.Count > 0 Then
                    objLookUp.ShowDialog()
                    ' The lookup result, its key and its display text are all read back from the
                    ' shared configuration object, not from objLookUp.
                    If Startup.objConfiguration.ListItemSelected = False Then
                        If MessageBox.Show("You have not selected a source location. If you don't select a location, you may not continue to enter data. You may continue and select a location or cancel and exit. " & vbNewLine & _
                   "Do you want to cancel?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                            strFromLocation = ""
                            strFromLocationName = ""
                            Return False
                        End If
                    Else
                        strFromLocation = Startup.objConfiguration.ListReturnValue
                        strFromLocationName = Startup.objConfiguration.ListReturnText
                        Return True
                    End If
                Else
                    ' An empty location table leaves the loop without a selection.
                    Exit While
                End If
            End While
        End If

    End Function
#End Region

#Region "Save clicked"
    ''' <summary>
    ''' The steps run in a fixed order: numeric check, confirmation, ResetData and then UpdateData,
    ''' so the text box edits reach the row before it is inserted. Printing and closing happen only
    ''' when every insert succeeded.
    ''' </summary>
    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try

            Dim boolCheck As Boolean = False

            boolCheck = True

            ' This blocks blank or non-numeric input before anything is written. A blank quantity
            ' has to be entered as 0.
            If Not IsNumeric(txtQuantity.Text) Then
                MessageBox.Show("The quantity is not a number. If there is no amount required, enter a zero. Please try again.", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtQuantity.Focus()
                Exit Sub
            End If

            If MessageBox.Show("Is this information correct?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                ResetData()
                UpdateData()
                ' If an insert failed, the form stays open for another try. InsertTransfers calls
                ' for rows before the failing one have already been made.
                If Not boolDataSaved Then Exit Sub
                PrintReport()
                Me.Close()
            End If

        Catch excArgument As Exception
            MessageBox.Show(excArgument.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Writes txtQuantity and txtComment into the first tblTransfers row whose trimmed ItemID and
    ''' Key match txtItem and txtLine. For example, item "1234" on line "2" updates only the row
    ''' with Key "2". With no match, nothing changes and the grid is only refreshed.
    ''' </summary>
    Private Sub ResetData()
        Dim strItemID As String = txtItem.Text
        Dim strLine As String = txtLine.Text

        For intRow As Integer = 0 To dsIntDeptTransfer.Tables("tblTransfers").Rows.Count - 1
            If Trim(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRow).Item("ItemID")) = Trim(strItemID) And Trim(dsIntDeptTransfer.Tables("tblTransfers").Rows(intRow).Item("Key")) = Trim(strLine) Then
                ' An empty or non-numeric quantity is stored as 0. The Quantity column is Decimal,
                ' so CDec is used for valid text.
                If txtQuantity.Text Is Nothing Or Trim(txtQuantity.Text) = "" Then
                    dsIntDeptTransfer.Tables("tblTransfers").Rows(intRow).Item("quantity") = 0.0
                Else
                    If IsNumeric(txtQuantity.Text) = True Then
                        dsIntDeptTransfer.Tables("tblTransfers").Rows(intRow).Item("quantity") = CDec(txtQuantity.Text)
                    Else
                        dsIntDeptTransfer.Tables("tblTransfers").Rows(intRow).Item("quantity") = 0.0
                    End If
                End If


                If txtComment.Text Is Nothing Or Trim(txtComment.Text) = "" Then
                    dsIntDeptTransfer.Tables("tblTransfers").Rows(intRow).Item("Comment") = ""
                Else
                    dsIntDeptTransfer.Tables("tblTransfers").Rows(intRow).Item("Comment") = Trim(txtComment.Text)
                End If
                ' Only the first matching row is updated; any later duplicate is left alone.
                Exit For
            End If
        Next
        ' Rebinding the grid makes the edited values visible.
        LoadList()
    End Sub
#End Region

#Region "Load list"

    ''' <summary>
    ''' Binds the grid only when rows exist. The grid is read-only, so changes can only come through
    ''' the text boxes and ResetData.
    ''' </summary>
    Private Sub LoadList()
        If dsIntDeptTransfer.Tables("tblTransfers").Rows.Count > 0 Then
            grdItemList.DataSource = dsIntDeptTransfer.Tables("tblTransfers")
            grvItemList.OptionsBehavior.Editable = False
        End If


    End Sub

#End Region

#Region "Update data"

    ''' <summary>
    ''' Inserts every tblTransfers row under the session ticket number, then adjusts tank inventory
    ''' for rows that involve the driver. When all rows are done, it stores the ticket number.
    ''' </summary>
    Private Sub UpdateData()
        ' Starting at True means an empty table still counts as saved, so Save goes on to print
        ' and close.
        boolDataSaved = True

        For lngItem As Integer = 0 To dsIntDeptTransfer.Tables("tblTransfers").Rows.Count - 1
            strTicketId = strTransferNumber
            strItemId = dsIntDeptTransfer.Tables("tblTransfers").Rows(lngItem).Item("ItemID")
            ' Rows delivered to the driver are recorded as negative. For example, a quantity of 25
            ' with ToLoc equal to the driver ID is inserted as -25. The "quantity" lookup matches
            ' the "Quantity" column because DataTable column names are case-insensitive.
            If dsIntDeptTransfer.Tables("tblTransfers").Rows(lngItem).Item("ToLoc") = Startup.objConfiguration.DriverID Then
                dblQuantity = dsIntDeptTransfer.Tables("tblTransfers").Rows(lngItem).Item("quantity") * -1
            Else
                dblQuantity = dsIntDeptTransfer.Tables("tblTransfers").Rows(lngItem).Item("quantity")
            End If

            strFromLoc = dsIntDeptTransfer.Tables("tblTransfers").Rows(lngItem).Item("FromLoc")
            strToLoc = dsIntDeptTransfer.Tables("tblTransfers").Rows(lngItem).Item("ToLoc")
            strToSubLoc = dsIntDeptTransfer.Tables("tblTransfers").Rows(lngItem).Item("ToSubLoc")
            StrComment = dsIntDeptTransfer.Tables("tblTransfers").Rows(lngItem).Item("Comment")
            dtbillingdate = dsIntDeptTransfer.Tables("tblTransfers").Rows(lngItem).Item("BillingDate")
            blnvoid = False
            blnTransmitd = False

            Try
                If Not objclsInvoice.InsertTransfers(strTicketId, strItemId, dblQuantity, strFromLoc, strToLoc, _
                strToSubLoc, StrComment, dtbillingdate, blnvoid, blnTransmitd, strErrmsg) Then
                    Throw New Exception("An error has occurred updating the transfers table.")
                End If
                boolDataSaved = True
            Catch excArgument As Exception
                MessageBox.Show(excArgument.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' A failed insert clears the flag and leaves at once. Later rows, inventory
                ' updates and UpdateTicketNumber are skipped.
                boolDataSaved = False
                Exit Sub
            End Try
            'Update drivers tank inventory
            If Trim(strToLoc) <> Trim(Startup.objConfiguration.DriverID) And Trim(strFromLoc) <> Trim(Startup.objConfiguration.DriverID) Then
            ElseIf Trim(strToLoc) = Trim(Startup.objConfiguration.DriverID) Then
                ' For example, a row of 25 into the driver's location calls
                ' UpdateTankInventory(driver, item, -25, "SELF").
                UpdateTankInventory(Trim(Startup.objConfiguration.DriverID), Trim(dsIntDeptTransfer.Tables("tblTransfers").Rows(lngItem).Item("ItemID")), (dsIntDeptTransfer.Tables("tblTransfers").Rows(lngItem).Item("quantity") * -1), "SELF")
            Else
                UpdateTankInventory(Trim(Startup.objConfiguration.DriverID), Trim(dsIntDeptTransfer.Tables("tblTransfers").Rows(lngItem).Item("ItemID")), dsIntDeptTransfer.Tables("tblTransfers").Rows(lngItem).Item("quantity"), "")
            End If

        Next

        ' Runs once per save and only when every row was inserted, because a failure has already
        ' left through Exit Sub.
        UpdateTicketNumber()
    End Sub
#End Region

#Region "Update tank wagon inventory "
    ''' <summary>
    ''' Errors are shown and swallowed here. UpdateData goes on with the next row, and boolDataSaved
    ''' does not change.
    ''' </summary>
    Private Sub UpdateTankInventory(ByVal strDriverNumber As String, ByVal strItemID As String, ByVal dblQuantity As Double, ByVal strType As String)

        strdriverId = Trim(strDriverNumber)
        Try
            If Not objclsInvoice.UpdateTransferInventory(strdriverId, strItemID, dblQuantity, strType, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
        Catch excArgument As Exception
            MessageBox.Show("An error has occurred updating the tank wagon inventory value. " & excArgument.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


#End Region

#Region "Update ticket number"
    ''' <summary>
    ''' Stores the session ticket number as the latest "Transfer" ticket. It then writes the number
    ''' into the configuration, so the next CheckLastTransferNumber counts up from it.
    ''' </summary>
    Private Sub UpdateTicketNumber()
        strTicketId = strTransferNumber
        Dim strTransferType As String = "Transfer"
        Try
            If Not objclsInvoice.UpdateTicketNumber(strTicketId, strTransferType, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
        Catch excArgument As Exception
            MessageBox.Show("An error has occurred updating the ticket number value. " & excArgument.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' This assignment runs whether or not the call above reported success.
        Startup.objConfiguration.TransferID = strTransferNumber
    End Sub


#End Region

#Region "Print Report"
    ''' <summary>
    ''' Asks clsInvoice for the print rows and writes them to invoice.prn in the application folder
    ''' with page breaks. The file is sent to the printer or to the meter interface and then
    ''' archived. Nothing is printed when the print table comes back empty; the saved data is not
    ''' affected.
    ''' </summary>
    Private Sub PrintReport()
        Dim intCounter As Integer = 1
        Dim strCurrentTime As String
        Dim strCusLn1 As String
        Dim strCusLn2 As String
        Dim strHour As String
        Dim strMinutes As String
        Dim strReceiptPrinter As String
        Dim strCustName As String
        Dim strCommodityName As String = ""

        ' Old rows are cleared so lines from an earlier print cannot repeat.
        If dsIntDeptTransfer.Tables.Contains("tblIntDeptTransferPrintDetail") Then
            dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows.Clear()
        End If

        ' Pads the hour and minute to two digits. For example, 9:05 becomes "09" and "05", giving
        ' "09:05".
        If Len(Trim(DateTime.Now.Hour)) = 1 Then
            strHour = "0" & Trim(DateTime.Now.Hour)
        Else
            strHour = Trim(DateTime.Now.Hour)
        End If
        If Len(Trim(DateTime.Now.Minute)) = 1 Then
            strMinutes = "0" & Trim(DateTime.Now.Minute)
        Else
            strMinutes = Trim(DateTime.Now.Minute)
        End If

        strTicketId = Trim(strTransferNumber)

        strdriverId = Startup.objConfiguration.DriverID
        strCustName = Trim(Startup.objConfiguration.DriverID) & " " & Trim(Startup.objConfiguration.DriverName)
        ' The coop name and address lines are passed only when PrintCoopName is "Y"; otherwise
        ' empty strings are passed.
        If Startup.objConfiguration.PrintCoopName = "Y" Then
            strReceiptPrinter = Startup.objConfiguration.prptCoopName
            strCusLn1 = Startup.objConfiguration.prptCoopAdr1
            strCusLn2 = Startup.objConfiguration.prptCoopAdr2
        Else
            strReceiptPrinter = ""
            strCusLn1 = ""
            strCusLn2 = ""
        End If


        strCurrentTime = Trim(strHour) & ":" & Trim(strMinutes)

        dtbillingdate = Startup.objConfiguration.BillingDate
        Dim strTransferType As String

        ' The second assignment in each branch is the one that counts, so the value passed on is
        ' "Transfer" or "LFPA".
        If Startup.objConfiguration.TransferOrLFPA = "Transfer" Then
            strTransferType = "Inter-Company Transfer"
            strTransferType = "Transfer"
        Else
            strTransferType = "Line Flush/Pump Around"
            strTransferType = "LFPA"
        End If

        Try
            ' Fills tblIntDeptTransferPrintDetail. On failure the method leaves without writing a
            ' file, and the rows already saved stay saved.
            If Not objclsInvoice.GetIntDeptTransferPrintDetail(strTicketId, strReceiptPrinter, strCusLn1, strCusLn2, dtbillingdate, strCurrentTime, strCustName, strTransferType, strdriverId, strCommodityName, dsIntDeptTransfer, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
        Catch excArgument As Exception
            MessageBox.Show("An error has occurred selecting the inter dept/line flush print data." & vbCr & excArgument.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub
        End Try

        ' Header values are taken from the first print row. Each row supplies one DetailLine.
        If dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows.Count > 0 Then


            Dim writer As IO.StreamWriter
            Dim intNextLine As Integer

            ' The file is deleted and created again, so each print starts from an empty file.
            If IO.File.Exists(Application.StartupPath & "\invoice.prn") = False Then
                writer = IO.File.CreateText(Application.StartupPath & "\invoice.prn") ' Create the file.
            Else
                IO.File.Delete(Application.StartupPath & "\invoice.prn")
                writer = IO.File.CreateText(Application.StartupPath & "\invoice.prn") ' Create the file.
            End If

            ' Raw printer control bytes are written ahead of the text, the same sequence Load
            ' sends before the meter block.
            writer.Write(Chr(&H1D) & Chr(&HF))

            writer.WriteLine(dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("CoopName"))
            writer.WriteLine(dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("CoopAddr1"))
            writer.WriteLine(dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("CoopAddr2"))
            writer.WriteLine("")
            writer.WriteLine("")

            If Startup.objConfiguration.TransferOrLFPA = "Transfer" Then
                ' Centres the title around column 66. For example, both titles are 22 characters
                ' long, so 66 - 11 = 55 leading spaces.
                writer.WriteLine(Space(66 - CInt(Len(Trim("INTER-COMPANY TRANSFER")) / 2)) + "INTER-COMPANY TRANSFER")
            Else
                writer.WriteLine(Space(66 - CInt(Len(Trim("LINE FLUSH/PUMP AROUND")) / 2)) + "LINE FLUSH/PUMP AROUND")
            End If


            writer.WriteLine("")
            writer.WriteLine("")


            'First Line
            intNextLine = 130 - (Len("Driver: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("Driver")) + Len("Date: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("BillingDate")))
            ' Pads between the left and right parts so the line is 130 characters wide. For
            ' example, a 14-character driver part and a 16-character date part get 100 spaces
            ' between them.
            writer.WriteLine("Driver: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("Driver") & Space(intNextLine) _
                             & "Date: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("BillingDate"))


            'Second line
            intNextLine = 130 - (Len("Ticket #: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("TicketID")) + Len("Time: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("BillingTime")))
            ' The ticket and time line uses the same 130-column padding as the line above.
            writer.WriteLine("Ticket #: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("TicketID") & Space(intNextLine) _
                             & "Time: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("BillingTime"))
            writer.WriteLine("")
            ' The counter starts at 15 to account for the header lines already written.
            intCounter = intCounter + 14

            ' Each detail line is indented two spaces and cut to 130 characters. A null DetailLine
            ' prints as a blank line.
            For intRecord As Integer = 0 To dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows.Count - 1
                If Not IsDBNull(dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(intRecord).Item("DetailLine")) Then
                    writer.WriteLine(Space(2) & Mid(dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(intRecord).Item("DetailLine"), 1, 130))
                Else
                    writer.WriteLine("")
                End If
                ' A form feed (Chr 12) is written once the counter passes 40. With the start at
                ' 15, the first break comes after the 27th detail line. The counter then restarts
                ' at 1, so later pages take 41 lines.
                If intCounter > 40 Then
                    writer.Write(Chr(12))
                    intCounter = 0
                End If

                intCounter = intCounter + 1
            Next

            ' A final form feed is written before the cutter byte, so the last page is ejected.
            writer.WriteLine(Chr(12))
            writer.Write(Chr(&H1A)) 'Cutter Code.
            writer.Close()
            Dim strPrinterName As String = ""
            strPrinterName = Startup.objConfiguration.PrinterName

            ' When MeterType is 2, the file goes through clsMeterInterface.ProcessMeterPrint with
            ' the configured extra character. Any other meter type sends it raw to PrinterName.
            If Not Startup.objConfiguration.MeterType = 2 Then
                clsRawPrint.SendFileToPrinter(strPrinterName, Application.StartupPath & "\invoice.prn")
            Else
                clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\invoice.prn", Startup.objConfiguration.PrintExtraLCCharacter.Trim)
            End If

            If Startup.objConfiguration.TransferOrLFPA = "Transfer" Then

                ' The archive name is ticket, "_", source location, " - Transfer " and the short
                ' billing date with every "/" replaced by "~", since "/" cannot appear in a file
                ' name.
                Startup.objConfiguration.PrintArchive(Application.StartupPath & "\invoice.prn", "RE-PRINT", "Transfers", Trim(strTransferNumber) & "_" & Trim(strFromLocation) & " - Transfer" & Space(1) & Replace(Startup.objConfiguration.BillingDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text) & ".prn")

            Else
                Startup.objConfiguration.PrintArchive(Application.StartupPath & "\invoice.prn", "RE-PRINT", "Transfers", Trim(strTransferNumber) & "_" & Trim(strFromLocation) & " - Line Flush" & Space(1) & _
                Replace(Startup.objConfiguration.BillingDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text) & ".prn")

            End If
        End If
    End Sub

#End Region

#Region "Get Destination Location"
    ''' <summary>
    ''' Works like GetSourceLocation but has no row-count guard, so it shows the dialog even for an
    ''' empty table. It returns only after a selection (True) or a confirmed cancel (False).
    ''' </summary>
    Private Function GetDestinationLocation() As Boolean

        While 1 = 1
            objLookUp.DisplayMember = "bpname"
            objLookUp.ValueMember = "bp_no"
            objLookUp.FormText = "Destination Location Selection"
            objLookUp.MultiSelectionMode = False
            objLookUp.LookupDataTable = dsIntDeptTransfer.Tables("tblMasterLocation")
            objLookUp.ShowDialog()
            If Startup.objConfiguration.ListItemSelected = False Then
                If MessageBox.Show("You have not selected a destination location. If you don't select a location, you may not continue to enter data. You may continue and select a location or cancel and exit." & vbNewLine & _
            "Do you want to cancel?", Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                    strToLocation = ""
                    strToLocationName = ""
                    Return False
                End If
            Else
                strToLocation = Startup.objConfiguration.ListReturnValue
                strToLocationName = Startup.objConfiguration.ListReturnText
                Return True
            End If
        End While
    End Function
#End Region

#Region "Create datasets"
    ''' <summary>
    ''' Defines tblTransfers, the table that the grid, ResetData, UpdateData and every row-adding
    ''' method rely on. Load creates it only after a source location is chosen, and before any rows
    ''' are added.
    ''' </summary>
    Private Sub CreateTransfersTable()
        Dim dtyTable As New DataTable

        dtyTable.Columns.Add("TicketID", Type.GetType("System.String"))
        dtyTable.Columns.Add("BillingDate", Type.GetType("System.DateTime"))
        dtyTable.Columns.Add("ItemID", Type.GetType("System.String"))
        dtyTable.Columns.Add("ItemDesc", Type.GetType("System.String"))
        dtyTable.Columns.Add("Quantity", Type.GetType("System.Decimal"))
        dtyTable.Columns.Add("FromLoc", Type.GetType("System.String"))
        dtyTable.Columns.Add("ToLoc", Type.GetType("System.String"))
        dtyTable.Columns.Add("Comment", Type.GetType("System.String"))
        dtyTable.Columns.Add("ToSubLoc", Type.GetType("System.String"))
        ' Key holds an integer as text. GetNextKey parses it to find the next free value, and
        ' ResetData matches it against txtLine.
        dtyTable.Columns.Add("Key", Type.GetType("System.String"))
        ' Assigning an ItemID longer than 15 characters throws, because DataColumn enforces
        ' MaxLength.
        dtyTable.Columns("ItemID").MaxLength = 15
        dtyTable.TableName = "tblTransfers"
        dsIntDeptTransfer.Tables.Add(dtyTable)
    End Sub

#End Region

#Region "Process Metered Results"

    ''' <summary>
    ''' Turns each meter string into tblTransfers rows. Entries with an "N/A" or blank item are
    ''' skipped. Meter types 1 and 3 send item~desc~net~blend. Other types send item~desc followed
    ''' by any number of amounts, where the first is the base amount and the rest are blends.
    ''' </summary>
    Private Sub ProcessMeteredResults(ByVal arrMeteredResults As Array)
        Dim dblNetAmount As Double
        Dim dblMeterAmount As Double
        Dim dblBlendAmount As Double
        Dim arrResults As Array
        Dim intRecord As Integer
        Dim strItemID As String = ""
        Dim strItemDesc As String = ""

        If Startup.objConfiguration.MeterType = 1 Or Startup.objConfiguration.MeterType = 3 Then
            For intRecord = 0 To UBound(arrMeteredResults, 1)
                arrResults = Split(arrMeteredResults(intRecord), "~", -1, CompareMethod.Text)
                If Trim(arrResults(0)) <> "N/A" And Trim(arrResults(0)) <> "" Then
                    txtDescription.Text = ""
                    ' The generic codes GENGAS and GENDIS make the user pick a concrete item from
                    ' tblGetItems before the amount is recorded.
                    If arrResults(0) = "GENGAS" Or arrResults(0) = "GENDIS" Then
                        If arrResults(0) = "GENGAS" Then
                            MessageBox.Show("You have chosen a generic item for gasoline or LP." & vbCr & _
                                            "Select a gasoline or LP item from the list.", "Warning!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ElseIf arrResults(0) = "GENDIS" Then
                            MessageBox.Show("You have chosen a generic item for distillate. Select a distillate item from the list.", "Warning!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If
                        While 1 = 1
                            objLookUp.FormText = "Item Selection"
                            objLookUp.MultiSelectionMode = False
                            objLookUp.LookupDataTable = dsIntDeptTransfer.Tables("tblGetItems")
                            objLookUp.DisplayMember = "indesc"
                            objLookUp.ValueMember = "initm"
                            objLookUp.ShowDialog()
                            If Startup.objConfiguration.ListItemSelected = True Then
                                strItemID = Trim(Startup.objConfiguration.ListReturnValue)
                                ' The description is the list text after its first space. For
                                ' example, "1234 DIESEL #2" gives "DIESEL #2". Text with no space
                                ' is kept whole, because InStr returns 0.
                                strItemDesc = Trim(Mid(Startup.objConfiguration.ListReturnText, InStr(Startup.objConfiguration.ListReturnText, " ") + 1))
                                Exit While
                            Else
                                If MessageBox.Show("You have not selected an item." & vbCr & vbCr & _
                                                   "Do you want to continue to select an item?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                                    ' Declining to keep choosing leaves the generic code and the
                                    ' meter's own description on the row.
                                    strItemID = arrResults(0)
                                    strItemDesc = arrResults(1)
                                    Exit While
                                End If
                            End If
                        End While
                    Else
                        strItemID = arrResults(0)
                        strItemDesc = arrResults(1)
                    End If

                    ' Text that is not numeric throws here. Because Load wraps this call, the
                    ' exception cancels the form.
                    dblNetAmount = arrResults(2)
                    dblBlendAmount = arrResults(3)
                    ' For example, net 100 and blend 5: answering No gives one row of 105 under
                    ' the metered item. Answering Yes gives a row of 5 under a newly chosen item
                    ' and a row of 100 under the metered item.
                    If dblBlendAmount <> 0 Then
                        If MessageBox.Show("The values returned from the meters includes a blend amount." & vbCr & _
                                           "You can include the blend amount with item" & Trim(strItemID) & " " & Trim(strItemDesc) & vbCr & _
                                           "or select another item to use for that amount." & vbCr & _
                        "Do you want to select another item for the blend amount?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                            BlendItemSelection(strItemID, strItemDesc, dblNetAmount, dblBlendAmount)
                        Else
                            CreateNetLineItem(strItemID, strItemDesc, dblNetAmount, dblBlendAmount)
                        End If
                    Else

                        CreateNetLineItem(strItemID, strItemDesc, dblNetAmount, dblBlendAmount)
                    End If
                End If
            Next
        Else

            ' Meter types other than 1 and 3 land here. Their amounts are handled field by field
            ' starting at index 2.
            For intRecord = 0 To UBound(arrMeteredResults, 1)

                arrResults = Split(arrMeteredResults(intRecord), "~", -1, CompareMethod.Text)
                If Trim(arrResults(0)) <> "N/A" And Trim(arrResults(0)) <> "" Then
                    txtDescription.Text = ""
                    If arrResults(0) = "GENGAS" Or arrResults(0) = "GENDIS" Then
                        If arrResults(0) = "GENGAS" Then
                            MessageBox.Show("You have chosen a generic item for gasoline or LP." & vbCr & _
                                            "Select a gasoline or LP item from the list.", "Warning!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        ElseIf arrResults(0) = "GENDIS" Then
                            MessageBox.Show("You have chosen a generic item for distillate. Select a distillate item from the list.", "Warning!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If
                        While 1 = 1
                            objLookUp.FormText = "Item Selection"
                            objLookUp.MultiSelectionMode = False
                            objLookUp.LookupDataTable = dsIntDeptTransfer.Tables("tblGetItems")
                            objLookUp.DisplayMember = "indesc"
                            objLookUp.ValueMember = "initm"
                            objLookUp.ShowDialog()
                            If Startup.objConfiguration.ListItemSelected = True Then

                                strItemID = Trim(Startup.objConfiguration.ListReturnValue)
                                strItemDesc = Trim(Mid(Startup.objConfiguration.ListReturnText, InStr(Startup.objConfiguration.ListReturnText, " ") + 1))
                                Exit While
                            Else
                                If MessageBox.Show("You have not selected an item." & vbCr & vbCr & _
                                                   "Do you want to continue to select an item?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
                                    strItemID = arrResults(0)
                                    strItemDesc = arrResults(1)
                                    Exit While
                                End If
                            End If
                        End While
                    Else
                        strItemID = arrResults(0)
                        strItemDesc = arrResults(1)
                    End If


                    ' For example, "1234~Diesel~200~10~0": 200 is the base amount and the 0 is
                    ' ignored. For the 10, answering No adds it to the base, giving one row of
                    ' 210. Answering Yes adds a separate row of 10 under a chosen item, and the
                    ' base row stays at 200.
                    For ilngCount As Integer = 2 To UBound(arrResults, 1)
                        If ilngCount = 2 Then
                            dblMeterAmount = arrResults(ilngCount)
                        ElseIf CDbl(arrResults(ilngCount)) <> 0 Then

                            If MessageBox.Show("The values returned from the meters includes a blend amount." & vbCr & _
                                               "You can include the blend amount with item" & Trim(strItemID) & " " & Trim(strItemDesc) & vbCr & _
                                               "or select another item to use for that amount." & vbCr & _
                                               "Do you want to select another item for the blend amount?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then
                                ' For these meter types BlendItemSelection adds no rows, because
                                ' its row-adding part runs only for types 1 and 3. Here it only
                                ' sets strSelectedItem and strSelectedDesc, which the next line
                                ' uses.
                                BlendItemSelection(strItemID, strItemDesc, dblNetAmount, arrResults(ilngCount))
                                CreateNetLineItem(strSelectedItem, strSelectedDesc, CDbl(arrResults(ilngCount)), 0)
                            Else
                                dblMeterAmount = dblMeterAmount + CDbl(arrResults(ilngCount))

                            End If

                        End If
                    Next


                    ' The base row, including any blends the user chose to keep with it, is added
                    ' last, after the separate blend rows.
                    CreateNetLineItem(strItemID, strItemDesc, dblMeterAmount, 0)
                End If

            Next


        End If

        ' The metered import is finished, so the flag is cleared.
        boolMeteredDelivery = False
    End Sub
#End Region

#Region "Get items"
    ''' <summary>
    ''' Puts the driver's favourite items at the top of tblGetItems, then removes every item listed
    ''' in tblExcludedSaleItems. tblGetItems must already be in the dataset.
    ''' </summary>
    Private Sub LoadItems()
        Dim strErrmsg As String = ""

        Dim strDriverNumber As String = Startup.objConfiguration.DriverID
        Dim strLowestFuelItem As String = Startup.objConfiguration.LowestFuelID
        Dim strCommodityID As String = "None"
        strDriverNumber = Startup.objConfiguration.DriverID
        Try

            If Not objclsMeterinterface.GetFavoriteItemsList(strDriverNumber, dsIntDeptTransfer, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
        Catch excArgument As Exception
            MessageBox.Show("An error has occurred selecting the items data." & vbCr & excArgument.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Every favourite is inserted at index 0, because intRowID never changes, so the
        ' favourites end up at the top in reverse order. Only the first two columns are copied.
        If dsIntDeptTransfer.Tables.Contains("tblFavoriteItems") AndAlso dsIntDeptTransfer.Tables("tblFavoriteItems").Rows.Count > 0 Then
            Dim drRow As DataRow
            Dim intRowID As Integer
            intRowID = 0
            For i As Integer = 0 To dsIntDeptTransfer.Tables("tblFavoriteItems").Rows.Count - 1
                drRow = dsIntDeptTransfer.Tables("tblGetItems").NewRow
                dsIntDeptTransfer.Tables("tblGetItems").Rows.InsertAt(drRow, intRowID)
                'Insert data into row.
                dsIntDeptTransfer.Tables("tblGetItems").Rows(intRowID).Item(0) = dsIntDeptTransfer.Tables("tblFavoriteItems").Rows(i).Item(0)
                dsIntDeptTransfer.Tables("tblGetItems").Rows(intRowID).Item(1) = dsIntDeptTransfer.Tables("tblFavoriteItems").Rows(i).Item(1)
            Next
        End If
        Try
            If Not objclsInvoice.GetSaleItemExclusion(dsIntDeptTransfer, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
        Catch excArgument As Exception
            MessageBox.Show(excArgument.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
        Dim intTemp As Integer
        If dsIntDeptTransfer.Tables.Contains("tblExcludedSaleItems") Then
            If dsIntDeptTransfer.Tables("tblExcludedSaleItems").Rows.Count > 0 Then
                For intCount As Integer = 0 To dsIntDeptTransfer.Tables("tblExcludedSaleItems").Rows.Count - 1
                    ' The inner loop runs backwards so that removing a row does not shift the rows
                    ' still to be checked.
                    For intTemp = dsIntDeptTransfer.Tables("tblGetItems").Rows.Count - 1 To 0 Step -1
                        If dsIntDeptTransfer.Tables("tblGetItems").Rows(intTemp).Item("initm") = _
                            dsIntDeptTransfer.Tables("tblExcludedSaleItems").Rows(intCount).Item("chrSaleItem") Then
                            dsIntDeptTransfer.Tables("tblGetItems").Rows(intTemp).Delete()
                            ' Calling AcceptChanges right after Delete removes the row from the
                            ' collection, so the row count and indexes stay consistent for the
                            ' next pass.
                            dsIntDeptTransfer.Tables("tblGetItems").AcceptChanges()
                        End If
                    Next
                Next
            End If
        End If
    End Sub

#End Region

#Region "Create Net Line Item"
    ''' <summary>
    ''' Makes the user pick an item for a blend amount and confirm it against tblInventory. The
    ''' choice is left in strSelectedItem and strSelectedDesc. For meter types 1 and 3, it also adds
    ''' both the blend row and the net row.
    ''' </summary>
    Private Sub BlendItemSelection(ByVal strItemID As String, ByVal strItemDesc As String, ByVal dblNetAmount As Double, ByVal dblBlendAmount As Double)
        Dim viwInventory As New DataView
        Dim bolUse As Boolean
        ' The loop ends only when an item is chosen and accepted. Closing the lookup without a
        ' choice shows an error and opens the lookup again.
        While 1 = 1
            objLookUp.FormText = "Item Selection"
            objLookUp.MultiSelectionMode = False
            objLookUp.LookupDataTable = dsIntDeptTransfer.Tables("tblGetItems")
            objLookUp.DisplayMember = "indesc"
            objLookUp.ValueMember = "initm"
            objLookUp.ShowDialog()
            If Startup.objConfiguration.ListItemSelected = True Then
                strSelectedItem = Trim(Startup.objConfiguration.ListReturnValue)
                strSelectedDesc = Trim(Mid(Startup.objConfiguration.ListReturnText, InStr(Startup.objConfiguration.ListReturnText, " ") + 1))
                viwInventory.Table = dsIntDeptTransfer.Tables("tblInventory")
                ' Quotes are doubled for the RowFilter expression. For example, A'1 becomes
                ' chrItemID = 'A''1'.
                viwInventory.RowFilter = "chrItemID = '" & Replace(Startup.objConfiguration.ListReturnValue, "'", "''") & "'"
                If viwInventory.Count > 0 Then
                    ' When stock is zero or the item is not in tblInventory, the user must
                    ' confirm; answering No reopens the lookup.
                    If viwInventory.Item(0).Item("decQuantity") = 0 Then
                        If MessageBox.Show("The amount in inventory is zero for item " & Trim(Startup.objConfiguration.ListReturnValue) & "." & vbCr & _
                                           "Do you want to continue to use this item?", "Error!", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                            bolUse = True

                        Else
                            bolUse = False

                        End If
                    Else
                        bolUse = True
                    End If
                Else
                    If MessageBox.Show("The item " & Trim(Startup.objConfiguration.ListReturnValue) & " was not found in inventory." & vbCr & _
                                       "Do you want to continue to sell this item?", "Error!", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                        bolUse = True

                    Else
                        bolUse = False

                    End If
                End If
                If bolUse = True Then
                    Exit While
                End If
            Else
                MessageBox.Show("You must choose an item for this blend.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End While

        ' The text boxes show the original item with its net amount, not the blend item.
        If Startup.objConfiguration.MeterType = 1 Or Startup.objConfiguration.MeterType = 3 Then
            txtItem.Text = strItemID
            txtDescription.Text = strItemDesc.Trim
            txtQuantity.Text = FormatNumber(dblNetAmount, 1)
            Dim drNewRow As DataRow

            drNewRow = dsIntDeptTransfer.Tables("tblTransfers").NewRow
            drNewRow.Item("TicketID") = Trim(strTransferNumber)
            drNewRow.Item("BillingDate") = Startup.objConfiguration.BillingDate
            ' The blend row takes the item from ListReturnValue, which at this point still holds
            ' the item just chosen in the loop.
            drNewRow.Item("ItemID") = Trim(Startup.objConfiguration.ListReturnValue)
            drNewRow.Item("ItemDesc") = Trim(Mid(Startup.objConfiguration.ListReturnText, InStr(Startup.objConfiguration.ListReturnText, " ", vbTextCompare) + 1))

            drNewRow.Item("Quantity") = dblBlendAmount
            drNewRow.Item("FromLoc") = Trim(strFromLocation)
            drNewRow.Item("ToLoc") = Trim(strFromLocation)
            drNewRow.Item("Comment") = ""
            drNewRow.Item("ToSubLoc") = "LFH"
            ' GetNextKey is called again before each Add, so the two rows get different keys. For
            ' example, with a current maximum of 2, the blend row gets 3 and the net row gets 4.
            drNewRow.Item("Key") = GetNextKey().ToString
            dsIntDeptTransfer.Tables("tblTransfers").Rows.Add(drNewRow)

            drNewRow = dsIntDeptTransfer.Tables("tblTransfers").NewRow
            drNewRow.Item("TicketID") = Trim(strTransferNumber)
            drNewRow.Item("BillingDate") = Startup.objConfiguration.BillingDate
            drNewRow.Item("ItemID") = Trim(strItemID)
            drNewRow.Item("ItemDesc") = Trim(strItemDesc)

            drNewRow.Item("Quantity") = dblNetAmount
            drNewRow.Item("FromLoc") = Trim(strFromLocation)
            drNewRow.Item("ToLoc") = Trim(strFromLocation)
            drNewRow.Item("Comment") = ""
            drNewRow.Item("ToSubLoc") = "LFH"
            drNewRow.Item("Key") = GetNextKey().ToString
            dsIntDeptTransfer.Tables("tblTransfers").Rows.Add(drNewRow)
            drNewRow = Nothing
            LoadList()
        End If
    End Sub
#End Region

#Region "Create Net Line Item"
    ''' <summary>
    ''' Adds one tblTransfers row whose quantity is the net plus blend amount. The text boxes are
    ''' set to show that row, and the grid is refreshed.
    ''' </summary>
    Private Sub CreateNetLineItem(ByVal strItemID As String, ByVal strItemDesc As String, ByVal dblNetAmount As Double, ByVal dblBlendAmount As Double)
        Dim drNewRow As DataRow
        Dim viwTransfers As New DataView(dsIntDeptTransfer.Tables("tblTransfers"))
        Dim intKey As Integer
        ' The key is 1 for an empty table, otherwise the highest existing key plus one.
        If viwTransfers.Count > 0 Then
            viwTransfers.Sort = "Key"
            intKey = GetNextKey()
        Else
            intKey = 1
        End If

        txtItem.Text = strItemID
        txtDescription.Text = strItemDesc.Trim
        ' FormatNumber rounds to one decimal. For example, net 12.3 and blend 0.04 show as "12.3",
        ' while the row keeps 12.34.
        txtQuantity.Text = FormatNumber(dblNetAmount + dblBlendAmount, 1)

        drNewRow = dsIntDeptTransfer.Tables("tblTransfers").NewRow
        drNewRow.Item("TicketID") = Trim(strTransferNumber)
        drNewRow.Item("BillingDate") = Startup.objConfiguration.BillingDate
        drNewRow.Item("ItemID") = Trim(strItemID)
        drNewRow.Item("ItemDesc") = Trim(strItemDesc)

        drNewRow.Item("Quantity") = dblNetAmount + dblBlendAmount
        drNewRow.Item("FromLoc") = Trim(strFromLocation)
        drNewRow.Item("ToLoc") = Trim(strFromLocation)
        drNewRow.Item("Comment") = ""
        drNewRow.Item("ToSubLoc") = "LFH"
        drNewRow.Item("Key") = intKey.ToString
        dsIntDeptTransfer.Tables("tblTransfers").Rows.Add(drNewRow)
        drNewRow = Nothing
        viwTransfers = Nothing
        LoadList()
    End Sub
#End Region

#Region "Get Item"

    ''' <summary>
    ''' Returns the highest numeric Key plus one, skipping null keys. For example, keys "1" and "3"
    ''' give 4, and an empty table gives 1. A key that is not numeric makes CInt throw.
    ''' </summary>
    Private Function GetNextKey() As Integer
        Dim intKey As Integer = 0
        For Each drKeyRow As DataRow In dsIntDeptTransfer.Tables("tblTransfers").Rows
            If Not IsDBNull(drKeyRow.Item("Key")) AndAlso CInt(drKeyRow.Item("Key")) > intKey Then
                intKey = CInt(drKeyRow.Item("Key"))
            End If
        Next
        Return intKey + 1
    End Function

    ''' <summary>
    ''' Lets the user pick one item and appends it to tblTransfers with quantity 0. The amount is
    ''' filled in later from txtQuantity by ResetData when Save is clicked.
    ''' </summary>
    Private Sub GetItem()
        Dim dsItems As DataSet
        Dim strDriverNumber As String
        Dim strLowestFuelItem As String
        Dim strCommodityID As String
        Dim strErrmsg As String = ""

        dsItems = New DataSet
        Try
            strDriverNumber = Startup.objConfiguration.DriverID
            strLowestFuelItem = Startup.objConfiguration.LowestFuelID
            strCommodityID = "None"

            ' The item list is loaded into a separate dataset, so the favourites and exclusions
            ' applied to dsIntDeptTransfer's tblGetItems do not apply here.
            If Not objclsInvoice.GetItems(strDriverNumber, strLowestFuelItem, strCommodityID, dsItems, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If

            objLookUp.FormText = "Item Selection"
            objLookUp.MultiSelectionMode = False
            objLookUp.DisplayMember = "indesc"
            objLookUp.ValueMember = "initm"
            objLookUp.LookupDataTable = dsItems.Tables("tblGetItems")
            objLookUp.ShowDialog()
            If Startup.objConfiguration.ListItemSelected = True Then
                txtItem.Text = Startup.objConfiguration.ListReturnValue
                ' The description is the text to the right of the first space. For example, "1234
                ' DIESEL" (11 characters, space at 5) gives Right(..., 6) = "DIESEL".
                txtDescription.Text = Microsoft.VisualBasic.Right(Startup.objConfiguration.ListReturnText, Len(Startup.objConfiguration.ListReturnText) - InStr(Startup.objConfiguration.ListReturnText, " ", vbTextCompare)).Trim
                txtQuantity.Text = ""
                txtComment.Text = ""

                Dim viwFavoriteItems As DataView
                viwFavoriteItems = New DataView(dsIntDeptTransfer.Tables("tblTransfers"))
                Dim drRow As DataRow
                Dim intKey As Integer
                If viwFavoriteItems.Count > 0 Then
                    viwFavoriteItems.Sort = "Key"
                    intKey = GetNextKey()
                Else
                    intKey = 1
                End If
                drRow = dsIntDeptTransfer.Tables("tblTransfers").NewRow
                'Insert data into row.
                drRow("TicketID") = Trim(strTransferNumber)
                drRow("BillingDate") = Startup.objConfiguration.BillingDate
                drRow("ItemID") = Trim(Startup.objConfiguration.ListReturnValue)
                drRow("ItemDesc") = Trim(Mid(Startup.objConfiguration.ListReturnText, InStr(Startup.objConfiguration.ListReturnText, " ", vbTextCompare) + 1))
                drRow("Quantity") = 0
                drRow("FromLoc") = Trim(strFromLocation)
                drRow("ToLoc") = Trim(strFromLocation)
                drRow("Comment") = ""
                drRow("ToSubLoc") = "LFH"
                drRow("Key") = intKey.ToString
                dsIntDeptTransfer.Tables("tblTransfers").Rows.Add(drRow)
                drRow = Nothing
                viwFavoriteItems = Nothing
                LoadList()
            End If
        Catch excArgument As Exception
            MessageBox.Show("An error has occurred selecting the items data." & vbCr & excArgument.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        txtQuantity.Focus()
    End Sub

#End Region

#Region "Form Load"
    ''' <summary>
    ''' Runs the startup in order: ticket number, location list, source location, empty
    ''' tblTransfers, an optional metered import, and finally showing the first row or asking for an
    ''' item.
    ''' </summary>
    Private Sub LineFlushPumpRecord_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strReceiptPrinter As String = ""
        strReceiptPrinter = Startup.objConfiguration.PrinterName
        Dim objMeterInterface As clsMeterInterface
        Try
            ' The ticket number is set first so that every row added below carries it.
            strTransferNumber = CheckLastTransferNumber()
            LoadMasterLocations()
            If Not GetSourceLocation() Then
                boolCancelled = True
                ' On cancel, an Escape keystroke is queued instead of closing the form directly.
                ' The sub returns at once, so tblTransfers is never created.
                SendKeys.Send("{ESC}")
                Exit Sub
            End If

            CreateTransfersTable()

            ' The metered-delivery question is asked only when the configuration reports at least
            ' one meter.
            If Startup.objConfiguration.NumberOfMeters <> 0 Then
                If MessageBox.Show("Is this a metered delivery?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    boolMeteredDelivery = True
                    arrMeteredResults = Nothing
                    frmMeterInterface = New InvoiceMeter
                    objMeterInterface = New clsMeterInterface
                    ' The shared InvoiceMeter item fields are cleared so that values from an
                    ' earlier delivery are not carried into this dialog.
                    InvoiceMeter.strMeter1Item = ""
                    InvoiceMeter.strMeter1ItemName = ""
                    InvoiceMeter.strMeter2Item = ""
                    InvoiceMeter.strMeter2ItemName = ""

                    frmMeterInterface.ShowDialog()
                    ' The readings come from shared members of clsMeterInterface, read after the
                    ' meter dialog has closed.
                    arrMeteredResults = clsMeterInterface.MeterValues

                    ' The previous block's lines are blanked before the field is replaced with the
                    ' new block.
                    If Not arrMeterBlock Is Nothing Then
                        For lngCount As Integer = 0 To arrMeterBlock.Length - 1
                            arrMeterBlock(lngCount) = ""
                        Next
                    End If

                    arrMeterBlock = clsMeterInterface.MeterBlock
                    If Not arrMeterBlock Is Nothing Then
                        If arrMeterBlock.Length > 0 Then
                            Dim strSendString As String
                            Dim lngCount As Integer

                            ' The same control bytes used in PrintReport are sent before the meter
                            ' lines, followed by a line break.
                            strSendString = Chr(&H1D) & Chr(&HF)
                            clsRawPrint.SendStringToPrinter(strReceiptPrinter, strSendString)
                            strSendString = vbNewLine
                            clsRawPrint.SendStringToPrinter(strReceiptPrinter, strSendString)

                            For lngCount = 0 To arrMeterBlock.Length - 1
                                If Not arrMeterBlock(lngCount) Is Nothing And Trim(arrMeterBlock(lngCount)) <> "" Then

                                    ' Right-aligns each line in a 130-column field. For example, a
                                    ' 30-character line gets 100 leading spaces. Blank or Nothing
                                    ' lines are skipped.
                                    arrMeterBlock(lngCount) = Space(130 - Len(arrMeterBlock(lngCount))) & arrMeterBlock(lngCount)
                                    clsRawPrint.SendStringToPrinter(Startup.objConfiguration.PrinterName, arrMeterBlock(lngCount))
                                    strSendString = vbNewLine
                                    clsRawPrint.SendStringToPrinter(Startup.objConfiguration.PrinterName, strSendString)
                                End If
                            Next
                        End If
                    End If
                    objMeterInterface = Nothing
                    frmMeterInterface = Nothing
                    ' When the meters returned nothing, the delivery is treated as unmetered and
                    ' the user picks an item by hand below.
                    If Not arrMeteredResults Is Nothing Then
                        ProcessMeteredResults(arrMeteredResults)
                        LoadList()
                    Else
                        boolMeteredDelivery = False
                    End If
                End If
            End If
            ' When rows exist, the first row's item, description and quantity (two decimals) are
            ' shown. Otherwise GetItem asks for an item.
            If dsIntDeptTransfer.Tables("tblTransfers").Rows.Count > 0 Then
                txtItem.Text = dsIntDeptTransfer.Tables("tblTransfers").Rows(0).Item("ItemID").ToString.Trim
                txtDescription.Text = dsIntDeptTransfer.Tables("tblTransfers").Rows(0).Item("ItemDesc").ToString.Trim
                txtQuantity.Text = FormatNumber(dsIntDeptTransfer.Tables("tblTransfers").Rows(0).Item("quantity"), 2).ToString.Trim
            Else
                GetItem()
                txtQuantity.Focus()
            End If
            txtQuantity.Focus()
        Catch excArgument As Exception
            ' Any exception during load cancels the form the same way a declined source location
            ' does.
            MessageBox.Show(excArgument.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            boolCancelled = True
            SendKeys.Send("{ESC}")
        End Try
    End Sub
#End Region

End Class
