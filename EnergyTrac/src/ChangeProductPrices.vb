' Lets a driver view and edit product prices in a grid and save them back through the shared
' configuration object. Load sets up the grid and calls GetList, and every save or undo ends by
' calling GetList again, so the grid always shows the stored prices afterwards. Errors are shown
' in a message box and appended to a daily log file through OpenFile, WriteLog and CloseFile,
' which share the two static stream fields. FindLineNumber adds a line number to each log entry.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports System.IO

Public Class ChangeProductPrices
    ''' <summary>
    ''' These stream fields are Shared, so every instance of this form uses the same pair. WriteLog
    ''' reopens and closes them around each entry.
    ''' </summary>
    Public Shared fileStream As FileStream
    Public Shared streamWriter As StreamWriter
    ''' <summary>
    ''' Receives the error text from GetProductPrices and UpdateProductPrices, which both report
    ''' failure through this by-reference argument.
    ''' </summary>
    Dim strErrMsg As String = ""

    ''' <summary>
    ''' The F2, Esc, F1 and Ctrl+Z shortcuts work only when ShowShortCutKey is on. Enter is turned
    ''' into Tab in every case. Each shortcut calls PerformClick, so it runs the same ItemClick
    ''' handler as a mouse click.
    ''' </summary>
    Private Sub ChangeProductPrices_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Change : Add support of keyboard shortcut in Change Product Prices Form.
        Application.DoEvents()
        Try
            ' Purpose : Added keypreview on True property to support the shortcut key functionality.
            If Startup.objConfiguration.ShowShortCutKey = True Then
                ' Change : Add Save shortcut
                If e.KeyCode = Keys.F2 Then
                    btnSave.PerformClick()
                End If
                ' Change : Add Close Shortcut
                If e.KeyCode = Keys.Escape Then
                    btnClose.PerformClick()
                End If
                ' Change : Add help shortcut key
                If e.KeyCode = Keys.F1 Then
                    btnHelp.PerformClick()
                End If
                If e.Control = True Then
                    ' change : Add the undo changes into the grid
                    If e.KeyCode = Keys.Z Then
                        btnUndo.PerformClick()
                    End If
                End If
            End If
            ' Change : Add enter key to move focus on tab key functionality.
            If e.KeyCode = Keys.Enter Then
                ' Exit Sub stops the Enter key here so nothing else in this handler runs for it.
                SendKeys.Send("{TAB}")
                Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Product Price Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try

    End Sub

    ''' <summary>
    ''' When saving is disabled in the configuration, the grid becomes read-only and there is no way
    ''' to save or undo. Otherwise both buttons are shown.
    ''' </summary>
    Private Sub ChangeProductPrices_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Change : If In Configuration tool SaveSetting Option set to 'No" then HIDE Save & Undo Button
            If Startup.objConfiguration.SaveConfigSettings = "N" Then
                btnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                btnUndo.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                grvProductPrice.OptionsSelection.EnableAppearanceFocusedCell = False
                grvProductPrice.OptionsBehavior.Editable = False
            Else
                btnSave.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                btnUndo.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            End If
            grvProductPrice.Columns("postprice").BestFit()
            grvProductPrice.Columns("indesc").BestFit()
            grvProductPrice.OptionsView.ColumnAutoWidth = False

            ' These tooltips only label the buttons. The keys that actually work are set in the
            ' KeyDown handler.
            If Startup.objConfiguration.ShowShortCutKey = True Then

                btnSave.SuperTip = New SuperToolTip
                btnSave.SuperTip.Items.Add("Ctrl+S")

                btnUndo.SuperTip = New SuperToolTip
                btnUndo.SuperTip.Items.Add("Ctrl+Z")

                btnClose.SuperTip = New SuperToolTip
                btnClose.SuperTip.Items.Add("Esc")

                btnHelp.SuperTip = New SuperToolTip
                btnHelp.SuperTip.Items.Add("F1")

            End If
            grvProductPrice.Columns("postprice").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            ' Builds "0." followed by NoOfDecimal '#' characters. For example, with 3 decimals the
            ' format is "0.###", so 2.5 shows as "2.5" and 2.4567 shows as "2.457".
            grvProductPrice.Columns("postprice").DisplayFormat.FormatString = "0." & "".PadLeft(Startup.objConfiguration.NoOfDecimal, "#")
            GetList()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Product Price Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    ''' <summary>
    ''' Loads this driver's prices, binds them to the grid and puts the focus on the first row's
    ''' price cell. A failed fetch or an empty table closes the form, so the form never stays open
    ''' with an empty grid.
    ''' </summary>
    Private Sub GetList()
        Dim dsPrices As New DataSet

        Dim strDriverID As String
        Try
            strDriverID = ""
            strDriverID = Startup.objConfiguration.DriverID

            If Startup.objConfiguration.GetProductPrices(strDriverID, dsPrices, strErrMsg) = False Then
                Throw New Exception(strErrMsg)
            End If
            If dsPrices.Tables("ProductPrices").Rows.Count = 0 Then
                Throw New Exception("No Data Found.")
            End If
            grdProductPrice.DataSource = dsPrices.Tables("ProductPrices")

            ' The description column is locked, so the only editable column is the price.
            grvProductPrice.Columns("indesc").OptionsColumn.AllowEdit = False
            grvProductPrice.Columns("indesc").OptionsColumn.ReadOnly = True
            grvProductPrice.FocusedRowHandle = 0
            grvProductPrice.FocusedColumn = grvProductPrice.Columns("postprice")
            grvProductPrice.Columns("indesc").BestFit()
            grvProductPrice.Columns("postprice").BestFit()
            grvProductPrice.OptionsView.ColumnAutoWidth = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Product Price Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
            Me.Close()
        Finally
            ' Runs on both success and failure. By then the grid holds a reference to the bound
            ' table.
            If Not dsPrices Is Nothing Then
                dsPrices.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Saves every grid row, one call per row, using the driver ID and the trimmed product code.
    ''' The first failed update shows a message and stops. Rows already saved stay saved. The
    ''' Finally block still reloads the grid, so unsaved edits on the remaining rows are discarded.
    ''' </summary>
    Private Sub btnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSave.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor

            If grvProductPrice.RowCount = 0 Then
                MessageBox.Show("No Records to select", "Exclamation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                Try
                    ' Issue fix : selection of row from grid after clicking on the save button.

                    If grvProductPrice.FocusedRowHandle = grvProductPrice.RowCount - 1 Then
                        grvProductPrice.FocusedRowHandle = 0
                    Else
                        grvProductPrice.FocusedRowHandle = grvProductPrice.FocusedRowHandle + 1
                    End If

                    Dim iRow As Integer
                    For iRow = 0 To grvProductPrice.RowCount - 1
                        Dim strDriverid As String
                        Dim strProduct As String
                        Dim dblPrice As Decimal
                        strDriverid = Startup.objConfiguration.DriverID
                        strProduct = grvProductPrice.GetDataRow(iRow)("initm").ToString
                        ' CType throws if the cell holds no convertible value. The inner Catch
                        ' then shows the message, and the grid is still reloaded.
                        dblPrice = CType(grvProductPrice.GetRowCellValue(iRow, "postprice"), Decimal)

                        If Startup.objConfiguration.UpdateProductPrices(strDriverid, strProduct.Trim(), dblPrice, strErrMsg) = False Then
                            MessageBox.Show("An error has occurred updating the product price data.", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                    Next
                Catch ex As Exception
                    ' This inner handler shows the error but does not log it, unlike the outer
                    ' one.
                    MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    ' Reached on success, on a failed update (Exit Sub still runs Finally) and on
                    ' an exception. Every path therefore ends with the grid reloaded from storage.
                    GetList()
                End Try
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Product Price Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Undo reloads all prices from storage, which drops every unsaved edit at once rather than the
    ''' last change only.
    ''' </summary>
    Private Sub btnUndo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnUndo.ItemClick
        Try
            Me.Cursor = Cursors.WaitCursor
            GetList()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Change Product Price Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        ' Setting DialogResult closes the form when it was shown with ShowDialog. Nothing is saved
        ' here.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Raised after ValidatingEditor marks a value as invalid. It replaces the default message with
    ''' the same prompt text and shows it as an error on the cell.
    ''' </summary>
    Private Sub grvProductPrice_InvalidValueException(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.InvalidValueExceptionEventArgs) Handles grvProductPrice.InvalidValueException
        Try
            e.ErrorText = "Please enter price."
            e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.DisplayError
        Catch ex As Exception
            WriteLog("Change Product Price Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub grvProductPrice_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles grvProductPrice.ValidatingEditor
        Try
            ' Convert.ToString returns an empty string for both Nothing and DBNull, so a cleared
            ' cell is rejected here before it can reach the decimal conversion in Save.
            If Convert.ToString(e.Value) = "" Then
                e.Valid = False
                e.ErrorText = "Please enter price."
            End If
        Catch ex As Exception
            WriteLog("Change Product Price Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub

    Private Sub btnHelp_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnHelp.ItemClick
        Try
            ' Opens the price topic inside the compiled help file found under the application's
            ' HelpFiles folder.
            Help.ShowHelp(Me, Application.StartupPath & "\HelpFiles\ETHelp.chm", "etprodprice.htm")
        Catch ex As Exception
            WriteLog("Change Product Price Error Message:" + ex.Message + "Error Description :" + ex.StackTrace + " Line No: " + FindLineNumber(ex))
        End Try
    End Sub
#Region "Write Log Code"
    ''' <summary>
    ''' Opens the log for the current day, creating the ETLogs folder if needed. The file name comes
    ''' from the short date with '/' replaced by '_', so each day gets its own file.
    ''' </summary>
    Public Sub OpenFile()
        Dim ETFilePath As String
        Try
            ' Used to check the existance of the Directory, 
            ' If the directory does not exists then create one
            If Directory.Exists(Application.StartupPath & "\ETLogs") = False Then
                Directory.CreateDirectory(Application.StartupPath & "\ETLogs")
            End If
            ' Assign the path for the file to a local variable
            ETFilePath = Application.StartupPath & "\ETLogs" & "\" & "ETLogs-" & Replace(Now.ToShortDateString.Trim, "/", "_") & ".log"

            ' Append keeps earlier entries from the same day. Create is used only when today's
            ' file does not exist yet.
            If File.Exists(ETFilePath) = True Then
                fileStream = New FileStream(ETFilePath, FileMode.Append, FileAccess.Write)
            Else
                fileStream = New FileStream(ETFilePath, FileMode.Create, FileAccess.Write)
            End If
            streamWriter = New StreamWriter(fileStream)
        Catch ex As Exception
            ' The error is only reported here. The stream fields keep whatever they held before.
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Opens, writes and closes the file for every entry, so no handle stays open between errors.
    ''' Its own failures only show a message, so calling it from a Catch block never throws a second
    ''' time.
    ''' </summary>
    Public Sub WriteLog(ByVal strComments As String)
        Try
            OpenFile()
            streamWriter.WriteLine(Date.Now() + "  " + strComments)
            streamWriter.WriteLine("-------------------------------------------------------------------------------------------------------------------------")
            CloseFile()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Public Sub CloseFile()
        Try
            ' Closing the writer first flushes the buffered lines before the stream is closed.
            streamWriter.Close()
            fileStream.Close()
        Catch ex As Exception
            MessageBox.Show("Energy Trac has encountered an issue while creating the error log.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the source line of the last frame in the exception's stack trace, which is the frame
    ''' furthest from where the error was thrown. The result is "0" when the frame has no file
    ''' information. If the trace has no frames, GetFrame(-1) returns Nothing, and the Catch returns
    ''' the fallback text instead.
    ''' </summary>
    Public Function FindLineNumber(ByVal ex1 As Exception) As String
        Dim lineNumber As Integer
        Dim st1 As StackTrace
        Dim sf1 As StackFrame
        Try
            st1 = New StackTrace(ex1, True)
            sf1 = st1.GetFrame(st1.FrameCount - 1)
            lineNumber = sf1.GetFileLineNumber
            FindLineNumber = Convert.ToString(lineNumber)
        Catch ex As Exception
            FindLineNumber = "Line Number not found."
        End Try
    End Function
#End Region
End Class
