Imports RenroRia
Imports System.Drawing.Printing
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports System.Drawing
Partial Public Class PerformLPHosePipingSystemCheck
    Inherits _Base
#Region "Print Report"
    ''' <summary>
    ''' Builds the monthly cargo tank hose and piping inspection report for the configured billing
    ''' date and prints it. It makes sure the archive folder exists, then loads the inspection data
    ''' set. With the DevExpress setting on, a report object is exported to two PDF files and
    ''' printed the configured number of times. Otherwise a fixed-width text page is written to
    ''' invoice.prn and sent either to the raw print routine or to the meter interface. That file is
    ''' then archived under a dated name.
    ''' </summary>
    Private Sub PrintReport()
        Dim i As Integer = 1
        ' Passed to GetHosePipingInspectionData to be filled, after which only the table named
        ' tblHosePipingInspectionData is read. If that table is absent, the Tables lookup by name
        ' returns Nothing and the Rows access throws, which ends in the Catch below.
        Dim dsData As New DataSet
        ' Holds the text of the current checklist row. Each item assigns its bare label first, so
        ' a row with no marks prints its own label rather than the previous item's line.
        Dim sLine As String
        ' Starts as Nothing and is assigned only on the plain-text path, so the Finally block can
        ' tell whether a file was opened. On the DevExpress path it stays Nothing and there is
        ' nothing to close.
        Dim sWriter As StreamWriter = Nothing

        ' One Try covers the whole run: folder creation, data loading, both output paths and the
        ' archive call. Whatever fails, the Catch reports it and the Finally still closes the text
        ' writer.
        Try

            ' The archive folder must exist before the dated PDF is exported into it. The text
            ' path also passes "HosePipeCheck" to PrintArchive.
            If System.IO.Directory.Exists(Application.StartupPath & "\HosePipeCheck") = False Then
                ' Runs on both output paths, not only the PDF one, so the folder is there before
                ' either the dated PDF export or the PrintArchive call that names this folder.
                System.IO.Directory.CreateDirectory(Application.StartupPath & "\HosePipeCheck")
            End If

            ' The data is selected by the configured billing date, not by today's date. A False
            ' result is turned into an exception, so it ends in the error message box below.
            If objBeginDayProcedure.GetHosePipingInspectionData(Startup.objConfiguration.BillingDate, dsData, strErrMsg) = False Then
                ' strErrMsg is passed to the call, but the exception raised here carries only this
                ' fixed text, so the user sees this message rather than the contents of strErrMsg.
                Throw New Exception("An error has occurred selecting the configuration data.")
            End If

            ' With no rows, nothing is exported or printed and no message is shown. With several
            ' rows, only row 0 is used.
            If dsData.Tables("tblHosePipingInspectionData").Rows.Count > 0 Then

                ' Only an exact "Y" selects the DevExpress PDF path. Any other value, including
                ' lowercase "y" or blank, falls through to the plain-text printer output.
                If Startup.objConfiguration.DevExpressReports = "Y" Then

                    ' The report object is built from the billing date alone and is not handed
                    ' dsData, so on this path the row count checked above only decides whether
                    ' anything is produced. The object is disposed in the Finally of the Try that
                    ' follows.
                    Dim objPrintPreview As New PerformLPHosePiping(Startup.objConfiguration.BillingDate)
                    ' This inner Try has no Catch. An export or print failure still reaches the
                    ' outer Catch, but only after the Finally has disposed the report.
                    Try

                    ' invoice.pdf is overwritten on every run. The dated copy in HosePipeCheck is
                    ' the one that persists for each billing date.
                    Dim sPath As String = Application.StartupPath & "\invoice.pdf"
                    ' The short date's "/" separators are all replaced with "~" (start 1, count -1
                    ' means every occurrence), because "/" cannot appear in a Windows file name. A
                    ' M/d/yyyy date becomes M~d~yyyy.
                    Dim sFileName As String = Application.StartupPath & "\HosePipeCheck\" & Startup.objConfiguration.ValidateFileName("HosePipe Check" & Space(1) & Replace(Startup.objConfiguration.BillingDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text) & ".pdf")
                    ' These options are set before both ExportToPdf calls so that both files are
                    ' written with them. The two font names listed are left out of the PDF files
                    ' rather than embedded.
                    Dim pdfOptions As DevExpress.XtraPrinting.PdfExportOptions = objPrintPreview.ExportOptions.Pdf
                    ' Compression applies to both files written below, the overwritten invoice.pdf
                    ' and the dated archive copy.
                    pdfOptions.Compressed = True
                    ' This setting affects only images that the export encodes as JPEG.
                    pdfOptions.ImageQuality = DevExpress.XtraPrinting.PdfJpegImageQuality.Low
                    pdfOptions.NeverEmbeddedFonts = "Tahoma;Courier New"
                    ' Sets the producing application name that is recorded in the document
                    ' properties of both PDF files.
                    pdfOptions.DocumentOptions.Application = "Energy Trac"
                    ' invoice.pdf is written first. If this export throws, the dated copy is not
                    ' written and nothing is printed, because the exception leaves the Try at
                    ' once.
                    objPrintPreview.ExportToPdf(sPath)
                    ' The dated copy is written before any printing, so the archive exists even if
                    ' one of the Print calls below fails.
                    objPrintPreview.ExportToPdf(sFileName)
                    ' These two settings are applied before any Print call, so the copies go to
                    ' the configured printer without a status dialog or a margins warning.
                    objPrintPreview.ShowPrintStatusDialog = False
                    objPrintPreview.PrintingSystem.ShowMarginsWarning = False
                    ' A blank value or "1" prints exactly one copy, through the single Print
                    ' below. For any other value N, the loop prints N - 1 copies and that final
                    ' Print makes N; for example, "3" runs the loop twice, then prints once more.
                    ' "0" or a negative value gives an empty loop, so one copy still prints. A
                    ' non-numeric value makes CDbl throw, which is caught below and shown, and
                    ' nothing is printed.
                    If Startup.objConfiguration.NoOfCopyLPPerTransfer.Trim <> "" Then
                        ' The test is on the trimmed text, so " 1 " counts as one copy. "01" does
                        ' not match and goes to the loop, where CDbl gives 1 and the loop runs
                        ' from 1 to 0, doing nothing. The single Print below still gives one copy.
                        If Startup.objConfiguration.NoOfCopyLPPerTransfer.Trim <> "1" Then
                            ' CDbl accepts fractions, and CInt then rounds half to even. For
                            ' "2.5", 2.5 - 1 is 1.5, which CInt makes 2, so the loop prints twice
                            ' and the Print below brings the total to three. For "3.5", 2.5 rounds
                            ' to 2, which also gives three copies.
                            For wi = 1 To CInt(CDbl(Startup.objConfiguration.NoOfCopyLPPerTransfer) - 1)
                                ' Each call sends a full copy to the printer named in
                                ' configuration. The report is not exported again between copies.
                                objPrintPreview.Print(Startup.objConfiguration.PrinterName)
                            Next
                        End If
                    End If
                    ' This Print runs however the copy setting was handled, which is why the loop
                    ' above stops one short of the requested number.
                    objPrintPreview.Print(Startup.objConfiguration.PrinterName)
                    Finally
                    ' Dispose runs after printing, or after a failure in export or print, so the
                    ' report's resources are released before control reaches the outer Catch.
                    If objPrintPreview IsNot Nothing Then
                        objPrintPreview.Dispose()
                    End If
                    End Try

                Else
                    ' Both branches end with a new, empty invoice.prn open for writing, so no text
                    ' from an earlier run stays in the file.
                    If Not File.Exists(Application.StartupPath & "\invoice.prn") Then
                        'file doesn't exist, so create it and get a StreamWriter
                        sWriter = File.CreateText(Application.StartupPath & "\invoice.prn")
                    Else
                        'file exists, so delete it creat it and get Streamwriter
                        File.Delete(Application.StartupPath & "\invoice.prn")
                        ' File.CreateText writes UTF-8 without a byte order mark. The first bytes
                        ' of the file are therefore the printer reset sequence, and the control
                        ' characters used here, all below 128, are written as single bytes.
                        sWriter = File.CreateText(Application.StartupPath & "\invoice.prn")
                        'get the Streamwriter
                    End If
                    'Initialize the printer
                    sWriter.Write(Chr(&H1D) & Chr(&HF)) 'Reset the Printer Firmware to its default Settings

                    'Write in the printer
                    If Startup.objConfiguration.PrintCoopName = "Y" Then 'Cooperative Name Address First Segment

                        ' Both branches write three lines, so the report title always starts on
                        ' the same row whether or not the cooperative header is printed.
                        sWriter.WriteLine(Startup.objConfiguration.prptCoopName)
                        ' The name and address values go out exactly as configured, with no
                        ' centring or width limit, unlike the title lines below.
                        sWriter.WriteLine(Startup.objConfiguration.prptCoopAdr1)
                        sWriter.WriteLine(Startup.objConfiguration.prptCoopAdr2)
                    Else
                        ' These blank lines keep the page layout identical to the three-line
                        ' cooperative header.
                        sWriter.WriteLine("")
                        sWriter.WriteLine("")
                        sWriter.WriteLine("")
                    End If


                    ' The reset sequence is written without a newline, so it shares the first row
                    ' with the first header line. With three header rows and this blank row, the
                    ' title always lands on the fifth line of the page.
                    sWriter.WriteLine("")
                    ' The heading is centred on a 132-column line, with 66 as its middle. The
                    ' title is 43 characters, and CInt(43 / 2) rounds 21.5 to even, giving 22. So
                    ' 66 - 22 = 44 leading spaces, and the text spans columns 45 to 87. A heading
                    ' longer than about 132 characters makes the count negative, and Space then
                    ' throws.
                    sWriter.WriteLine(Space(66 - CInt(Len(Trim("MONTHLY LP GAS CARGO TANK INSPECTION REPORT")) / 2)) & "MONTHLY LP GAS CARGO TANK INSPECTION REPORT")
                    ' This subtitle is centred by the same rule. It is 54 characters, half is 27,
                    ' so 66 - 27 = 39 spaces come before it.
                    sWriter.WriteLine(Space(66 - CInt(Len(Trim("(FOR CARGO TANKS IN METERED SERVICE - COMMON BOBTAILS)")) / 2)) & "(FOR CARGO TANKS IN METERED SERVICE - COMMON BOBTAILS)")


                    ' The truck/tank number is right-aligned so the line is exactly 130 characters
                    ' long. If the two labelled values together exceed 130 characters, iSpace goes
                    ' negative and Space throws. Only the first row of the table is ever read.
                    Dim iSpace As Integer = 130 - (Len("Date of Inspection: " & dsData.Tables("tblHosePipingInspectionData").Rows(0)("currentdate")) + Len("Truck / Tank #: " & dsData.Tables("tblHosePipingInspectionData").Rows(0)("trcktnknum")))
                    ' The fixed labels are 20 and 16 characters, so iSpace is 94 minus the lengths
                    ' of the two values. With a 10-character date text and a 4-character truck
                    ' number, iSpace is 80 and the line is exactly 130 characters. Each value is
                    ' printed as whatever text the & conversion produces for it.
                    sWriter.WriteLine("Date of Inspection: " & dsData.Tables("tblHosePipingInspectionData").Rows(0)("currentdate") & Space(iSpace) & "Truck / Tank #: " & dsData.Tables("tblHosePipingInspectionData").Rows(0)("trcktnknum"))


                    ' This sentence is 109 characters, and 109 / 2 is 54.5, which CInt rounds to
                    ' even as 54. That gives 12 leading spaces. The indent is computed from the
                    ' literal inside Len, so that literal and the printed one must be edited
                    ' together.
                    sWriter.WriteLine(Space(66 - CInt(Len(Trim("If you operate a cargo tank in liquidified compressed gas service, you muct perform the following inspections")) / 2)) & "If you operate a cargo tank in liquidified compressed gas service, you muct perform the following inspections")
                    ' This line is 50 characters, half is 25, so 41 leading spaces. The two
                    ' instruction lines are centred separately, so their left edges differ.
                    sWriter.WriteLine(Space(66 - CInt(Len(Trim("and tests each month the cargo tank is in service.")) / 2)) & "and tests each month the cargo tank is in service.")
                    ' The column header is centred like the titles, not placed at the 54 and 60
                    ' columns that the checklist marks use. It is 22 characters, half is 11, so
                    ' the word Check starts after 55 spaces.
                    sWriter.WriteLine(Space(66 - CInt(Len(Trim("Check          Explain")) / 2)) & "Check          Explain")
                    ' The indent comes from the literal inside Len, not from the printed one, so
                    ' editing only the printed text leaves the indent unchanged. The measured
                    ' literal is 23 characters, and 11.5 rounds to even as 12, giving 54 spaces.
                    sWriter.WriteLine(Space(66 - CInt(Len(Trim("Ok    Defect     Defect")) / 2)) & "Ok    Defect    Defect")
                    ' This heading is 70 characters, half is 35, so 31 spaces come before it. It
                    ' opens the first of three sections, and each section is headed by a centred
                    ' line.
                    sWriter.WriteLine(Space(66 - CInt(Len(Trim("CONDUCT VISUAL INSPECTION OF DELIVERY HOSE AND DELIVERY HOSE ASSEMBLY:")) / 2)) & "CONDUCT VISUAL INSPECTION OF DELIVERY HOSE AND DELIVERY HOSE ASSEMBLY:")
                    ' Every checklist row follows one pattern. The label is preset with no marks.
                    ' A True "o" flag puts an X at zero-based column 54 (the OK column) and wins
                    ' over the defect flag. Otherwise a True "d" flag puts an X at column 60, then
                    ' 9 spaces, then the explanation starting at column 70. If neither flag is
                    ' True, or both are DBNull, the bare label prints. For a 41-character label,
                    ' Space(54 - 41) gives 13 spaces before the OK mark.
                    sLine = "Damage to the hose cover that exposes the"
                    ' The DBNull test must come first, because a late-bound = True comparison on a
                    ' DBNull value fails with a cast error. That error would end the whole report
                    ' in the Catch.
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose1o")) = False Then
                        ' The flag is compared as an Object with True, so the column must hold
                        ' something convertible to Boolean. When it is True the OK mark is set and
                        ' the defect flag is never read.
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose1o") = True Then
                            ' Space raises ArgumentException for a negative count, so every label
                            ' must stay at 54 characters or fewer. The longest label now is 52
                            ' characters ("Product decals and placards clean and visible on all").
                            sLine = "Damage to the hose cover that exposes the" & Space(54 - Len("Damage to the hose cover that exposes the")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose1d")) = False Then
                            ' This branch is reached only when the OK flag is present but not
                            ' True. A row stored as OK = False and defect = True therefore prints
                            ' the defect mark and the explanation.
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose1d") = True Then
                                ' The defect mark uses a fixed column of 60, so the gap shrinks as
                                ' the label grows. With a 41-character label there are 19 spaces
                                ' before the X, and the explanation text follows 9 spaces after
                                ' it.
                                sLine = "Damage to the hose cover that exposes the" & Space(60 - Len("Damage to the hose cover that exposes the")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose1ex")
                            End If
                        End If
                    Else
                        ' When the OK flag is DBNull, only the defect flag decides the row, and
                        ' the text built is the same as in the branch above.
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose1d")) = False Then
                            ' If the defect flag is also DBNull or False, sLine keeps the bare
                            ' label that was set before these checks.
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose1d") = True Then
                                sLine = "Damage to the hose cover that exposes the" & Space(60 - Len("Damage to the hose cover that exposes the")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose1ex")
                            End If
                        End If
                    End If
                    ' The line is written once, after all the checks, so exactly one form of the
                    ' row reaches the file: bare, OK or defect.
                    sWriter.WriteLine(sLine)
                    ' Continuation lines carry no marks and are written whether or not the row
                    ' above was checked. Keep each one directly after its own sLine write, or the
                    ' wrapped wording ends up under the wrong item.
                    sWriter.WriteLine("reinforcement")
                    ' This label is 48 characters, so the OK mark gets 6 spaces before it and the
                    ' defect mark gets 12.
                    sLine = "Wire braid reinforcement that has been kinked or"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose2o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose2o") = True Then
                            ' 6 spaces after a 48-character label makes 54 characters, so the X is
                            ' the 55th character on the line. That is the same place as every
                            ' other OK mark.
                            sLine = "Wire braid reinforcement that has been kinked or" & Space(54 - Len("Wire braid reinforcement that has been kinked or")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose2d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose2d") = True Then
                                ' The explanation is read from delhose2ex only when the defect
                                ' mark is printed. It is appended after the 9 spaces with no
                                ' length limit, so a long explanation carries the line as far as
                                ' the text goes.
                                sLine = "Wire braid reinforcement that has been kinked or" & Space(60 - Len("Wire braid reinforcement that has been kinked or")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose2ex")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose2d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose2d") = True Then
                                sLine = "Wire braid reinforcement that has been kinked or" & Space(60 - Len("Wire braid reinforcement that has been kinked or")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose2ex")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    ' The second half of the label goes on its own line, with no indent and no
                    ' marks, so the marks always sit on the first line of a two-line item.
                    sWriter.WriteLine("flattened")
                    ' This label is 34 characters: 20 spaces come before an OK mark and 26 before
                    ' a defect mark. This item and the next one have no continuation line.
                    sLine = "Soft spots when not under pressure"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose3o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose3o") = True Then
                            sLine = "Soft spots when not under pressure" & Space(54 - Len("Soft spots when not under pressure")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose3d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose3d") = True Then
                                sLine = "Soft spots when not under pressure" & Space(60 - Len("Soft spots when not under pressure")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose3ex")
                            End If
                        End If
                    Else
                        ' A row whose OK flag was never stored still shows a defect if delhose3d
                        ' is True. The explanation comes from delhose3ex in both defect branches.
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose3d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose3d") = True Then
                                sLine = "Soft spots when not under pressure" & Space(60 - Len("Soft spots when not under pressure")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose3ex")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    ' This label is 33 characters, so the OK mark follows 21 spaces and a defect
                    ' mark follows 27.
                    sLine = "Bulging spots when under pressure"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose4o")) = False Then
                        ' When this flag is True the row is marked OK even if delhose4d is also
                        ' True, because the defect column is then not read.
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose4o") = True Then
                            sLine = "Bulging spots when under pressure" & Space(54 - Len("Bulging spots when under pressure")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose4d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose4d") = True Then
                                sLine = "Bulging spots when under pressure" & Space(60 - Len("Bulging spots when under pressure")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose4ex")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose4d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose4d") = True Then
                                sLine = "Bulging spots when under pressure" & Space(60 - Len("Bulging spots when under pressure")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose4ex")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    ' At 20 characters this is the shortest label in the hose section: 34 spaces
                    ' to the OK column and 40 to the defect column.
                    sLine = "Loose outer covering"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose5o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose5o") = True Then
                            sLine = "Loose outer covering" & Space(54 - Len("Loose outer covering")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose5d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose5d") = True Then
                                ' The explanation is appended as the row holds it. If delhose5ex
                                ' is empty text, the defect line simply ends with the 9 spaces
                                ' after the X.
                                sLine = "Loose outer covering" & Space(60 - Len("Loose outer covering")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose5ex")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose5d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose5d") = True Then
                                sLine = "Loose outer covering" & Space(60 - Len("Loose outer covering")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose5ex")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    ' This label is 51 characters, leaving only 3 spaces before an OK mark and 9
                    ' before a defect mark. Wording that adds more than 3 characters would make
                    ' the OK count below zero.
                    sLine = "Damaged, slipping or excessively worn hose coupling"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose6o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose6o") = True Then
                            sLine = "Damaged, slipping or excessively worn hose coupling" & Space(54 - Len("Damaged, slipping or excessively worn hose coupling")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose6d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose6d") = True Then
                                sLine = "Damaged, slipping or excessively worn hose coupling" & Space(60 - Len("Damaged, slipping or excessively worn hose coupling")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose6ex")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose6d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose6d") = True Then
                                sLine = "Damaged, slipping or excessively worn hose coupling" & Space(60 - Len("Damaged, slipping or excessively worn hose coupling")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose6ex")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    ' This label is 44 characters: 10 spaces before an OK mark and 16 before a
                    ' defect mark. Its second half is written after the checks below.
                    sLine = "Loose, severely corroded or missing bolts or"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose7o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose7o") = True Then
                            sLine = "Loose, severely corroded or missing bolts or" & Space(54 - Len("Loose, severely corroded or missing bolts or")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose7d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose7d") = True Then
                                sLine = "Loose, severely corroded or missing bolts or" & Space(60 - Len("Loose, severely corroded or missing bolts or")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose7ex")
                            End If
                        End If
                    Else
                        ' Whether the OK flag is False or DBNull, a True defect flag produces the
                        ' same line. Only an OK flag of True suppresses it.
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose7d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose7d") = True Then
                                sLine = "Loose, severely corroded or missing bolts or" & Space(60 - Len("Loose, severely corroded or missing bolts or")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose7ex")
                            End If
                        End If
                    End If

                    sWriter.WriteLine(sLine)
                    sWriter.WriteLine("fastenings on bolted hose coupling assemblies")
                    ' This label is 22 characters: 32 spaces before an OK mark and 38 before a
                    ' defect mark.
                    sLine = "Weather cracks on hose"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose8o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose8o") = True Then
                            sLine = "Weather cracks on hose" & Space(54 - Len("Weather cracks on hose")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose8d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose8d") = True Then
                                sLine = "Weather cracks on hose" & Space(60 - Len("Weather cracks on hose")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose8ex")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose8d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose8d") = True Then
                                sLine = "Weather cracks on hose" & Space(60 - Len("Weather cracks on hose")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose8ex")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    ' This label is 51 characters, the same as the coupling item: 3 spaces to the
                    ' OK column and 9 to the defect column.
                    sLine = "Cracks or severe damage on liquid hose end delivery"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose9o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose9o") = True Then
                            sLine = "Cracks or severe damage on liquid hose end delivery" & Space(54 - Len("Cracks or severe damage on liquid hose end delivery")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose9d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose9d") = True Then
                                sLine = "Cracks or severe damage on liquid hose end delivery" & Space(60 - Len("Cracks or severe damage on liquid hose end delivery")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose9ex")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose9d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose9d") = True Then
                                sLine = "Cracks or severe damage on liquid hose end delivery" & Space(60 - Len("Cracks or severe damage on liquid hose end delivery")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("delhose9ex")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    ' This continuation ends the hose section. The next line written is the
                    ' centred piping heading.
                    sWriter.WriteLine("nozzle coupler")


                    ' sLine is preset before the section heading is written. It is not written
                    ' itself until after the piping1 flags are checked, so the heading still comes
                    ' first.
                    sLine = "Piping or joints that are severely corroded"
                    ' This heading is 57 characters, and 28.5 rounds to even as 28, so 38 leading
                    ' spaces come before it.
                    sWriter.WriteLine(Space(66 - CInt(Len(Trim("CONDUCT VISUAL INSPECTION OF PIPING AND DISCHARGE SYSTEM:")) / 2)) & "CONDUCT VISUAL INSPECTION OF PIPING AND DISCHARGE SYSTEM:")
                    ' From here on the flag columns are piping1o to piping8o and piping1d to
                    ' piping8d. They follow the same rule as the hose rows: a True OK flag decides
                    ' the row first.
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping1o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping1o") = True Then
                            ' This label is 43 characters, so 11 spaces come before the OK mark.
                            sLine = "Piping or joints that are severely corroded" & Space(54 - Len("Piping or joints that are severely corroded")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping1d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping1d") = True Then
                                ' The explanation columns are named differently in each section:
                                ' delhoseNex, pipingNexp, evalveexpl and tankNexpl. Copying a row
                                ' from one section into another needs the column name changed as
                                ' well.
                                sLine = "Piping or joints that are severely corroded" & Space(60 - Len("Piping or joints that are severely corroded")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping1exp")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping1d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping1d") = True Then
                                ' The defect padding for this label is 60 - 43 = 17 spaces.
                                sLine = "Piping or joints that are severely corroded" & Space(60 - Len("Piping or joints that are severely corroded")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping1exp")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)

                    ' This label is 49 characters: 5 spaces before an OK mark and 11 before a
                    ' defect mark.
                    sLine = "Any external leak identifiable without the use of"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping2o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping2o") = True Then
                            sLine = "Any external leak identifiable without the use of" & Space(54 - Len("Any external leak identifiable without the use of")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping2d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping2d") = True Then
                                sLine = "Any external leak identifiable without the use of" & Space(60 - Len("Any external leak identifiable without the use of")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping2exp")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping2d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping2d") = True Then
                                sLine = "Any external leak identifiable without the use of" & Space(60 - Len("Any external leak identifiable without the use of")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping2exp")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    sWriter.WriteLine("instruments (Valve, seal, connection failure)")
                    ' This label is 41 characters, the same length as the first hose label, so it
                    ' gets 13 and 19 spaces.
                    sLine = "Bolts loose, missing or severely corroded"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping3o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping3o") = True Then
                            sLine = "Bolts loose, missing or severely corroded" & Space(54 - Len("Bolts loose, missing or severely corroded")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping3d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping3d") = True Then
                                sLine = "Bolts loose, missing or severely corroded" & Space(60 - Len("Bolts loose, missing or severely corroded")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping3exp")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping3d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping3d") = True Then
                                sLine = "Bolts loose, missing or severely corroded" & Space(60 - Len("Bolts loose, missing or severely corroded")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping3exp")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)

                    ' This label is 50 characters: 4 spaces before an OK mark and 10 before a
                    ' defect mark.
                    sLine = "Rubber hose flexible connectors with any condition"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping4o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping4o") = True Then
                            sLine = "Rubber hose flexible connectors with any condition" & Space(54 - Len("Rubber hose flexible connectors with any condition")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping4d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping4d") = True Then
                                sLine = "Rubber hose flexible connectors with any condition" & Space(60 - Len("Rubber hose flexible connectors with any condition")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping4exp")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping4d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping4d") = True Then
                                sLine = "Rubber hose flexible connectors with any condition" & Space(60 - Len("Rubber hose flexible connectors with any condition")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping4exp")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    sWriter.WriteLine("outlined above for hose assemblies")


                    ' This label is 48 characters, so it gets 6 and 12 spaces.
                    sLine = "Stainless steel flexible connectors with damaged"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping5o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping5o") = True Then
                            sLine = "Stainless steel flexible connectors with damaged" & Space(54 - Len("Stainless steel flexible connectors with damaged")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping5d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping5d") = True Then
                                sLine = "Stainless steel flexible connectors with damaged" & Space(60 - Len("Stainless steel flexible connectors with damaged")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping5exp")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping5d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping5d") = True Then
                                sLine = "Stainless steel flexible connectors with damaged" & Space(60 - Len("Stainless steel flexible connectors with damaged")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping5exp")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    sWriter.WriteLine("reinforced braid")


                    ' Counting the part in brackets, this label is 49 characters: 5 spaces before
                    ' the OK mark and 11 before the defect mark.
                    sLine = "Manual stop valves (ESV-Emergency Shutoff Valves)"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping6o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping6o") = True Then
                            sLine = "Manual stop valves (ESV-Emergency Shutoff Valves)" & Space(54 - Len("Manual stop valves (ESV-Emergency Shutoff Valves)")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping6d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping6d") = True Then
                                sLine = "Manual stop valves (ESV-Emergency Shutoff Valves)" & Space(60 - Len("Manual stop valves (ESV-Emergency Shutoff Valves)")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping6exp")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping6d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping6d") = True Then
                                sLine = "Manual stop valves (ESV-Emergency Shutoff Valves)" & Space(60 - Len("Manual stop valves (ESV-Emergency Shutoff Valves)")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping6exp")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    sWriter.WriteLine("that will not actuate")
                    ' This label is 49 characters. The item spans three printed lines, and the
                    ' last two are written unmarked after the checks.
                    sLine = "Failure to close, or leakage through the internal"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping7o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping7o") = True Then
                            sLine = "Failure to close, or leakage through the internal" & Space(54 - Len("Failure to close, or leakage through the internal")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping7d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping7d") = True Then
                                sLine = "Failure to close, or leakage through the internal" & Space(60 - Len("Failure to close, or leakage through the internal")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping7exp")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping7d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping7d") = True Then
                                sLine = "Failure to close, or leakage through the internal" & Space(60 - Len("Failure to close, or leakage through the internal")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping7exp")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    sWriter.WriteLine("self-closing stop valve. Detectable without the use")
                    sWriter.WriteLine("of instruments")


                    ' This label is 35 characters: 19 spaces before an OK mark and 25 before a
                    ' defect mark.
                    sLine = "Fusible elements missing or damaged"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping8o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping8o") = True Then
                            sLine = "Fusible elements missing or damaged" & Space(54 - Len("Fusible elements missing or damaged")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping8d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping8d") = True Then
                                sLine = "Fusible elements missing or damaged" & Space(60 - Len("Fusible elements missing or damaged")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping8exp")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping8d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping8d") = True Then
                                sLine = "Fusible elements missing or damaged" & Space(60 - Len("Fusible elements missing or damaged")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("piping8exp")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)

                    ' This label is 44 characters, so it gets 10 and 16 spaces. Its description
                    ' continues over three more unmarked lines after the checks.
                    sLine = "Test all emergency discharge control devices"
                    ' The emergency discharge row uses the unnumbered columns evalveo, evalved and
                    ' evalveexpl rather than a pipingN name.
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("evalveo")) = False Then
                        ' When evalveo is True the row is marked OK and evalved is never read.
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("evalveo") = True Then
                            sLine = "Test all emergency discharge control devices" & Space(54 - Len("Test all emergency discharge control devices")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("evalved")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("evalved") = True Then
                                sLine = "Test all emergency discharge control devices" & Space(60 - Len("Test all emergency discharge control devices")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("evalveexpl")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("evalved")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("evalved") = True Then
                                sLine = "Test all emergency discharge control devices" & Space(60 - Len("Test all emergency discharge control devices")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("evalveexpl")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    sWriter.WriteLine("designed to close the internal self-closing stop")
                    sWriter.WriteLine("valve, to assure that all linkages to the valve")
                    sWriter.WriteLine("operate as intended")
                    ' As with the piping section, the label is preset but written only after the
                    ' heading line below.
                    sLine = "Tank tie down bolts to chassis secured and not"
                    ' This heading is 36 characters, half is 18, so 48 leading spaces come before
                    ' it.
                    sWriter.WriteLine(Space(66 - CInt(Len(Trim("OTHER CARGO TANK MAINTENANCE CHECKS:")) / 2)) & "OTHER CARGO TANK MAINTENANCE CHECKS:")


                    ' The flags for this section are tank1o to tank4o and tank1d to tank4d. The
                    ' first label is 46 characters, giving 8 spaces before an OK mark and 14
                    ' before a defect mark.
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank1o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank1o") = True Then
                            sLine = "Tank tie down bolts to chassis secured and not" & Space(54 - Len("Tank tie down bolts to chassis secured and not")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank1d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank1d") = True Then
                                sLine = "Tank tie down bolts to chassis secured and not" & Space(60 - Len("Tank tie down bolts to chassis secured and not")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank1expl")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank1d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank1d") = True Then
                                sLine = "Tank tie down bolts to chassis secured and not" & Space(60 - Len("Tank tie down bolts to chassis secured and not")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank1expl")
                            End If
                        End If
                    End If

                    sWriter.WriteLine(sLine)
                    sWriter.WriteLine("rusted")


                    ' This label is 48 characters, so it gets 6 and 12 spaces.
                    sLine = "While truck is shut off, lubricate the PTO drive"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank2o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank2o") = True Then
                            sLine = "While truck is shut off, lubricate the PTO drive" & Space(54 - Len("While truck is shut off, lubricate the PTO drive")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank2d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank2d") = True Then
                                sLine = "While truck is shut off, lubricate the PTO drive" & Space(60 - Len("While truck is shut off, lubricate the PTO drive")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank2expl")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank2d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank2d") = True Then
                                sLine = "While truck is shut off, lubricate the PTO drive" & Space(60 - Len("While truck is shut off, lubricate the PTO drive")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank2expl")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    sWriter.WriteLine("line")


                    ' At 52 characters this is the longest label: only 2 spaces come before an OK
                    ' mark and 8 before a defect mark.
                    sLine = "Product decals and placards clean and visible on all"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank3o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank3o") = True Then
                            sLine = "Product decals and placards clean and visible on all" & Space(54 - Len("Product decals and placards clean and visible on all")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank3d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank3d") = True Then
                                sLine = "Product decals and placards clean and visible on all" & Space(60 - Len("Product decals and placards clean and visible on all")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank3expl")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank3d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank3d") = True Then
                                sLine = "Product decals and placards clean and visible on all" & Space(60 - Len("Product decals and placards clean and visible on all")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank3expl")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    sWriter.WriteLine("4 sides")

                    ' This label is 48 characters, so it gets 6 and 12 spaces. No continuation
                    ' line follows this last checklist item.
                    sLine = "Liquid and vapor lines and valves clearly marked"
                    If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank4o")) = False Then
                        If dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank4o") = True Then
                            sLine = "Liquid and vapor lines and valves clearly marked" & Space(54 - Len("Liquid and vapor lines and valves clearly marked")) & "X"
                        ElseIf IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank4d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank4d") = True Then
                                sLine = "Liquid and vapor lines and valves clearly marked" & Space(60 - Len("Liquid and vapor lines and valves clearly marked")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank4expl")
                            End If
                        End If
                    Else
                        If IsDBNull(dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank4d")) = False Then
                            If dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank4d") = True Then
                                sLine = "Liquid and vapor lines and valves clearly marked" & Space(60 - Len("Liquid and vapor lines and valves clearly marked")) & "X" & Space(9) & dsData.Tables("tblHosePipingInspectionData").Rows(0)("tank4expl")
                            End If
                        End If
                    End If
                    sWriter.WriteLine(sLine)
                    ' The checklist ends here. The next line leaves a blank row before the hose
                    ' identification line.
                    sLine = ""
                    sWriter.WriteLine("")

                    ' Same 130-column right alignment as the inspection date line. Long hose id or
                    ' date values push iSpace negative.
                    iSpace = 130 - (Len("Hose Assembly Idintification Number: " & dsData.Tables("tblHosePipingInspectionData").Rows(0)("hoseidnum")) + Len("Date Hose was Assembled and Tested: " & dsData.Tables("tblHosePipingInspectionData").Rows(0)("hosedate")))
                    ' The two labels are 37 and 36 characters, so iSpace is 57 minus the lengths
                    ' of the two values. With a 6-character id and a 10-character date text,
                    ' iSpace is 41 and the line is 130 characters long.
                    sWriter.WriteLine("Hose Assembly Idintification Number: " & dsData.Tables("tblHosePipingInspectionData").Rows(0)("hoseidnum") & Space(iSpace) & "Date Hose was Assembled and Tested: " & dsData.Tables("tblHosePipingInspectionData").Rows(0)("hosedate"))

                    sWriter.WriteLine("")
                    ' The name and signature lines are fixed text with blank underscores. No value
                    ' from the data row is printed on them, and a blank line follows each one.
                    sWriter.WriteLine("Name of Person Performing Inspection (Print): ________________________________________")
                    sWriter.WriteLine("")
                    sWriter.WriteLine("Signature of Person Performing Inspection: ________________________________________")
                    sWriter.WriteLine("")

                    ' Example of the 130-column padding: 34 + 76 = 110 characters of text, so
                    ' iSpace is 20.
                    iSpace = 130 - (Len("Above Defects Corrected: Yes or No") + Len("Above Defects Need Not Be corrected For Safe Operation of Vehicle: Yes or No"))
                    ' Neither part of this line depends on data, so it is the same 130-character
                    ' line on every report.
                    sWriter.WriteLine("Above Defects Corrected: Yes or No" & Space(iSpace) & "Above Defects Need Not Be corrected For Safe Operation of Vehicle: Yes or No")


                    ' Chr(12) is the ASCII form feed, which ejects the page. Chr(26) is the ASCII
                    ' SUB control character, written last with no newline after it.
                    sWriter.WriteLine(Chr(12))
                    sWriter.Write(Chr(26))

                    ' The writer must be closed before the file is handed on, so all buffered text
                    ' is in invoice.prn when the printer or meter routine reads it.
                    sWriter.Close()

                    ' This is set to the printer name below, and only the raw print branch uses
                    ' it.
                    Dim strPort As String = ""

                    strPort = Startup.objConfiguration.PrinterName

                    ' Every MeterType other than 2 sends the file raw to the configured printer
                    ' name. Only 2 routes it through the meter interface, passing the trimmed
                    ' PrintExtraLCCharacter setting.
                    If Startup.objConfiguration.MeterType <> 2 Then
                        ' The configured printer name is the only destination passed here. The
                        ' text path applies no copy count, so the text report is sent once.
                        clsRawPrint.SendFileToPrinter(strPort, Application.StartupPath & "\invoice.prn")
                    Else
                        ' The meter routine receives the file path and the PrintExtraLCCharacter
                        ' setting, but not the printer name.
                        clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\invoice.prn", Startup.objConfiguration.PrintExtraLCCharacter.Trim)
                    End If

                    ' The archive name is built the same way as the PDF name but ends in .prn, so
                    ' both output modes for one billing date share the same base name. Archiving
                    ' happens only after the print step has returned without an exception.
                    Startup.objConfiguration.PrintArchive(Application.StartupPath & "\invoice.prn", "RE-PRINT", "HosePipeCheck", Startup.objConfiguration.ValidateFileName("HosePipe Check" & Space(1) & Replace(Startup.objConfiguration.BillingDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text) & ".prn"))


                End If
            End If

        Catch ex As Exception
            ' All failures end here: failed data selection, a bad copy count, a negative Space
            ' count, or a file or printer error. The user sees the message and the stack trace is
            ' logged. The exception is not rethrown, so the caller cannot tell that printing
            ' failed.
            My.Forms.MessageBox.Show(ex.Message, "Error", Global.System.Windows.Forms.MessageBoxButtons.OK, Global.System.Windows.Forms.MessageBoxIcon.Hand)
            ' The log entry joins into one string a fixed prefix, the message, the stack trace and
            ' the result of FindLineNumber for the same exception.
            WriteLog("LPHosePiping SystemCheck: " & "Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' Closed on every path, so a failure while writing leaves invoice.prn unlocked.
            If sWriter IsNot Nothing Then sWriter.Close()
        End Try

    End Sub
#End Region


End Class
