' Lets the user pick invoices to void and voids each one in the database, its meter record and its
' files. VoidInvoices loads the voidable invoices, shows a multi-select Lookup dialog, and reads
' the choice back from the shared Startup.objConfiguration object. Each chosen ticket's files in
' the Invoice folder are rewritten into Invoice\Void, removed from Invoice and printed from there.
' Any failure raises an exception that ends the run at that point, and one handler shows its
' message.
Imports RenroRia
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class InvoiceVoid
    Inherits _Base

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposes the designer's component container only on an explicit Dispose, not from
        ' finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.btnClose = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.lblVoidMessage = New DevExpress.XtraEditors.LabelControl()
        Me.lblVoidList = New DevExpress.XtraEditors.LabelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnClose, Me.BarButtonItem1})
        Me.BarManager1.MaxItemId = 7
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarItemVertIndent = 5
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnClose, True), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem1)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Tools"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 0
        Me.btnClose.LargeGlyph = My.Resources.Resources.Close
        Me.btnClose.Name = "btnClose"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.BarButtonItem1.Glyph = My.Resources.Resources.Help
        Me.BarButtonItem1.Id = 6
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 65)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 527)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 65)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 462)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 65)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 462)
        '
        'lblVoidMessage
        '
        Me.lblVoidMessage.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblVoidMessage.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblVoidMessage.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVoidMessage.Location = New System.Drawing.Point(33, 90)
        Me.lblVoidMessage.Name = "lblVoidMessage"
        Me.lblVoidMessage.Size = New System.Drawing.Size(0, 23)
        Me.lblVoidMessage.TabIndex = 59
        '
        'lblVoidList
        '
        Me.lblVoidList.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblVoidList.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblVoidList.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVoidList.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblVoidList.Location = New System.Drawing.Point(33, 126)
        Me.lblVoidList.Name = "lblVoidList"
        Me.lblVoidList.Size = New System.Drawing.Size(739, 389)
        Me.lblVoidList.TabIndex = 65
        '
        'InvoiceVoid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 527)
        Me.Controls.Add(Me.lblVoidList)
        Me.Controls.Add(Me.lblVoidMessage)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Dashboard Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "InvoiceVoid"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Void"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    ''' <summary>
    ''' Designer-created controls, declared WithEvents so handlers can attach to them.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents btnClose As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents lblVoidMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVoidList As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem

    Private frmSender As Form

    'Private variables for form display
    Private arrTickets() As String
    Private intArrLoop As Integer
    ''' <summary>
    ''' Filled by GetVoidInvoiceList, which must supply a table named "tblVoidInvoiceList".
    ''' </summary>
    Private dsVoids As New DataSet
    Private objInvoice As New clsInvoice
    ''' <summary>
    ''' Passed to the data calls, which fill it with the reason when they return False.
    ''' </summary>
    Private strErrMsg As String = ""
    ''' <summary>
    ''' Holds the current ticket as split, without trimming; the database calls receive this value.
    ''' </summary>
    Private strTicketId As String
    Private strReprintType As String
    Private strTransferOrLpfa As String
    Private strAppPath As String
    Private objEndofDay As New clsEndOfDay

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Properties"
    Public Property TransferOrLFPA() As String
        Get
            Return strTransferOrLpfa
        End Get
        Set(ByVal value As String)
            strTransferOrLpfa = value
        End Set
    End Property

    Public Property ReprintType() As String
        Get
            Return strReprintType
        End Get
        Set(ByVal value As String)
            strReprintType = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' New only builds the controls, so a caller must invoke this to do the work; it may close the
    ''' form itself.
    ''' </summary>
    Public Sub VoidInvoices()

        Try 'Catch unexpected errors

            Cursor = Cursors.WaitCursor
            Text = "Void an Invoices"

            If Not objInvoice.GetVoidInvoiceList(dsVoids, strErrMsg) Then
                Throw New Exception("An error has occurred selecting the void invoices data. Processng cannot continue.")
            End If

            If dsVoids.Tables("tblVoidInvoiceList").Rows.Count > 0 Then
                ' Pads the 28-character message with 32 spaces to a fixed 60 characters.
                lblVoidMessage.Text = Trim("Select invoices to void.....") + Space(60 - Len(Trim("Select invoices to void.....")))

                'Display the list of tickets to void
                Dim objLookup As New Lookup
                objLookup.LookupButtonCaption = "Void"
                objLookup.DisplayMember = "TicketDesc"
                objLookup.ValueMember = "ticket_no"
                objLookup.FormText = "Invoices to Void Selection"
                objLookup.GridSelectedIndex = -1
                objLookup.MultiSelectionMode = True
                objLookup.LookupDataTable = dsVoids.Tables("tblVoidInvoiceList")
                ' Modal, so the lines below run only after the dialog is dismissed.
                objLookup.ShowDialog()

                If Not objLookup Is Nothing Then
                    objLookup.Dispose()
                End If

                ' No selection closes the form with nothing voided; Finally still restores the
                ' cursor.
                If Not Startup.objConfiguration.ListItemSelected Then
                    Close()
                    Exit Sub
                End If

                If Startup.objConfiguration.ListItemSelected Then
                    ' The dialog returns the chosen ticket_no values joined by "!", so "101!102"
                    ' gives {"101", "102"}.
                    arrTickets = Split(Startup.objConfiguration.ListReturnValue, "!", -1, CompareMethod.Text)
                    lblVoidList.Text = ""
                    'Pass list of tickets to void
                    For intArrLoop = 0 To UBound(arrTickets)
                        strTicketId = arrTickets(intArrLoop)
                        lblVoidList.Text = lblVoidList.Text + "Voiding invoice - " + Trim(arrTickets(intArrLoop)) + ControlChars.NewLine
                        ' The database void runs before the meter record and the files are
                        ' touched. A failure stops every later ticket, while tickets already
                        ' handled stay voided.
                        If Not objInvoice.UpdateVoidedInvoices(strTicketId, strErrMsg) Then
                            Throw New Exception(strErrMsg)

                        Else
                            If Not objInvoice.DeleteMeterRecord(strTicketId, Startup.objConfiguration.BillingDate, "INV", strErrMsg) Then
                                Throw New Exception(strErrMsg)
                            End If

                            ' The folder is listed again for each ticket, so files deleted for an
                            ' earlier ticket are not seen. A missing folder throws and ends the
                            ' run in the Catch below.
                            Dim diVoidDir As New DirectoryInfo(Application.StartupPath() & "\Invoice\")
                            ' An empty folder gives an empty array, whose upper bound is -1, so
                            ' the file loop body never runs.
                            Dim arrfiTicket As FileInfo() = diVoidDir.GetFiles()
                            Dim i As Integer
                            For i = 0 To UBound(arrfiTicket) 'Loop through files in Path directory
                                ' An empty ticket id is not a ticket, so
                                ' the file loop is left instead.
                                If Trim(arrTickets(intArrLoop)) <> "" Then

                                    ' Files are named "<ticket>_<customer> <date>", so the name must
                                    ' start with the ticket and "_", ignoring case: ticket "12" matches
                                    ' "12_Pat 1~2~2026.pdf" but not "1234_...". Every matching file is
                                    ' voided and reprinted.
                                    If arrfiTicket(i).Name.StartsWith(Trim(arrTickets(intArrLoop)) & "_", StringComparison.OrdinalIgnoreCase) Then
                                        'perform voids
                                        'Move file into void sub directory for invoices for archived in structured data folder archive
                                        If arrfiTicket(i).Extension = ".pdf" Then
                                            ' Writes a copy into Invoice\Void using the Void.JPG
                                            ' image. The original is deleted only after this
                                            ' returns, so a failure here keeps the source file.
                                            Call clsRawPrint.VoidCaption(Application.StartupPath() & "\Invoice\" & arrfiTicket(i).Name, Application.StartupPath() & "\Invoice\Void\" & arrfiTicket(i).Name, Application.StartupPath() & "\" & "Void.JPG")
                                            IO.File.Delete(Application.StartupPath() & "\Invoice\" & Trim(arrfiTicket(i).Name))

                                        Else
                                            'Print this ticket
                                            Call Startup.objConfiguration.PrintArchive(Application.StartupPath() & "\Invoice\" & arrfiTicket(i).Name, "VOID", "Invoice\Void", arrfiTicket(i).Name)
                                            ' The original is removed only after PrintArchive has
                                            ' archived it into Invoice\Void.
                                            IO.File.Delete(Application.StartupPath() & "\Invoice\" & Trim(arrfiTicket(i).Name))

                                        End If

                                        ' Both branches below print the copy in Invoice\Void,
                                        ' which the step above must already have created.
                                        If arrfiTicket(i).Extension = ".pdf" Then
                                            ' PDFs are printed only when IsPrinterExist returns
                                            ' True; otherwise the voided copy is just kept.
                                            If IsPrinterExist() Then
                                                Call clsRawPrint.PrintPdfReport(Startup.objConfiguration.PrinterName, Application.StartupPath() & "\Invoice\Void\" & Trim(arrfiTicket(i).Name))
                                            End If
                                        Else
                                            ' Any meter type other than 2 sends the raw file to
                                            ' the configured printer. Type 2 hands it to
                                            ' ProcessMeterPrint along with the trimmed
                                            ' PrintExtraLCCharacter setting.
                                            If Startup.objConfiguration.MeterType <> 2 Then
                                                'Print this ticket
                                                Call clsRawPrint.SendFileToPrinter(Startup.objConfiguration.PrinterName, Application.StartupPath() & "\Invoice\Void\" & Trim(arrfiTicket(i).Name))
                                            Else
                                                Call clsMeterInterface.ProcessMeterPrint(Application.StartupPath() & "\Invoice\Void\" & Trim(arrfiTicket(i).Name), Startup.objConfiguration.PrintExtraLCCharacter.Trim)
                                            End If

                                        End If
                                    End If

                                Else
                                    Exit For
                                End If

                            Next

                        End If
                    Next
                    ' Pads the 27-character message with 33 spaces, again to 60 characters.
                    lblVoidMessage.Text = Trim("Invoice voids complete.....") + Space(60 - Len(Trim("Invoice voids complete.....")))
                End If

            Else
                MessageBox.Show("There are no invoices to void.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                ' An empty list closes the form once the message is acknowledged.
                Close()
            End If


        Catch ex As Exception

            ' Every failure above ends here and shows its text. The form stays open, and the work
            ' done before the failure is kept.
            MessageBox.Show(ex.Message(), "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)

        Finally

            ' Runs on every path, including the Close and Exit Sub exits, so the wait cursor never
            ' stays on.
            Cursor = Cursors.Default

        End Try


    End Sub

End Class
