' Builds a one-page driver daily vehicle inspection report as a fixed-width text file, then sends
' it to a printer or meter and archives a copy. PrintReport fills the form's dataset through
' objBeginDayProcedure for the configured billing date and driver. It reads only the first row of
' tblVehicleInspection and writes the header, 38 checklist items, signature blocks and remarks
' into invoice.prn in the application startup folder. The writer is closed before the file is
' passed by path to clsRawPrint or clsMeterInterface and then to PrintArchive. Any failure is
' shown to the user and logged, and the form closes only after printing and archiving return
' without error.
Imports RenroRia
Imports System.IO
Partial Public Class PerformVehicleInspection : Inherits _Base

#Region "Methods"
    ''' <summary>
    ''' Takes no parameters and returns nothing. The driver ID, billing date, cooperative name and
    ''' address, driver name, and printer and meter settings all come from Startup.objConfiguration.
    ''' Failure is reported only through a message box and the log, so a caller can tell that
    ''' printing happened only because the form closed.
    ''' </summary>
    Private Sub PrintReport()
        ' Starts as Nothing so the Finally block can tell whether the file was ever opened, and
        ' close it if an exception interrupts writing.
        Dim objStreamWriter As StreamWriter = Nothing
        Try
            ' The Finally block restores the cursor, so it resets on success, when there is no
            ' data, and on error alike.
            Me.Cursor = Cursors.WaitCursor

            Dim i As Integer = 1

            ' On a False return, the error text placed in strErrMsg is thrown, which sends control
            ' straight to the Catch block before any file is created. On success,
            ' dsVehicleInspection holds the tblVehicleInspection table that every later line
            ' reads.
            If Not objBeginDayProcedure.GetVehicleInspectionData(Startup.objConfiguration.BillingDate, Startup.objConfiguration.DriverID, _
                                                             Startup.objConfiguration.prptCoopName, Startup.objConfiguration.prptCoopAdr1, _
                                                             Startup.objConfiguration.prptCoopAdr2, dsVehicleInspection, strErrMsg) Then Throw New Exception(strErrMsg)

            ' With no rows, nothing is written, printed or archived, and the form stays open. With
            ' several rows, only Rows(0) is used throughout.
            If dsVehicleInspection.Tables("tblVehicleInspection").Rows.Count > 0 Then

                ' The report file is recreated at a fixed path beside the executable on every run,
                ' so each report replaces the previous one. The print and archive calls below find
                ' the file by this same path.
                If File.Exists(Application.StartupPath & "\invoice.prn") = False Then
                    objStreamWriter = File.CreateText(Application.StartupPath & "\invoice.prn")
                Else
                    File.Delete(Application.StartupPath & "\invoice.prn")
                    objStreamWriter = File.CreateText(Application.StartupPath & "\invoice.prn")
                End If

                ' Written with Write rather than WriteLine, so the control pair sits directly in
                ' front of the first header line with no line break between them.
                objStreamWriter.Write(Chr(&H1D) & Chr(&HF)) 'GS SI

                ' Only the exact value "Y" prints the cooperative name and both address lines from
                ' the fetched row. Any other value prints three empty lines, so the title and
                ' checklist start on the same line either way.
                If Startup.objConfiguration.PrintCoopName = "Y" Then
                    objStreamWriter.WriteLine(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("CoopName"))
                    objStreamWriter.WriteLine(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("CoopAddr1"))
                    objStreamWriter.WriteLine(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("CoopAddr2"))
                Else
                    objStreamWriter.WriteLine("")
                    objStreamWriter.WriteLine("")
                    objStreamWriter.WriteLine("")
                End If

                Dim Pos As Integer
                Dim H, M As String

                objStreamWriter.WriteLine("")
                ' Centres the title on a 132-column line. The title is 38 characters and half of
                ' that is 19, so 66 - 19 = 47 leading spaces place it in columns 48 to 85.
                objStreamWriter.WriteLine(Space(66 - CInt(Len(Trim("DRIVER DAILY VEHICLE INSPECTION REPORT")) / 2)) & "DRIVER DAILY VEHICLE INSPECTION REPORT")
                ' Right-aligns the date: 132 - 6 = 126, then 126 - (6 + 9) = 111 spaces, so "Date:
                ' " starts at column 112. The date follows in whatever form the string conversion
                ' of Date.Today produces.
                Pos = 132 - Len("Date: ")
                Pos = Pos - (Len("Date: ") + 9)
                objStreamWriter.WriteLine(Space(Pos) & "Date: " & Date.Today)

                ' Same arithmetic as the date line, giving 111 spaces, so "Time: " also starts at
                ' column 112 and lines up under "Date: ".
                Pos = 132 - Len("Time: ")
                Pos = Pos - (Len("Time: ") + 9)
                ' Reading Date.Now once keeps the hour and minute from the same instant.
                Dim dtNow As Date = Date.Now
                ' Hour and minute are each zero-padded to two digits, so 9:05 prints as "09:05".
                ' Dates.Hour runs 0 to 23, so the time is in 24-hour form.
                If Len(Trim(dtNow.Hour)) = 1 Then H = "0" & Trim(dtNow.Hour) Else H = Trim(dtNow.Hour)
                If Len(Trim(dtNow.Minute)) = 1 Then M = "0" & Trim(dtNow.Minute) Else M = Trim(dtNow.Minute)
                objStreamWriter.WriteLine(Space(Pos) & "Time: " & Trim(H) & ":" & Trim(M))

                objStreamWriter.WriteLine("")

                i = i + 12

                ' Each checklist line holds three items built the same way. A True field gets a
                ' leading "X " and a False field gets two spaces. The first two items are padded
                ' to 50 characters and the third is not, so the items start at columns 1, 51 and
                ' 101. For example, "X Front Axle" is 12 characters and gets 38 spaces. A DBNull
                ' field adds nothing, so the items after it shift 50 columns left.
                Dim s As String = ""
                ' Column names must match the table filled by GetVehicleInspectionData. The
                ' DataRow indexer raises an ArgumentException for an unknown name, which ends in
                ' the Catch block with no report printed.
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("air_comp")) = False Then
                    ' The DBNull test above must come first. Comparing a DBNull value with True in
                    ' late-bound Visual Basic raises an exception instead of yielding False.
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("air_comp") = True Then
                        s = "X Air Compressor & Lines" & Space(50 - Len("X Air Compressor & Lines"))
                    Else
                        s = "  Air Compressor & Lines" & Space(50 - Len("  Air Compressor & Lines"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("faxle")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("faxle") = True Then
                        s = s & "X Front Axle" & Space(50 - Len("X Front Axle"))
                    Else
                        s = s & "  Front Axle" & Space(50 - Len("  Front Axle"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("springs")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("springs") = True Then
                        s = s & "X Springs"
                    Else
                        s = s & "  Springs"
                    End If
                End If
                Pos = 66 - CInt(Len(s) / 2)
                objStreamWriter.WriteLine(s)
                ' s is emptied after each line is written so the next line starts fresh. The blank
                ' WriteLine that follows double-spaces the checklist.
                s = ""
                objStreamWriter.WriteLine("")
                ' Second checklist line, following the same 50-column rule: battery, fuel tanks
                ' and steering.
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("battery")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("battery") = True Then
                        s = "X Battery & Connections" & Space(50 - Len("X Battery & Connections"))
                    Else
                        s = "  Battery & Connections" & Space(50 - Len("  Battery & Connections"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("fuel_tanks")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("fuel_tanks") = True Then
                        s = s & "X Fuel Tanks" & Space(50 - Len("X Fuel Tanks"))
                    Else
                        s = s & "  Fuel Tanks" & Space(50 - Len("  Fuel Tanks"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("steering")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("steering") = True Then
                        s = s & "X Steering"
                    Else
                        s = s & "  Steering"
                    End If
                End If
                Pos = 66 - CInt(Len(s) / 2)
                objStreamWriter.WriteLine(s)
                s = ""
                objStreamWriter.WriteLine("")

                ' Third line: the body, heater and tachograph fields.
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("body")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("body") = True Then
                        s = "X Body / Cab / Doors" & Space(50 - Len("X Body / Cab / Doors"))
                    Else
                        s = "  Body / Cab / Doors" & Space(50 - Len("  Body / Cab / Doors"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("heater")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("heater") = True Then
                        s = s & "X Heater / Defroster" & Space(50 - Len("X Heater / Defroster"))
                    Else
                        s = s & "  Heater / Defroster" & Space(50 - Len("  Heater / Defroster"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("tachograph")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("tachograph") = True Then
                        s = s & "X Tachograph"
                    Else
                        s = s & "  Tachograph"
                    End If
                End If
                Pos = 66 - CInt(Len(s) / 2)
                objStreamWriter.WriteLine(s)
                s = ""
                objStreamWriter.WriteLine("")

                ' brakeacces feeds "Brake Accessories". The separate brake field two lines down
                ' feeds "Brakes", so each gets its own box.
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("brakeacces")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("brakeacces") = True Then
                        s = "X Brake Accessories" & Space(50 - Len("X Brake Accessories"))
                    Else
                        s = "  Brake Accessories" & Space(50 - Len("  Brake Accessories"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("horn")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("horn") = True Then
                        s = s & "X Horn" & Space(50 - Len("X Horn"))
                    Else
                        s = s & "  Horn" & Space(50 - Len("  Horn"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("tanks")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("tanks") = True Then
                        s = s & "X Tanks"
                    Else
                        s = s & "  Tanks"
                    End If
                End If
                Pos = 66 - CInt(Len(s) / 2)
                objStreamWriter.WriteLine(s)
                s = ""
                objStreamWriter.WriteLine("")

                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("brake")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("brake") = True Then
                        s = "X Brakes" & Space(50 - Len("X Brakes"))
                    Else
                        s = "  Brakes" & Space(50 - Len("  Brakes"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("lights")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("lights") = True Then
                        s = s & "X Lights / Reflectors" & Space(50 - Len("X Lights / Reflectors"))
                    Else
                        s = s & "  Lights / Reflectors" & Space(50 - Len("  Lights / Reflectors"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("tires")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("tires") = True Then
                        s = s & "X Tires"
                    Else
                        s = s & "  Tires"
                    End If
                End If
                Pos = 66 - CInt(Len(s) / 2)
                objStreamWriter.WriteLine(s)
                s = ""
                objStreamWriter.WriteLine("")

                ' The transmisn column prints under the label "Transmission". Labels and column
                ' names differ here and elsewhere, so edits must change both the string and the
                ' field name.
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("clutch")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("clutch") = True Then
                        s = "X Clutch" & Space(50 - Len("X Clutch"))
                    Else
                        s = "  Clutch" & Space(50 - Len("  Clutch"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("gauges")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("gauges") = True Then
                        s = s & "X Gauges" & Space(50 - Len("X Gauges"))
                    Else
                        s = s & "  Gauges" & Space(50 - Len("  Gauges"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("transmisn")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("transmisn") = True Then
                        s = s & "X Transmission"
                    Else
                        s = s & "  Transmission"
                    End If
                End If
                Pos = 66 - CInt(Len(s) / 2)
                objStreamWriter.WriteLine(s)
                s = ""
                objStreamWriter.WriteLine("")

                ' The third item on this line, "X Unloading Hoses / Pumps", is 25 characters.
                ' Starting at column 101, it ends at column 125, inside the 132-column width.
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("driveline")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("driveline") = True Then
                        s = "X Drive Line" & Space(50 - Len("X Drive Line"))
                    Else
                        s = "  Drive Line" & Space(50 - Len("  Drive Line"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("mirrors")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("mirrors") = True Then
                        s = s & "X Mirrors" & Space(50 - Len("X Mirrors"))
                    Else
                        s = s & "  Mirrors" & Space(50 - Len("  Mirrors"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("hoses")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("hoses") = True Then
                        s = s & "X Unloading Hoses / Pumps"
                    Else
                        s = s & "  Unloading Hoses / Pumps"
                    End If
                End If
                Pos = 66 - CInt(Len(s) / 2)
                objStreamWriter.WriteLine(s)
                s = ""
                objStreamWriter.WriteLine("")

                ' Engine, mud flaps and wheels form the next line. Unlike the first two items, the
                ' third item is never padded, so trailing spaces never appear.
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("engine")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("engine") = True Then
                        s = "X Engine" & Space(50 - Len("X Engine"))
                    Else
                        s = "  Engine" & Space(50 - Len("  Engine"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("mud_flaps")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("mud_flaps") = True Then
                        s = s & "X Mud Flaps" & Space(50 - Len("X Mud Flaps"))
                    Else
                        s = s & "  Mud Flaps" & Space(50 - Len("  Mud Flaps"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("wheels")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("wheels") = True Then
                        s = s & "X Wheels / Rims / Lugs"
                    Else
                        s = s & "  Wheels / Rims / Lugs"
                    End If
                End If
                Pos = 66 - CInt(Len(s) / 2)
                objStreamWriter.WriteLine(s)
                s = ""
                objStreamWriter.WriteLine("")

                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("exhaust")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("exhaust") = True Then
                        s = "X Exhaust" & Space(50 - Len("X Exhaust"))
                    Else
                        s = "  Exhaust" & Space(50 - Len("  Exhaust"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("oil_press")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("oil_press") = True Then
                        s = s & "X Oil Pressure" & Space(50 - Len("X Oil Pressure"))
                    Else
                        s = s & "  Oil Pressure" & Space(50 - Len("  Oil Pressure"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("Windows")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("Windows") = True Then
                        s = s & "X Windows"
                    Else
                        s = s & "  Windows"
                    End If
                End If
                Pos = 66 - CInt(Len(s) / 2)
                objStreamWriter.WriteLine(s)
                s = ""
                objStreamWriter.WriteLine("")

                ' Fuel leak, placards and wipers follow the same layout. "X Windshield Wipers" is
                ' the third item and starts at column 101 when both earlier fields are present.
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("fuel_leak")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("fuel_leak") = True Then
                        s = "X Fuel Leak" & Space(50 - Len("X Fuel Leak"))
                    Else
                        s = "  Fuel Leak" & Space(50 - Len("  Fuel Leak"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("placards")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("placards") = True Then
                        s = s & "X Placards" & Space(50 - Len("X Placards"))
                    Else
                        s = s & "  Placards" & Space(50 - Len("  Placards"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("wipers")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("wipers") = True Then
                        s = s & "X Windshield Wipers"
                    Else
                        s = s & "  Windshield Wipers"
                    End If
                End If
                Pos = 66 - CInt(Len(s) / 2)
                objStreamWriter.WriteLine(s)
                s = ""
                objStreamWriter.WriteLine("")

                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("oil_leak")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("oil_leak") = True Then
                        s = "X Oil Leak" & Space(50 - Len("X Oil Leak"))
                    Else
                        s = "  Oil Leak" & Space(50 - Len("  Oil Leak"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("radiator")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("radiator") = True Then
                        s = s & "X Radiator" & Space(50 - Len("X Radiator"))
                    Else
                        s = s & "  Radiator" & Space(50 - Len("  Radiator"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("coolant")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("coolant") = True Then
                        s = s & "X Coolant Leak"
                    Else
                        s = s & "  Coolant Leak"
                    End If
                End If
                Pos = 66 - CInt(Len(s) / 2)
                objStreamWriter.WriteLine(s)
                s = ""
                objStreamWriter.WriteLine("")

                ' "X Rear End / Axle Studs" is 23 characters, so 27 spaces pad it to 50.
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("rear_end")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("rear_end") = True Then
                        s = "X Rear End / Axle Studs" & Space(50 - Len("X Rear End / Axle Studs"))
                    Else
                        s = "  Rear End / Axle Studs" & Space(50 - Len("  Rear End / Axle Studs"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("fire_ext")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("fire_ext") = True Then
                        s = s & "X Fire Extinguisher" & Space(50 - Len("X Fire Extinguisher"))
                    Else
                        s = s & "  Fire Extinguisher" & Space(50 - Len("  Fire Extinguisher"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("safety")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("safety") = True Then
                        s = s & "X Safety Equipment"
                    Else
                        s = s & "  Safety Equipment"
                    End If
                End If
                Pos = 66 - CInt(Len(s) / 2)
                objStreamWriter.WriteLine(s)
                s = ""
                objStreamWriter.WriteLine("")

                ' The last checklist line has only two items. s was just emptied, so "Other" is
                ' padded to 50 and "No Defects" starts at column 51.
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("other")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("other") = True Then
                        s = s & "X Other" & Space(50 - Len("X Other"))
                    Else
                        s = s & "  Other" & Space(50 - Len("  Other"))
                    End If
                End If
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("no_defect")) = False Then
                    If dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("no_defect") = True Then
                        s = s & "X No Defects"
                    Else
                        s = s & "  No Defects"
                    End If
                End If
                Pos = 66 - CInt(Len(s) / 2)
                objStreamWriter.WriteLine(s)
                s = ""
                objStreamWriter.WriteLine("")

                ' This certification text is printed regardless of which boxes are marked,
                ' including when No Defects is unmarked.
                s = "The above items have been inspected and no defects or deficiencies have been discovered or reported."
                objStreamWriter.WriteLine(s)
                objStreamWriter.WriteLine("")
                ' A DBNull odometer leaves ten spaces after the label instead of a reading. The
                ' driver signature line prints either way.
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("odometer")) = False Then
                    objStreamWriter.WriteLine("Driver Signature: ______________________________          Odometer: " & dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("odometer"))
                Else
                    objStreamWriter.WriteLine("Driver Signature: ______________________________          Odometer: " & Space(10))
                End If

                ' The driver number and name come from the configuration, not the fetched row. The
                ' number is trimmed and joined to the name by one space.
                s = "Driver #: " & Trim(Startup.objConfiguration.DriverID) & Space(1) & Startup.objConfiguration.DriverName
                objStreamWriter.WriteLine(s)
                ' A DBNull truck ID prints the bare label, so the line count of the report stays
                ' the same.
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("truckID")) = False Then
                    objStreamWriter.WriteLine("Truck ID: " & dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("truckID"))
                Else
                    objStreamWriter.WriteLine("Truck ID: ")
                End If
                objStreamWriter.WriteLine("")

                ' Both alternative mechanic certifications are printed one after the other, and no
                ' data chooses between them.
                s = "I certify that the defects and deficiencies noted above have been corrected."
                objStreamWriter.WriteLine(s)
                s = "I certify that correction of the defects and deficiencies noted above is unnecessary for the safe operation of the vehicle."
                objStreamWriter.WriteLine(s)
                objStreamWriter.WriteLine("")

                s = "Mechanic Signature: ______________________________     Date: ___________________"
                objStreamWriter.WriteLine(s)
                objStreamWriter.WriteLine("")

                ' This statement is split over two fixed lines rather than wrapped by width.
                s = "I certify that I have reviewed the above report and acknowledge that there is a certification that"
                objStreamWriter.WriteLine(s)
                s = "all repairs have been performed."
                objStreamWriter.WriteLine(s)
                objStreamWriter.WriteLine("")

                s = "Driver Signature: _________________________________     Date: ___________________"
                objStreamWriter.WriteLine(s)
                objStreamWriter.WriteLine("")

                ' Mid keeps at most the first 128 characters of the remarks. Shorter remarks print
                ' whole, and a DBNull value prints the bare label.
                If IsDBNull(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("remarks")) = False Then
                    objStreamWriter.WriteLine("Remarks: " & Mid(dsVehicleInspection.Tables("tblVehicleInspection").Rows(0)("remarks"), 1, 128))
                Else
                    objStreamWriter.WriteLine("Remarks: ")
                End If

                ' WriteLine adds a line break after the form feed. SUB is then written with Write,
                ' so it is the final character in the file.
                objStreamWriter.WriteLine(Chr(&HC))   'FF
                objStreamWriter.Write(Chr(26)) 'SUB
                ' Closing flushes the buffered text to disk. This must happen before the file is
                ' passed by path to the print and archive calls, or they could read a truncated
                ' file.
                objStreamWriter.Close()

                Dim prtname As String = ""
                ' The printer name is used only on the non-Hobbs branch below.
                prtname = Startup.objConfiguration.PrinterName

                ' For any meter type other than MeterType.Hobbs, the file goes to
                ' clsRawPrint.SendFileToPrinter with the configured printer name. For Hobbs, it
                ' goes to clsMeterInterface.ProcessMeterPrint with the trimmed
                ' PrintExtraLCCharacter setting.
                If Startup.objConfiguration.MeterType <> MeterType.Hobbs Then
                    clsRawPrint.SendFileToPrinter(prtname, Application.StartupPath & "\invoice.prn")
                Else
                    clsMeterInterface.ProcessMeterPrint(Application.StartupPath & "\invoice.prn", Startup.objConfiguration.PrintExtraLCCharacter.Trim)
                End If

                ' Archiving runs after printing, so a print failure skips it. The archive name is
                ' built from the billing date's short form, with every "/" replaced by "~" (start
                ' 1, count -1 means all occurrences). The whole name is passed through
                ' ValidateFileName before PrintArchive receives it.
                Startup.objConfiguration.PrintArchive(Application.StartupPath & "\invoice.prn", "RE-PRINT", "VehInspection", Startup.objConfiguration.ValidateFileName("Vehicle Inspection" & Space(1) & Replace(Startup.objConfiguration.BillingDate.ToShortDateString, "/", "~", 1, -1, CompareMethod.Text) & ".prn"))
                ' Reached only when fetching, writing, printing and archiving all returned without
                ' error. On any failure the form stays open.
                Me.Close()
            End If
        Catch ex As Exception
            ' The user sees a fixed message only. The exception message, stack trace and
            ' FindLineNumber result go to the log through WriteLog.
            MessageBox.Show("There was an error printing report. ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            WriteLog("Vehicle Inspection: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))
        Finally
            ' Releases the file when an exception struck while it was open. On the success path
            ' the writer was already closed above, and StreamWriter accepts a repeated Close.
            If objStreamWriter IsNot Nothing Then objStreamWriter.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

End Class
