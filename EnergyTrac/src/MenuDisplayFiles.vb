' A navigation menu for viewing program files, which opens one modal dialog per button or number
' key and writes any failure to a daily log file. The buttons for fuel taxes, product prices,
' discounts, terms codes and inventory items all open the same FuelTax form. Each one first stores
' a different DataViewerSelectionName on the shared objConfiguration. Each handler catches its own
' exceptions and passes the message, stack trace and FindLineNumber result to WriteLog. WriteLog
' runs OpenFile, writes, then runs CloseFile, and the three share the Shared fileStream and
' streamWriter fields.
Imports System.IO
Public Class MenuDisplayFiles
    ''' <summary>
    ''' Shared across every instance of this form, so the handle opened by OpenFile is the one that
    ''' CloseFile later closes, whichever instance made the calls.
    ''' </summary>
    Public Shared fileStream As FileStream 'PS-237
    Public Shared streamWriter As StreamWriter 'PS-237

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The time is shown as a 12-hour clock with an AM/PM marker, for example "02:05 PM", and
        ' is refreshed on each timer tick.
        lblTime.Text = DateTime.Now.ToString("hh:mm tt")
    End Sub

    Private Sub lblDate_TextChanged(sender As System.Object, e As System.EventArgs) Handles lblDate.TextChanged
        lblDate.Text = DateTime.Now.Date
    End Sub

    Private Sub btnReturn_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReturn.ItemClick
        Try
            ' Escape reaches this handler through btnReturn.PerformClick in the KeyDown handler.
            Me.Close()
        Catch ex As Exception
            WriteLog("Menu DisplayFiles: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub MenuDisplayFiles_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Lets pending window messages be processed before the key is mapped to a button.
        Application.DoEvents()
        Try
            ' The number shortcuts only work when ShowShortCutKey is set. The Load handler checks
            ' the same flag before adding the "1 - " to "8 - " prefixes, so the visible labels and
            ' the working keys always agree.
            If objConfiguration.ShowShortCutKey Then
                ' Both the top-row digit and the numeric keypad digit trigger the same button.
                ' Each later check in this chain follows the same digit-to-button order as the
                ' Load labels.
                If e.KeyCode = Keys.D1 Or e.KeyCode = Keys.NumPad1 Then
                    btnViewCustomer.PerformClick()
                End If
                If e.KeyCode = Keys.D2 Or e.KeyCode = Keys.NumPad2 Then
                    btnViewFuelTaxes.PerformClick()
                End If
                If e.KeyCode = Keys.D3 Or e.KeyCode = Keys.NumPad3 Then
                    btnViewProductPrices.PerformClick()
                End If
                If e.KeyCode = Keys.D4 Or e.KeyCode = Keys.NumPad4 Then
                    btnViewTankwagonInventory.PerformClick()
                End If
                If e.KeyCode = Keys.D5 Or e.KeyCode = Keys.NumPad5 Then
                    btnViewAvailableDiscounts.PerformClick()
                End If
                If e.KeyCode = Keys.D6 Or e.KeyCode = Keys.NumPad6 Then
                    btnViewTermsCodes.PerformClick()
                End If
                If e.KeyCode = Keys.D7 Or e.KeyCode = Keys.NumPad7 Then
                    btnViewInventoryItems.PerformClick()
                End If
                If e.KeyCode = Keys.D8 Or e.KeyCode = Keys.NumPad8 Then
                    btnCertificatesForms.PerformClick()
                End If
                ' F1 and Escape are also checked only inside the ShowShortCutKey block, so with
                ' the flag off they do nothing here.
                If e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                End If
                If e.KeyCode = Keys.Escape Then
                    btnReturn.PerformClick()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu DisplayFiles: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub MenuDisplayFiles_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            lblCopyright.Caption = "© " & objConfiguration.Copyright
            lblCompany.Text = objConfiguration.prptCoopName

            'PS-935
            lblVersion.Caption = "Energy Trac Version: " & objConfiguration.VersionNumber

            ' The number prefixes are added to whatever caption each button already has, so this
            ' must run only once per form instance.
            If objConfiguration.ShowShortCutKey Then
                btnViewCustomer.Text = " 1 - " & btnViewCustomer.Text
                btnViewFuelTaxes.Text = " 2 - " & btnViewFuelTaxes.Text
                btnViewProductPrices.Text = " 3 - " & btnViewProductPrices.Text
                btnViewTankwagonInventory.Text = " 4 - " & btnViewTankwagonInventory.Text
                btnViewAvailableDiscounts.Text = " 5 - " & btnViewAvailableDiscounts.Text
                btnViewTermsCodes.Text = " 6 - " & btnViewTermsCodes.Text
                btnViewInventoryItems.Text = " 7 - " & btnViewInventoryItems.Text
                btnCertificatesForms.Text = " 8 - " & btnCertificatesForms.Text
                btnReturn.Caption = "Esc - " & btnReturn.Caption
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Menu DisplayFiles: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnCertificatesForms_Click(sender As System.Object, e As System.EventArgs) Handles btnCertificatesForms.Click
        ' The dialog is created before the Try so that the Finally block can dispose it whether
        ' ShowDialog succeeds or throws.
        Dim frmCertificatesForms As MenuCertificates = New MenuCertificates
        Try
            frmCertificatesForms.ShowInTaskbar = False
            ' ShowDialog blocks until the child form closes. A form shown modally is not disposed
            ' when it closes, which is why Finally disposes it.
            frmCertificatesForms.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu DisplayFiles: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frmCertificatesForms IsNot Nothing Then
                frmCertificatesForms.Dispose()
            End If
            ' Resets the cursor in every case, including when the handler never set it to
            ' WaitCursor.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnViewFuelTaxes_Click(sender As System.Object, e As System.EventArgs) Handles btnViewFuelTaxes.Click
        Dim frmFuelTaxes As New FuelTax
        Try
            ' The selection name is stored before ShowDialog so that the FuelTax instance can read
            ' it while it loads.
            objConfiguration.DataViewerSelectionName = "View Fuel Taxes"
            ' The wait cursor stays on this form while the dialog is open and is reset in Finally.
            Me.Cursor = Cursors.WaitCursor
            frmFuelTaxes.ShowInTaskbar = False
            frmFuelTaxes.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu DisplayFiles: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frmFuelTaxes IsNot Nothing Then
                frmFuelTaxes.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btnViewAvailableDiscounts_Click(sender As System.Object, e As System.EventArgs) Handles btnViewAvailableDiscounts.Click
        ' This is the same FuelTax form class as the fuel taxes view. Only the selection name set
        ' on the next line differs.
        Dim frmAvDiscounts As New FuelTax
        Try
            objConfiguration.DataViewerSelectionName = "View Available Discounts"
            frmAvDiscounts.ShowInTaskbar = False
            frmAvDiscounts.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu DisplayFiles: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frmAvDiscounts IsNot Nothing Then
                frmAvDiscounts.Dispose()
            End If
        End Try
    End Sub

    Private Sub btnViewTermsCodes_Click(sender As System.Object, e As System.EventArgs) Handles btnViewTermsCodes.Click
        ' Also a FuelTax instance, told apart only by the "View Terms Codes" selection name.
        Dim frmTermsCodes As New FuelTax
        Try
            objConfiguration.DataViewerSelectionName = "View Terms Codes"
            frmTermsCodes.ShowInTaskbar = False
            frmTermsCodes.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu DisplayFiles: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frmTermsCodes IsNot Nothing Then
                frmTermsCodes.Dispose()
            End If
        End Try
    End Sub

    Private Sub btnViewInventoryItems_Click(sender As System.Object, e As System.EventArgs) Handles btnViewInventoryItems.Click
        ' Also a FuelTax instance, selected by the "View Inventory Items" name.
        Dim frmIvItems As New FuelTax
        Try
            objConfiguration.DataViewerSelectionName = "View Inventory Items"
            frmIvItems.ShowInTaskbar = False
            frmIvItems.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu DisplayFiles: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frmIvItems IsNot Nothing Then
                frmIvItems.Dispose()
            End If
        End Try
    End Sub

    Private Sub btnViewProductPrices_Click(sender As System.Object, e As System.EventArgs) Handles btnViewProductPrices.Click
        ' Also a FuelTax instance, selected by "View Product Prices". Like the fuel taxes handler,
        ' it shows a wait cursor while the dialog is open.
        Dim frmPrices As New FuelTax
        Try
            objConfiguration.DataViewerSelectionName = "View Product Prices"
            Me.Cursor = Cursors.WaitCursor
            frmPrices.ShowInTaskbar = False
            frmPrices.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu DisplayFiles: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frmPrices IsNot Nothing Then
                frmPrices.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnViewCustomer_Click(sender As System.Object, e As System.EventArgs) Handles btnViewCustomer.Click
        ' The customer view opens its own MenuCustomerInfo form and sets no selection name.
        Dim frmCustomerInfo As New MenuCustomerInfo 'CT-192
        Try
            frmCustomerInfo.ShowInTaskbar = False
            frmCustomerInfo.ShowDialog()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu DisplayFiles: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frmCustomerInfo IsNot Nothing Then
                frmCustomerInfo.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnViewTankwagonInventory_Click(sender As System.Object, e As System.EventArgs) Handles btnViewTankwagonInventory.Click
        ' TankWagonInventory is a separate form and needs no selection name.
        Dim frmTankWagonInventory As New TankWagonInventory
        Try
            frmTankWagonInventory.ShowInTaskbar = False
            frmTankWagonInventory.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu DisplayFiles: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frmTankWagonInventory IsNot Nothing Then
                frmTankWagonInventory.Dispose()
            End If
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnAbout_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAbout.ItemClick
        Dim frmAbout As New About
        Try
            frmAbout.ShowInTaskbar = False
            frmAbout.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            WriteLog("Menu DisplayFiles: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            If frmAbout IsNot Nothing Then
                frmAbout.Dispose()
            End If
        End Try
    End Sub

    Private Sub btnHelp_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            ' Opens the compiled help file under the HelpFiles folder next to the executable, at
            ' the "etviewmenu.htm" topic. On failure it only logs, with no message box.
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etviewmenu.htm")
        Catch ex As Exception
            WriteLog("Menu DisplayFiles: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        End Try
    End Sub

    ' -------Write Log -------'
    ' -------PS-237 -------'
    Public Sub OpenFile()
        ' Assigns the Shared fileStream and streamWriter fields. CloseFile must be called
        ' afterwards to release the file so that the next entry can open it again.
        Dim filePath As String
        Try
            ' Check the directory if exist. If not create one.
            If Not Directory.Exists(Application.StartupPath & "\ETLogs") Then
                ' The log folder is created on demand beside the executable, so the first logged
                ' error also creates the folder.
                Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If

            ' Create file name.
            filePath = Application.StartupPath & "\ETLogs\ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_", 1, -1, vbBinaryCompare) & ".log"

            ' Check file. If it is already exist then open it the append the data. If not create a one.
            If File.Exists(filePath) Then
                ' An existing file for the day is opened for appending, so entries from earlier
                ' calls and sessions are kept.
                fileStream = New FileStream(filePath, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(filePath, FileMode.Create, FileAccess.Write)
            End If

            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Opens, writes and closes the file on every call, so no handle stays open between entries.
    ''' </summary>
    Public Sub WriteLog(strComments As String)
        Try
            OpenFile()
            ' Each entry is the current date and time, two spaces and the message, followed by a
            ' separator line of dashes.
            streamWriter.WriteLine(DateTime.Now & "  " & strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            ' Release the daily log so later entries can open it again.
            CloseFile()
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub CloseFile()
        Try
            ' Closing the writer first flushes its buffered text to the stream before the stream
            ' itself is closed.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the source line number as text, taken from the exception's own stack trace with file
    ''' information requested.
    ''' </summary>
    Function FindLineNumber(ByVal ex1 As Exception) As String
        Try
            Const n As Int32 = 1
            Dim lineNumb As Integer
            Dim st As New StackTrace(ex1, True)
            ' The last frame of an exception's trace is the outermost one, the method where it was
            ' caught. With n = 1, a trace of three frames gives index 2.
            Dim sf As StackFrame = st.GetFrame(st.FrameCount - n)
            ' GetFileLineNumber returns 0 when no debug symbol information is available, so the
            ' result can be "0".
            lineNumb = sf.GetFileLineNumber
            FindLineNumber = Convert.ToString(lineNumb)
            Return FindLineNumber
        Catch ex As Exception
            ' Any failure, such as an empty trace making the frame index -1, gives this fixed text
            ' instead of a number.
            FindLineNumber = "Line Number not found."
        End Try
        Return FindLineNumber
    End Function

End Class
