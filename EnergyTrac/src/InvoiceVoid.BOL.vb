Option Compare Text

Imports RenroRia

''' <summary>
''' Reprint a Bill of Lading (Load Fuel menu): the bills of lading filed in BOL\ in the last 90 days
''' are listed in tblReprintBOL as ReprintTransfersLineFlush lists the transfers, and the ones
''' chosen go to the printer again.
''' </summary>
Partial Public Class InvoiceVoid

    Public Sub ReprintBillOfLading()
        Try
            Me.Text = "Re-print a Bill of Lading"
            ' The table is dropped and rebuilt on each call, so rows from an earlier run never
            ' carry over.
            If dsVoids.Tables.Contains("tblReprintBOL") = True Then
                dsVoids.Tables.Remove("tblReprintBOL")
            End If
            If (System.IO.Directory.Exists(Application.StartupPath & "\BOL\") = False) Then
                MessageBox.Show("There are no documents available to re-print.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.Close()
                Exit Sub
            End If
            Dim reprint_files() As System.IO.FileInfo = New System.IO.DirectoryInfo(Application.StartupPath & "\BOL\").GetFiles
            dsVoids.Tables.Add("tblReprintBOL")
            dsVoids.Tables("tblReprintBOL").Columns.Add("ticket_no", GetType(String))
            dsVoids.Tables("tblReprintBOL").Columns.Add("TicketDesc", GetType(String))
            dsVoids.Tables("tblReprintBOL").Columns.Add("FileName", GetType(String))
            dsVoids.Tables("tblReprintBOL").Columns.Add("FileExtn", GetType(String))
            dsVoids.Tables("tblReprintBOL").Columns.Add("Display-Ticket #", GetType(String))
            dsVoids.Tables("tblReprintBOL").Columns.Add("Display-TicketDesc", GetType(String))
            dsVoids.Tables("tblReprintBOL").Columns.Add("TicketDate", GetType(Date))
            dsVoids.Tables("tblReprintBOL").DefaultView.Sort = "ticket_no DESC"
            For Each rawfile As System.IO.FileInfo In reprint_files
                ' A file name is expected as ticket_rest. Both extensions are removed, and the
                ' text before the first underscore becomes the ticket number. Names without an
                ' underscore are skipped.
                Dim strFileName As String = Replace(Replace(rawfile.Name, ".pdf", ""), ".prn", "")
                If InStr(strFileName, "_") = 0 Then Continue For
                Dim tickNo As String = Trim(Mid(strFileName, 1, InStr(strFileName, "_") - 1))
                ' Tildes become slashes, so a date stored in the file name with "~" separators
                ' becomes parseable date text.
                strFileName = Replace(Trim(Mid(strFileName, InStr(strFileName, "_") + 1)), "~", "/")
                ' The date is taken as the text after the last space. If there is no space,
                ' InStrRev gives 0 and the whole remainder is used as the date text.
                Dim sDate As String = Microsoft.VisualBasic.Right(strFileName, Len(strFileName) - InStrRev(strFileName, " "))
                If IsDate(sDate) = True Then
                    ' Files whose date text does not parse are skipped. Only files fewer than 90
                    ' whole days old are kept (differences 0 to 89). Future-dated files give a
                    ' negative difference and are also kept.
                    If DateDiff(DateInterval.Day, CDate(sDate), Date.Today) < 90 Then
                        Dim drManifests As DataRow = dsVoids.Tables("tblReprintBOL").NewRow
                        drManifests("FileName") = rawfile.Name
                        drManifests("ticket_no") = tickNo
                        drManifests("TicketDesc") = Trim(tickNo) & Space(1) & Trim(strFileName)
                        drManifests("TicketDate") = CDate(sDate)
                        drManifests("Display-Ticket #") = tickNo
                        drManifests("Display-TicketDesc") = strFileName
                        drManifests("FileExtn") = Mid(rawfile.Extension, 2)
                        dsVoids.Tables("tblReprintBOL").Rows.Add(drManifests)
                    End If
                End If
            Next
            If dsVoids.Tables("tblReprintBOL").Rows.Count > 0 Then
                ' The message is padded with spaces to 60 characters.
                lblVoidMessage.Text = Trim("Select Bill of Lading to re-print.....") & Space(60 - Len(Trim("Select Bill of Lading to re-print.....")))
                Dim lookupReprint As New Lookup
                lookupReprint.LookupButtonCaption = "Reprint"
                lookupReprint.DisplayMember = "TicketDesc"
                lookupReprint.ValueMember = "ticket_no"
                lookupReprint.FormText = "Re-print Bill of Lading Selection"
                lookupReprint.MultiSelectionMode = True
                lookupReprint.GridSelectedIndex = -1
                lookupReprint.LookupDataTable = dsVoids.Tables("tblReprintBOL").DefaultView.ToTable
                ' The lookup dialog reports back only through objConfiguration. ClearSelected is
                ' set before the dialog, and ListItemSelected and ListReturnValue are read after
                ' it closes.
                objConfiguration.ClearSelected = True
                lookupReprint.ShowDialog()
                lookupReprint.Dispose()
                If objConfiguration.ListItemSelected = False Then
                    Me.Close()
                    Exit Sub
                End If
                ' With multi-selection, the chosen ticket numbers come back joined by "!".
                For Each strReprint As String In Split(objConfiguration.ListReturnValue, "!")
                    lblVoidList.Text &= Trim("Re-printing bill of lading - " & Trim(strReprint)) & vbCrLf
                    ' Every row with the chosen ticket number is printed, so a ticket filed as
                    ' more than one file prints each of them. Under Option Compare Text, this
                    ' comparison and the "prn" test ignore case.
                    For Each dr As DataRow In dsVoids.Tables("tblReprintBOL").Rows
                        If dr("ticket_no") = strReprint Then
                            If dr("FileExtn") = "prn" Then
                                ' With MeterType 2, .prn files go through the meter print path
                                ' with the extra character setting. Other meter types send the
                                ' file raw to the configured printer.
                                If objConfiguration.MeterType <> 2 Then
                                    clsRawPrint.SendFileToPrinter(objConfiguration.PrinterName, Application.StartupPath & "\BOL\" & dr("FileName"))
                                Else
                                    clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\BOL\" & dr("FileName"), objConfiguration.PrintExtraLCCharacter.Trim)
                                End If
                            ElseIf IsPrinterExist() = True Then
                                clsRawPrint.PrintPdfReport(objConfiguration.PrinterName, Application.StartupPath & "\BOL\" & dr("FileName"))
                            End If
                        End If
                    Next
                Next
                lblVoidMessage.Text = Trim("Bill of Lading reprint complete.....") & Space(60 - Len(Trim("Bill of Lading reprint complete.....")))
            Else
                MessageBox.Show("There are no documents found to re-print.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Me.Close()
            End If
        Catch ex As Exception
            ' Errors are shown, but unlike the empty cases above the form is left open.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

End Class
