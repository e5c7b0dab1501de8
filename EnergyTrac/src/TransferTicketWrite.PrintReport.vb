Imports RenroRia

''' <summary>
''' The transfer ticket's destination choice, its item table and its printout, as the line flush
''' record (LineFlushPumpRecord) has them; the ticket's rows also carry the Metered flag.
''' </summary>
Partial Public Class TransferTicketWrite

#Region "Print Report"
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

        ' Rows left in the print table from an earlier ticket are cleared before the table is
        ' filled again, so they do not print a second time.
        If dsIntDeptTransfer.Tables.Contains("tblIntDeptTransferPrintDetail") Then
            dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows.Clear()
        End If

        ' Hour and minute are padded to two digits. For example, 9:05 gives "09" and "05", and the
        ' time becomes "09:05"; an hour of 14 stays "14".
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
        ' When the cooperative name is not printed, empty name and address lines are passed on to
        ' the print detail query instead.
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

        If Startup.objConfiguration.TransferOrLFPA = "Transfer" Then
            strTransferType = "Inter-Company Transfer"
            strTransferType = "Transfer"
        Else
            strTransferType = "Line Flush/Pump Around"
            strTransferType = "LFPA"
        End If

        Try
            ' The print rows and their header fields come back in tblIntDeptTransferPrintDetail.
            ' On failure, the error is shown and the routine ends before any print file is
            ' written.
            If Not objclsInvoice.GetIntDeptTransferPrintDetail(strTicketId, strReceiptPrinter, strCusLn1, strCusLn2, dtbillingdate, strCurrentTime, strCustName, strTransferType, strdriverId, strCommodityName, dsIntDeptTransfer, strErrmsg) Then
                Throw New Exception(strErrmsg)
            End If
        Catch excArgument As Exception
            MessageBox.Show("An error has occurred selecting the inter dept/line flush print data." & vbCr & excArgument.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub
        End Try

        ' With no detail rows, nothing is printed or archived.
        If dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows.Count > 0 Then


            Dim writer As IO.StreamWriter
            Dim intNextLine As Integer

            ' Each print starts from a new, empty invoice.prn in the startup folder.
            If IO.File.Exists(Application.StartupPath & "\invoice.prn") = False Then
                writer = IO.File.CreateText(Application.StartupPath & "\invoice.prn") ' Create the file.
            Else
                IO.File.Delete(Application.StartupPath & "\invoice.prn")
                writer = IO.File.CreateText(Application.StartupPath & "\invoice.prn") ' Create the file.
            End If

            writer.Write(Chr(&H1D) & Chr(&HF))

            ' The header fields are read from the first detail row only.
            writer.WriteLine(dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("CoopName"))
            writer.WriteLine(dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("CoopAddr1"))
            writer.WriteLine(dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("CoopAddr2"))
            writer.WriteLine("")
            writer.WriteLine("")

            If Startup.objConfiguration.TransferOrLFPA = "Transfer" Then
                ' The title is centred near column 66. Both titles are 22 characters, so 66 - 11
                ' gives 55 leading spaces.
                writer.WriteLine(Space(66 - CInt(Len(Trim("INTER-COMPANY TRANSFER")) / 2)) + "INTER-COMPANY TRANSFER")
            Else
                writer.WriteLine(Space(66 - CInt(Len(Trim("LINE FLUSH/PUMP AROUND")) / 2)) + "LINE FLUSH/PUMP AROUND")
            End If


            writer.WriteLine("")
            writer.WriteLine("")


            'First Line
            intNextLine = 130 - (Len("Driver: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("Driver")) + Len("Date: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("BillingDate")))
            ' The padding puts "Date:" at the right edge so the whole line is 130 characters. For
            ' example, a 20-character driver part and a 16-character date part get 94 spaces.
            writer.WriteLine("Driver: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("Driver") & Space(intNextLine) _
                             & "Date: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("BillingDate"))


            'Second line
            intNextLine = 130 - (Len("Ticket #: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("TicketID")) + Len("Time: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("BillingTime")))
            writer.WriteLine("Ticket #: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("TicketID") & Space(intNextLine) _
                             & "Time: " & dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(0).Item("BillingTime"))
            writer.WriteLine("")
            ' The header takes up the first lines of the page, so the counter starts at 15 before
            ' any detail row.
            intCounter = intCounter + 14

            For intRecord As Integer = 0 To dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows.Count - 1
                If Not IsDBNull(dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(intRecord).Item("DetailLine")) Then
                    ' Each detail line is cut to 130 characters and indented by two spaces.
                    writer.WriteLine(Space(2) & Mid(dsIntDeptTransfer.Tables("tblIntDeptTransferPrintDetail").Rows(intRecord).Item("DetailLine"), 1, 130))
                Else
                    writer.WriteLine("")
                End If
                ' A form feed is written once the counter passes 40. Starting at 15, the first
                ' page holds 27 detail rows. After the reset to 0, each later page holds 41.
                If intCounter > 40 Then
                    writer.Write(Chr(12))
                    intCounter = 0
                End If

                intCounter = intCounter + 1
            Next

            ' The final form feed comes before the cutter code, so the paper advances before it is
            ' cut.
            writer.WriteLine(Chr(12))
            writer.Write(Chr(&H1A)) 'Cutter Code.
            writer.Close()
            Dim strPrinterName As String = ""
            strPrinterName = Startup.objConfiguration.PrinterName

            ' Meter type 2 prints through the meter interface with the configured extra character.
            ' Every other meter type sends the raw file to the configured printer.
            If Not Startup.objConfiguration.MeterType = 2 Then
                clsRawPrint.SendFileToPrinter(strPrinterName, Application.StartupPath & "\invoice.prn")
            Else
                clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\invoice.prn", Startup.objConfiguration.PrintExtraLCCharacter.Trim)
            End If

            If Startup.objConfiguration.TransferOrLFPA = "Transfer" Then

                ' The archive name joins the transfer number, the source location, the ticket kind
                ' and the billing date. Each "/" in the date becomes "~" because "/" cannot appear
                ' in a file name.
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
    ''' Returns True with strToLocation and strToLocationName set from the lookup. Returns False,
    ''' with both cleared, only when the driver chooses to cancel.
    ''' </summary>
    Private Function GetDestinationLocation() As Boolean

        ' The loop repeats while the driver closes the lookup without a choice and answers No to
        ' cancelling.
        While 1 = 1
            objLookUp.DisplayMember = "bpname"
            objLookUp.ValueMember = "bp_no"
            objLookUp.FormText = "Destination Location Selection"
            objLookUp.MultiSelectionMode = False
            objLookUp.LookupDataTable = dsIntDeptTransfer.Tables("tblMasterLocation")
            objLookUp.ShowDialog()
            ' The choice comes back through Startup.objConfiguration, not through the dialog's
            ' return value.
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
    ''' Defines the empty tblTransfers table in dsIntDeptTransfer that holds the ticket's line
    ''' items. DataTableCollection.Add throws if a table with that name is already present, so this
    ''' must run only once for each dataset.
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
        dtyTable.Columns.Add("Key", Type.GetType("System.String"))
        ' Metered marks a row as coming from meter readings rather than manual entry.
        dtyTable.Columns.Add("Metered", Type.GetType("System.Boolean"))
        ' Assigning an ItemID longer than 15 characters to a row throws an ArgumentException.
        dtyTable.Columns("ItemID").MaxLength = 15
        dtyTable.TableName = "tblTransfers"
        dsIntDeptTransfer.Tables.Add(dtyTable)
    End Sub
#End Region

End Class
