Imports System.IO

Partial Public Class PerformLPHosePiping
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Fills the inspection report for one billing date from the first row the table adapter
    ''' returns. It sets a header, then 22 checklist items under three headings, then hose details,
    ''' a signature image and the signer's name. Every checklist item follows the same rule, which
    ''' is set out at the first hose item below.
    ''' </summary>
    Public Sub New(ByVal dtbillingdate As DateTime)
        InitializeComponent()
        GetHosePipingInspectionDataTableAdapter.GetData(dtbillingdate)
        Dim dt As New DataTable
        Dim ds As New DataSet
        ' Every field below is read from dt.Rows(0) only, and any further rows are ignored. If the
        ' query returns no rows, the first Rows(0) access throws; with no handler in this
        ' constructor, the report is then not built.
        dt = GetHosePipingInspectionDataTableAdapter.GetData(dtbillingdate)
        ' Only the value "Y" prints the company block; any other value leaves the label blank. The
        ' name and the two address lines are joined with 100 spaces between each part.
        If objConfiguration.PrintCoopName = "Y" Then
            XrLabel1.Text = objConfiguration.prptCoopName & Space(100) & objConfiguration.prptCoopAdr1 & Space(100) & objConfiguration.prptCoopAdr2
        Else
            XrLabel1.Text = ""
        End If

        ' Titles and captions are assigned in code, so they replace whatever text the designer
        ' gave these labels.
        Me.XrLabel4.Text = "MONTHLY LP GAS CARGO TANK INSPECTION REPORT"
        Me.XrLabel5.Text = "(FOR CARGO TANKS IN METERED SERVICE - COMMON BOBTAILS)"
        ' Header values are joined as they come from the row, using VB's default string conversion
        ' for the column's type.
        Me.XrLabel6.Text = "Date of Inspection: " & dt.Rows(0)("currentdate")
        Me.XrLabel7.Text = "Truck / Tank #: " & dt.Rows(0)("trcktnknum")
        Me.XrLabel8.Text = "If you operate a cargo tank in liquidified compressed gas service, you muct perform the following inspections"
        XrLabel8.Text += " and tests each month the cargo tank is in service."
        Me.XrLabel9.Text = "Check"
        Me.XrLabel10.Text = "Explain"
        Me.XrLabel11.Text = "Ok"
        Me.XrLabel12.Text = "Defect"
        Me.XrLabel13.Text = "Defect"
        Me.XrLabel14.Text = "CONDUCT VISUAL INSPECTION OF DELIVERY HOSE AND DELIVERY HOSE ASSEMBLY:"
        ' The label gets the first half of its wording before the checks. A second half, where
        ' there is one, is appended after them, so the wording is the same whichever branch runs.
        ' The OK flag wins: when it is True, only the OK box is ticked and the defect flag is
        ' never read. The defect flag is read only when the OK flag is Null or False. Only a True
        ' defect ticks the defect box and copies the explanation into that item's explanation
        ' label.
        Me.XrLabel15.Text = "Damage to the hose cover that exposes the"
        ' For example, delhose1o False, delhose1d True and delhose1ex "cut" tick XrCheckBox2 and
        ' set XrLabel16 to "cut". delhose1o True with delhose1d True ticks only XrCheckBox1. Both
        ' flags Null tick neither box and leave XrLabel16 as designed.
        If Not IsDBNull(dt.Rows(0)("delhose1o")) Then
            If dt.Rows(0)("delhose1o") = True Then
                Me.XrLabel15.Text = "Damage to the hose cover that exposes the"
                Me.XrCheckBox1.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("delhose1d")) Then
                If dt.Rows(0)("delhose1d") = True Then
                    Me.XrLabel15.Text = "Damage to the hose cover that exposes the"
                    Me.XrCheckBox2.Checked = True
                    ' ToString turns a Null explanation into an empty string, so a defect with no
                    ' explanation prints a blank label instead of failing.
                    Me.XrLabel16.Text = dt.Rows(0)("delhose1ex").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("delhose1d")) Then
            If dt.Rows(0)("delhose1d") = True Then
                Me.XrLabel15.Text = "Damage to the hose cover that exposes the"
                Me.XrCheckBox2.Checked = True
                Me.XrLabel16.Text = dt.Rows(0)("delhose1ex").ToString()
            End If
        End If
        ' The suffix is appended after the branches, so it lands on the label whichever box was
        ' ticked, or none.
        XrLabel15.Text += " reinforcement"
        Me.XrLabel17.Text = "Wire braid reinforcement that has been kinked or"
        ' Item 2 uses the next pair of boxes, XrCheckBox3 for OK and XrCheckBox4 for defect. Each
        ' later item moves on by two in the same way, with its explanation in XrLabel18.
        If Not IsDBNull(dt.Rows(0)("delhose2o")) Then
            If dt.Rows(0)("delhose2o") = True Then
                Me.XrLabel17.Text = "Wire braid reinforcement that has been kinked or"
                Me.XrCheckBox3.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("delhose2d")) Then
                If dt.Rows(0)("delhose2d") = True Then
                    Me.XrLabel17.Text = "Wire braid reinforcement that has been kinked or"
                    Me.XrCheckBox4.Checked = True
                    Me.XrLabel18.Text = dt.Rows(0)("delhose2ex").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("delhose2d")) Then
            If dt.Rows(0)("delhose2d") = True Then
                Me.XrLabel17.Text = "Wire braid reinforcement that has been kinked or"
                Me.XrCheckBox4.Checked = True
                Me.XrLabel18.Text = dt.Rows(0)("delhose2ex").ToString()
            End If
        End If
        XrLabel17.Text += " flattened"
        ' This item has no second half, so nothing is appended after its checks. Its explanation
        ' goes to XrLabel20.
        Me.XrLabel19.Text = "Soft spots when not under pressure"
        If Not IsDBNull(dt.Rows(0)("delhose3o")) Then
            If dt.Rows(0)("delhose3o") = True Then
                Me.XrLabel19.Text = "Soft spots when not under pressure"
                Me.XrCheckBox5.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("delhose3d")) Then
                If dt.Rows(0)("delhose3d") = True Then
                    Me.XrLabel19.Text = "Soft spots when not under pressure"
                    Me.XrCheckBox6.Checked = True
                    Me.XrLabel20.Text = dt.Rows(0)("delhose3ex").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("delhose3d")) Then
            If dt.Rows(0)("delhose3d") = True Then
                Me.XrLabel19.Text = "Soft spots when not under pressure"
                Me.XrCheckBox6.Checked = True
                Me.XrLabel20.Text = dt.Rows(0)("delhose3ex").ToString()
            End If
        End If
        ' From this item on, the explanation labels no longer follow the label numbering. Item 4
        ' writes to XrLabel27, and items 5 to 9 write to XrLabel28 through XrLabel32 in order.
        Me.XrLabel21.Text = "Bulging spots when under pressure"
        If Not IsDBNull(dt.Rows(0)("delhose4o")) Then
            If dt.Rows(0)("delhose4o") = True Then
                Me.XrLabel21.Text = "Bulging spots when under pressure"
                Me.XrCheckBox7.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("delhose4d")) Then
                If dt.Rows(0)("delhose4d") = True Then
                    Me.XrLabel21.Text = "Bulging spots when under pressure"
                    Me.XrCheckBox8.Checked = True
                    Me.XrLabel27.Text = dt.Rows(0)("delhose4ex").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("delhose4d")) Then
            If dt.Rows(0)("delhose4d") = True Then
                Me.XrLabel21.Text = "Bulging spots when under pressure"
                Me.XrCheckBox8.Checked = True
                Me.XrLabel27.Text = dt.Rows(0)("delhose4ex").ToString()
            End If
        End If
        ' The loose covering item writes its explanation to XrLabel28 and uses boxes 9 and 10.
        Me.XrLabel22.Text = "Loose outer covering"
        If Not IsDBNull(dt.Rows(0)("delhose5o")) Then
            If dt.Rows(0)("delhose5o") = True Then
                Me.XrLabel22.Text = "Loose outer covering"
                Me.XrCheckBox9.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("delhose5d")) Then
                If dt.Rows(0)("delhose5d") = True Then
                    Me.XrLabel22.Text = "Loose outer covering"
                    Me.XrCheckBox10.Checked = True
                    Me.XrLabel28.Text = dt.Rows(0)("delhose5ex").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("delhose5d")) Then
            If dt.Rows(0)("delhose5d") = True Then
                Me.XrLabel22.Text = "Loose outer covering"
                Me.XrCheckBox10.Checked = True
                Me.XrLabel28.Text = dt.Rows(0)("delhose5ex").ToString()
            End If
        End If
        ' The coupling item writes its explanation to XrLabel29 and uses boxes 11 and 12.
        Me.XrLabel23.Text = "Damaged, slipping or excessively worn hose coupling"
        If Not IsDBNull(dt.Rows(0)("delhose6o")) Then
            If dt.Rows(0)("delhose6o") = True Then
                Me.XrLabel23.Text = "Damaged, slipping or excessively worn hose coupling"
                Me.XrCheckBox11.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("delhose6d")) Then
                If dt.Rows(0)("delhose6d") = True Then
                    Me.XrLabel23.Text = "Damaged, slipping or excessively worn hose coupling"
                    Me.XrCheckBox12.Checked = True
                    Me.XrLabel29.Text = dt.Rows(0)("delhose6ex").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("delhose6d")) Then
            If dt.Rows(0)("delhose6d") = True Then
                Me.XrLabel23.Text = "Damaged, slipping or excessively worn hose coupling"
                Me.XrCheckBox12.Checked = True
                Me.XrLabel29.Text = dt.Rows(0)("delhose6ex").ToString()
            End If
        End If
        ' The bolts wording is completed by the suffix appended after this item's checks. Its
        ' explanation goes to XrLabel30.
        Me.XrLabel24.Text = "Loose, severely corroded or missing bolts or"
        If Not IsDBNull(dt.Rows(0)("delhose7o")) Then
            If dt.Rows(0)("delhose7o") = True Then
                Me.XrLabel24.Text = "Loose, severely corroded or missing bolts or"
                Me.XrCheckBox13.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("delhose7d")) Then
                If dt.Rows(0)("delhose7d") = True Then
                    Me.XrLabel24.Text = "Loose, severely corroded or missing bolts or"
                    Me.XrCheckBox14.Checked = True
                    Me.XrLabel30.Text = dt.Rows(0)("delhose7ex").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("delhose7d")) Then
            If dt.Rows(0)("delhose7d") = True Then
                Me.XrLabel24.Text = "Loose, severely corroded or missing bolts or"
                Me.XrCheckBox14.Checked = True
                Me.XrLabel30.Text = dt.Rows(0)("delhose7ex").ToString()
            End If
        End If
        XrLabel24.Text += " fastenings on bolted hose coupling assemblies"
        ' The weather cracks item writes its explanation to XrLabel31 and has no appended text.
        Me.XrLabel25.Text = "Weather cracks on hose"
        If Not IsDBNull(dt.Rows(0)("delhose8o")) Then
            If dt.Rows(0)("delhose8o") = True Then
                Me.XrLabel25.Text = "Weather cracks on hose"
                Me.XrCheckBox15.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("delhose8d")) Then
                If dt.Rows(0)("delhose8d") = True Then
                    Me.XrLabel25.Text = "Weather cracks on hose"
                    Me.XrCheckBox16.Checked = True
                    Me.XrLabel31.Text = dt.Rows(0)("delhose8ex").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("delhose8d")) Then
            If dt.Rows(0)("delhose8d") = True Then
                Me.XrLabel25.Text = "Weather cracks on hose"
                Me.XrCheckBox16.Checked = True
                Me.XrLabel31.Text = dt.Rows(0)("delhose8ex").ToString()
            End If
        End If
        ' This is the last hose item; its explanation goes to XrLabel32 and its wording ends with
        ' the nozzle coupler suffix.
        Me.XrLabel26.Text = "Cracks or severe damage on liquid hose end delivery"
        If Not IsDBNull(dt.Rows(0)("delhose9o")) Then
            If dt.Rows(0)("delhose9o") = True Then
                Me.XrLabel26.Text = "Cracks or severe damage on liquid hose end delivery"
                Me.XrCheckBox17.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("delhose9d")) Then
                If dt.Rows(0)("delhose9d") = True Then
                    Me.XrLabel26.Text = "Cracks or severe damage on liquid hose end delivery"
                    Me.XrCheckBox18.Checked = True
                    Me.XrLabel32.Text = dt.Rows(0)("delhose9ex").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("delhose9d")) Then
            If dt.Rows(0)("delhose9d") = True Then
                Me.XrLabel26.Text = "Cracks or severe damage on liquid hose end delivery"
                Me.XrCheckBox18.Checked = True
                Me.XrLabel32.Text = dt.Rows(0)("delhose9ex").ToString()
            End If
        End If
        XrLabel26.Text += " nozzle coupler"

        ' The piping items read columns named pipingN with the suffixes o, d and exp, not the hose
        ' section's ex. Their explanations go to XrLabel43 through XrLabel50 in item order, with
        ' boxes continuing from XrCheckBox19.
        Me.XrLabel33.Text = "CONDUCT VISUAL INSPECTION OF PIPING AND DISCHARGE SYSTEM:"
        Me.XrLabel34.Text = "Piping or joints that are severely corroded"
        If Not IsDBNull(dt.Rows(0)("piping1o")) Then
            If dt.Rows(0)("piping1o") = True Then
                Me.XrLabel34.Text = "Piping or joints that are severely corroded"
                Me.XrCheckBox19.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("piping1d")) Then
                If dt.Rows(0)("piping1d") = True Then
                    Me.XrLabel34.Text = "Piping or joints that are severely corroded"
                    Me.XrCheckBox20.Checked = True
                    Me.XrLabel43.Text = dt.Rows(0)("piping1exp").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("piping1d")) Then
            If dt.Rows(0)("piping1d") = True Then
                Me.XrLabel34.Text = "Piping or joints that are severely corroded"
                Me.XrCheckBox20.Checked = True
                Me.XrLabel43.Text = dt.Rows(0)("piping1exp").ToString()
            End If
        End If
        ' This wording is also split, with the instrument and failure text appended after the
        ' checks.
        Me.XrLabel35.Text = "Any external leak identifiable without the use of"
        If Not IsDBNull(dt.Rows(0)("piping2o")) Then
            If dt.Rows(0)("piping2o") = True Then
                Me.XrLabel35.Text = "Any external leak identifiable without the use of"
                Me.XrCheckBox21.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("piping2d")) Then
                If dt.Rows(0)("piping2d") = True Then
                    Me.XrLabel35.Text = "Any external leak identifiable without the use of"
                    Me.XrCheckBox22.Checked = True
                    Me.XrLabel44.Text = dt.Rows(0)("piping2exp").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("piping2d")) Then
            If dt.Rows(0)("piping2d") = True Then
                Me.XrLabel35.Text = "Any external leak identifiable without the use of"
                Me.XrCheckBox22.Checked = True
                Me.XrLabel44.Text = dt.Rows(0)("piping2exp").ToString()
            End If
        End If
        XrLabel35.Text += " instruments (Valve, seal, connection failure)"

        ' The bolts item uses boxes 23 and 24 and XrLabel45, and has no appended text.
        Me.XrLabel36.Text = "Bolts loose, missing or severely corroded"
        If Not IsDBNull(dt.Rows(0)("piping3o")) Then
            If dt.Rows(0)("piping3o") = True Then
                Me.XrLabel36.Text = "Bolts loose, missing or severely corroded"
                Me.XrCheckBox23.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("piping3d")) Then
                If dt.Rows(0)("piping3d") = True Then
                    Me.XrLabel36.Text = "Bolts loose, missing or severely corroded"
                    Me.XrCheckBox24.Checked = True
                    Me.XrLabel45.Text = dt.Rows(0)("piping3exp").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("piping3d")) Then
            If dt.Rows(0)("piping3d") = True Then
                Me.XrLabel36.Text = "Bolts loose, missing or severely corroded"
                Me.XrCheckBox24.Checked = True
                Me.XrLabel45.Text = dt.Rows(0)("piping3exp").ToString()
            End If
        End If
        ' The rubber connector wording is finished by the suffix appended after its checks. Its
        ' explanation goes to XrLabel46.
        Me.XrLabel37.Text = "Rubber hose flexible connectors with any condition"
        If Not IsDBNull(dt.Rows(0)("piping4o")) Then
            If dt.Rows(0)("piping4o") = True Then
                Me.XrLabel37.Text = "Rubber hose flexible connectors with any condition"
                Me.XrCheckBox25.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("piping4d")) Then
                If dt.Rows(0)("piping4d") = True Then
                    Me.XrLabel37.Text = "Rubber hose flexible connectors with any condition"
                    Me.XrCheckBox26.Checked = True
                    Me.XrLabel46.Text = dt.Rows(0)("piping4exp").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("piping4d")) Then
            If dt.Rows(0)("piping4d") = True Then
                Me.XrLabel37.Text = "Rubber hose flexible connectors with any condition"
                Me.XrCheckBox26.Checked = True
                Me.XrLabel46.Text = dt.Rows(0)("piping4exp").ToString()
            End If
        End If
        XrLabel37.Text += " outlined above for hose assemblies"

        ' The stainless connector item uses boxes 27 and 28 and XrLabel47, with the braid wording
        ' appended afterwards.
        Me.XrLabel38.Text = "Stainless steel flexible connectors with damaged"
        If Not IsDBNull(dt.Rows(0)("piping5o")) Then
            If dt.Rows(0)("piping5o") = True Then
                Me.XrLabel38.Text = "Stainless steel flexible connectors with damaged"
                Me.XrCheckBox27.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("piping5d")) Then
                If dt.Rows(0)("piping5d") = True Then
                    Me.XrLabel38.Text = "Stainless steel flexible connectors with damaged"
                    Me.XrCheckBox28.Checked = True
                    Me.XrLabel47.Text = dt.Rows(0)("piping5exp").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("piping5d")) Then
            If dt.Rows(0)("piping5d") = True Then
                Me.XrLabel38.Text = "Stainless steel flexible connectors with damaged"
                Me.XrCheckBox28.Checked = True
                Me.XrLabel47.Text = dt.Rows(0)("piping5exp").ToString()
            End If
        End If
        XrLabel38.Text += " reinforced braid"

        ' The manual stop valve item uses boxes 29 and 30 and XrLabel48. The "will not actuate"
        ' text is appended after its checks.
        Me.XrLabel39.Text = "Manual stop valves (ESV-Emergency Shutoff Valves)"
        If Not IsDBNull(dt.Rows(0)("piping6o")) Then
            If dt.Rows(0)("piping6o") = True Then
                Me.XrLabel39.Text = "Manual stop valves (ESV-Emergency Shutoff Valves)"
                Me.XrCheckBox29.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("piping6d")) Then
                If dt.Rows(0)("piping6d") = True Then
                    Me.XrLabel39.Text = "Manual stop valves (ESV-Emergency Shutoff Valves)"
                    Me.XrCheckBox30.Checked = True
                    Me.XrLabel48.Text = dt.Rows(0)("piping6exp").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("piping6d")) Then
            If dt.Rows(0)("piping6d") = True Then
                Me.XrLabel39.Text = "Manual stop valves (ESV-Emergency Shutoff Valves)"
                Me.XrCheckBox30.Checked = True
                Me.XrLabel48.Text = dt.Rows(0)("piping6exp").ToString()
            End If
        End If
        XrLabel39.Text += " that will not actuate"

        ' This item's wording has three parts: this first half, then two pieces appended after the
        ' checks. Its explanation goes to XrLabel49.
        Me.XrLabel40.Text = "Failure to close, or leakage through the internal"
        If Not IsDBNull(dt.Rows(0)("piping7o")) Then
            If dt.Rows(0)("piping7o") = True Then
                Me.XrLabel40.Text = "Failure to close, or leakage through the internal"
                Me.XrCheckBox31.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("piping7d")) Then
                If dt.Rows(0)("piping7d") = True Then
                    Me.XrLabel40.Text = "Failure to close, or leakage through the internal"
                    Me.XrCheckBox32.Checked = True
                    Me.XrLabel49.Text = dt.Rows(0)("piping7exp").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("piping7d")) Then
            If dt.Rows(0)("piping7d") = True Then
                Me.XrLabel40.Text = "Failure to close, or leakage through the internal"
                Me.XrCheckBox32.Checked = True
                Me.XrLabel49.Text = dt.Rows(0)("piping7exp").ToString()
            End If
        End If

        XrLabel40.Text += " self-closing stop valve. Detectable without the use"
        XrLabel40.Text += " of instruments"

        ' The last piping column pair, piping8o and piping8d, drives boxes 33 and 34, with the
        ' explanation in XrLabel50.
        Me.XrLabel41.Text = "Fusible elements missing or damaged"
        If Not IsDBNull(dt.Rows(0)("piping8o")) Then
            If dt.Rows(0)("piping8o") = True Then
                Me.XrLabel41.Text = "Fusible elements missing or damaged"
                Me.XrCheckBox33.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("piping8d")) Then
                If dt.Rows(0)("piping8d") = True Then
                    Me.XrLabel41.Text = "Fusible elements missing or damaged"
                    Me.XrCheckBox34.Checked = True
                    Me.XrLabel50.Text = dt.Rows(0)("piping8exp").ToString()

                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("piping8d")) Then
            If dt.Rows(0)("piping8d") = True Then
                Me.XrLabel41.Text = "Fusible elements missing or damaged"
                Me.XrCheckBox34.Checked = True
                Me.XrLabel50.Text = dt.Rows(0)("piping8exp").ToString()
            End If
        End If

        ' The emergency valve test sits under the piping heading but reads its own columns:
        ' evalveo, evalved and evalveexpl, with expl. It ticks boxes 35 or 36 and writes its
        ' explanation to XrLabel51.
        Me.XrLabel42.Text = "Test all emergency discharge control devices"
        If Not IsDBNull(dt.Rows(0)("evalveo")) Then
            If dt.Rows(0)("evalveo") = True Then
                Me.XrLabel42.Text = "Test all emergency discharge control devices"
                Me.XrCheckBox35.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("evalved")) Then
                If dt.Rows(0)("evalved") = True Then
                    Me.XrLabel42.Text = "Test all emergency discharge control devices"
                    Me.XrCheckBox36.Checked = True
                    Me.XrLabel51.Text = dt.Rows(0)("evalveexpl").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("evalved")) Then
            If dt.Rows(0)("evalved") = True Then
                Me.XrLabel42.Text = "Test all emergency discharge control devices"
                Me.XrCheckBox36.Checked = True
                Me.XrLabel51.Text = dt.Rows(0)("evalveexpl").ToString()
            End If
        End If
        ' Three pieces are appended after the checks to complete the test instruction.
        XrLabel42.Text += " designed to close the internal self-closing stop"
        XrLabel42.Text += " valve, to assure that all linkages to the valve"
        XrLabel42.Text += " operate as intended"

        ' The tank items read columns named tankN with the suffixes o, d and expl. Their
        ' explanations go to XrLabel57 through XrLabel60, and their boxes run from XrCheckBox37 to
        ' XrCheckBox44.
        Me.XrLabel52.Text = "OTHER CARGO TANK MAINTENANCE CHECKS:"
        Me.XrLabel53.Text = "Tank tie down bolts to chassis secured and not"
        If Not IsDBNull(dt.Rows(0)("tank1o")) Then
            If dt.Rows(0)("tank1o") = True Then
                Me.XrLabel53.Text = "Tank tie down bolts to chassis secured and not"
                Me.XrCheckBox37.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("tank1d")) Then
                If dt.Rows(0)("tank1d") = True Then
                    Me.XrLabel53.Text = "Tank tie down bolts to chassis secured and not"
                    Me.XrCheckBox38.Checked = True
                    Me.XrLabel57.Text = dt.Rows(0)("tank1expl").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("tank1d")) Then
            If dt.Rows(0)("tank1d") = True Then
                Me.XrLabel53.Text = "Tank tie down bolts to chassis secured and not"
                Me.XrCheckBox38.Checked = True
                Me.XrLabel57.Text = dt.Rows(0)("tank1expl").ToString()
            End If
        End If
        XrLabel53.Text += " rusted"
        ' The PTO item uses boxes 39 and 40 and XrLabel58, with "line" appended afterwards.
        Me.XrLabel54.Text = "While truck is shut off, lubricate the PTO drive"
        If Not IsDBNull(dt.Rows(0)("tank2o")) Then
            If dt.Rows(0)("tank2o") = True Then
                Me.XrLabel54.Text = "While truck is shut off, lubricate the PTO drive"
                Me.XrCheckBox39.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("tank2d")) Then
                If dt.Rows(0)("tank2d") = True Then
                    Me.XrLabel54.Text = "While truck is shut off, lubricate the PTO drive"
                    Me.XrCheckBox40.Checked = True
                    Me.XrLabel58.Text = dt.Rows(0)("tank2expl").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("tank2d")) Then
            If dt.Rows(0)("tank2d") = True Then
                Me.XrLabel54.Text = "While truck is shut off, lubricate the PTO drive"
                Me.XrCheckBox40.Checked = True
                Me.XrLabel58.Text = dt.Rows(0)("tank2expl").ToString()
            End If
        End If
        XrLabel54.Text += " line"
        ' The placards item uses boxes 41 and 42 and XrLabel59, and its wording ends with the
        ' appended "4 sides".
        Me.XrLabel55.Text = "Product decals and placards clean and visible on all"
        If Not IsDBNull(dt.Rows(0)("tank3o")) Then
            If dt.Rows(0)("tank3o") = True Then
                Me.XrLabel55.Text = "Product decals and placards clean and visible on all"
                Me.XrCheckBox41.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("tank3d")) Then
                If dt.Rows(0)("tank3d") = True Then
                    Me.XrLabel55.Text = "Product decals and placards clean and visible on all"
                    Me.XrCheckBox42.Checked = True
                    Me.XrLabel59.Text = dt.Rows(0)("tank3expl").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("tank3d")) Then
            If dt.Rows(0)("tank3d") = True Then
                Me.XrLabel55.Text = "Product decals and placards clean and visible on all"
                Me.XrCheckBox42.Checked = True
                Me.XrLabel59.Text = dt.Rows(0)("tank3expl").ToString()
            End If
        End If
        XrLabel55.Text += " 4 sides"
        ' This last checklist item uses boxes 43 and 44 and XrLabel60, and nothing is appended to
        ' it.
        Me.XrLabel56.Text = "Liquid and vapor lines and valves clearly marked"
        If Not IsDBNull(dt.Rows(0)("tank4o")) Then
            If dt.Rows(0)("tank4o") = True Then
                Me.XrLabel56.Text = "Liquid and vapor lines and valves clearly marked"
                Me.XrCheckBox43.Checked = True
            ElseIf Not IsDBNull(dt.Rows(0)("tank4d")) Then
                If dt.Rows(0)("tank4d") = True Then
                    Me.XrLabel56.Text = "Liquid and vapor lines and valves clearly marked"
                    Me.XrCheckBox44.Checked = True
                    Me.XrLabel60.Text = dt.Rows(0)("tank4expl").ToString()
                End If
            End If
        ElseIf Not IsDBNull(dt.Rows(0)("tank4d")) Then
            If dt.Rows(0)("tank4d") = True Then
                Me.XrLabel56.Text = "Liquid and vapor lines and valves clearly marked"
                Me.XrCheckBox44.Checked = True
                Me.XrLabel60.Text = dt.Rows(0)("tank4expl").ToString()
            End If
        End If
        ' The hose ID and assembly date come straight from the row through VB's default conversion
        ' of whatever type each column holds.
        Me.XrLabel61.Text = "Hose Assembly Identification Number: " & dt.Rows(0)("hoseidnum")
        Me.XrLabel62.Text = "Date Hose was Assembled and Tested: " & dt.Rows(0)("hosedate")
        ' These captions are fixed text; no row value fills them. The printed signer name goes
        ' into XrLabel67 further down.
        Me.XrLabel63.Text = "Name of Person Performing Inspection (Print):"
        Me.XrLabel64.Text = "Signature of Person Performing Inspection: ________________________________________"
        Me.XrLabel65.Text = "Above Defects Corrected: Yes or No"
        Me.XrLabel66.Text = "Above Defects Need Not Be corrected For Safe Operation of Vehicle: Yes or No"

        ' The signature is looked up by a fixed file name in the executable's folder. When that
        ' file is absent, the picture box is cleared instead.
        If System.IO.File.Exists(Application.StartupPath & "\Person Performing Inspectionsign.jpeg") = True Then
            Dim imagestream1 As FileStream
            ' The file is opened read-only through a stream, not by path.
            imagestream1 = New FileStream(Application.StartupPath & "\Person Performing Inspectionsign.jpeg", FileMode.Open, FileAccess.Read)
            ' Image.FromStream needs its stream kept open for the life of the image. The picture
            ' box therefore gets an independent Bitmap copy, so that the source image and the
            ' stream can both be released here.
            Using img As Image = Image.FromStream(imagestream1)
                XrPictureBox1.Image = New Bitmap(img)
            End Using
            ' The stream is disposed only after the copy has been made, because the copy is what
            ' keeps the pixels.
            imagestream1.Dispose()
        Else
            XrPictureBox1.Image = Nothing
        End If
        ' The signer name is read from the shared configuration and then cleared at once. It
        ' prints on this report only, and a later report gets an empty name unless the name is set
        ' again first.
        XrLabel67.Text = objConfiguration.Signername
        objConfiguration.Signername = ""
    End Sub
End Class
