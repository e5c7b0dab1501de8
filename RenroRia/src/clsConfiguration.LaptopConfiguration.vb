Partial Public Class clsConfiguration
    Inherits clsDAL
    Implements IDisposable

#Region "Public Function Member"

    ''' <summary>
    ''' Reads every row of the laptop configuration table into the matching fields of this class.
    ''' Each row holds a key in chrID and a text value in chrParamValue. After the loop it derives
    ''' strDailyPassword from today's date and clears boolReUseTicket. Nothing is returned and
    ''' nothing is thrown. A failed load is logged by the outer Catch and ends the method. A failure
    ''' while reading one row is logged by the per-row Catch, so later rows still load. A field
    ''' whose key is absent, or whose value is DBNull, keeps what it held before the call, except
    ''' the two print settings given defaults first.
    ''' </summary>
    Public Sub LaptopConfiguration()
        Try
            Dim i As Integer

            ' The defaults are set before the load. When the table has no printdeldoctotals or
            ' printsalesjournalgrid row, or that row's value is DBNull, these fields end as "N"
            ' and "L" instead of keeping a value from an earlier call. They are the only fields
            ' given a value before the rows are read. Their own rows, when present, overwrite
            ' these defaults later in the loop.
            strPrintDelDocTotals = "N"
            strPrintSalesJournalGrid = "L"

            ' A new DataSet is made on each call, so rows from an earlier load are never merged
            ' into this one. dsLaptopConfig is a field of the class, so the table read here stays
            ' reachable after the method ends.
            dsLaptopConfig = New DataSet
            ' Fills the table under the name tblLaptopConfig, which every lookup in the loop
            ' repeats; a different name here would make each lookup fail. strErrMsg is the class's
            ' own field, not a parameter. On failure its text is thrown to the outer Catch, which
            ' only logs it. The loop, the daily password and the boolReUseTicket reset are then
            ' all skipped and keep their earlier values.
            If (Not GetLapTopDataSet("GetLaptopConfiguration", CommandType.StoredProcedure, Nothing, dsLaptopConfig, strErrMsg, "tblLaptopConfig")) Then Throw New Exception(strErrMsg)
            ' With zero rows the loop is skipped entirely, and every field except the two print
            ' defaults keeps its previous value. The daily password after the If is still
            ' computed.
            If dsLaptopConfig.Tables("tblLaptopConfig").Rows.Count > 0 Then
                ' Each row is compared against every key in turn. A row's trimmed chrID can equal
                ' only one key literal, so a row sets at most one field. If the table holds two
                ' rows with the same key, the later row's value is the one left in the field.
                For i = 0 To dsLaptopConfig.Tables("tblLaptopConfig").Rows.Count - 1
                  ' This Try covers a single row. When a conversion throws, the remaining key
                  ' tests for that row are skipped, the Catch logs the error, and the loop moves
                  ' to the next row, so one bad value costs only its own field. The assignment
                  ' that threw never completes, so that field keeps its earlier value.
                  Try
                    ' Keys are matched as whole text after Trim removes spaces at both ends of
                    ' chrID. Inner spaces and every other character must equal the literal. A
                    ' DBNull chrID cannot be converted to text for Trim, so such a row throws here
                    ' and is logged without setting anything. As with most keys, the value is also
                    ' trimmed before it is stored.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "alnovik_prgupdat") Then
                        ' The DBNull test comes first because converting DBNull to String with
                        ' CType would throw. Skipping the assignment instead leaves
                        ' stralnovik_prgupdat unchanged rather than sending the row to the Catch.
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            stralnovik_prgupdat = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The key contains an inner space, which Trim leaves in place. The stored
                    ' chrID must hold exactly that spacing for strDevexpressReports to be set.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "DevXpress Reports") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDevexpressReports = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' strCopyright receives the trimmed text. A DBNull value leaves the text from
                    ' any earlier load in place.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Copyright") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strCopyright = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' prgupdat_fixedcertificates and prgupdat_certificates, tested further on, are
                    ' separate keys filling separate fields. Because keys are compared whole,
                    ' neither row sets the other's field.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "prgupdat_fixedcertificates") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strprgupdat_fixedcertificates = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' From here to DatabaseName, each key fills a string field named after it with
                    ' a str prefix. The field holds the value with its outer spaces removed.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "prgupdat_msds") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strprgupdat_msds = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "alnovik_psr") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            stralnovik_psr = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "alnovik_commo") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            stralnovik_commo = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "prgupdat_ETUpdater") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strprgupdat_ETUpdater = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' strDatabaseName is set only when the row exists and its value is not DBNull.
                    ' Otherwise the name from an earlier call, or the field's initial value, is
                    ' kept.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "DatabaseName") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDatabaseName = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' alnovik_send and alnovik_resend are distinct keys with distinct fields. The
                    ' key resend_save, further down, fills a third field, stralnovik_resend_save.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "alnovik_send") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            stralnovik_send = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "alnovik_resend") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            stralnovik_resend = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "alnovik_resend") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            stralnovik_resend = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The key Windows fills strC_Windows, and the key Winnt, further down, fills
                    ' strC_Winnt. Key and field names differ here, so searching the code for the
                    ' key alone will not find the field.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Windows") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strC_Windows = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "System32_Rasdial") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSystem32_Rasdial = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' Fills strprgupdat_certificates. The similarly named
                    ' prgupdat_fixedcertificates row does not affect it.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "prgupdat_certificates") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strprgupdat_certificates = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Winnt") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strC_Winnt = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The key resend_save fills stralnovik_resend_save. auto_resend_save, tested
                    ' later, is a separate key for strAutoResendSave, and its value is stored
                    ' without Trim.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "resend_save") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            stralnovik_resend_save = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The bare key alnovik fills strc_alnovik, written with a lower-case c.
                    ' Whole-key comparison keeps the longer alnovik_ keys from setting this field.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "alnovik") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strc_alnovik = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The trimmed text goes through VB's Boolean conversion. "True" and "False"
                    ' are accepted, and so are numbers: "0" gives False and any other number gives
                    ' True. Other text throws, the per-row Catch logs it, and blnShowShortcutKey
                    ' keeps its earlier value.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "ShowShortCutKey") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            blnShowShortcutKey = CType(Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)), Boolean)
                        End If
                    End If
                    ' The value is trimmed into strPyrotrans_pyrobatchcontrol. The
                    ' pyrotransconnection and pyrotranspwd keys further on fill their own fields
                    ' and do not touch this one.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Pyrotrans_pyrobatchcontrol") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPyrotrans_pyrobatchcontrol = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' From this key through Prompt_Comment, values are stored without Trim, so
                    ' spaces at the ends of the stored text stay in the field. Only the key is
                    ' trimmed for the match. Code that compares these fields with fixed text has
                    ' to allow for that padding.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "auto_resend_save") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strAutoResendSave = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' Each e_sign key fills its own strESignature field as an untrimmed string.
                    ' This method only stores the setting; it does not act on it.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "e_sign_invoice") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strESignatureInvoice = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "e_sign_vip") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strESignatureVIP = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' The key ends in a capital C after lp_piping_. It fills
                    ' strESignatureLPHosePipingCheck, whose name differs from the key.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "e_sign_lp_piping_Check") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strESignatureLPHosePipingCheck = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' Copy counts are held as strings and are not checked for being numbers. Any
                    ' text, including a blank or padded value, is stored as it comes.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "No_of_Copies_Invoice") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strNoOfCopyInvoice = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "No_of_Copies_Payment") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strNoOfCopyPayments = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' The key is spelled MeterReconcilation, and the stored chrID must use that
                    ' same spelling. The value goes untrimmed into strMeterReconcilation.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "MeterReconcilation") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strMeterReconcilation = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Print_Extra_LC_Character") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPrintExtraLCCharacter = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' Use_Invoicefor_Ticket must match with no underscore between Invoice and for.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Use_Invoicefor_Ticket") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strUseInvoiceforTicket = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' Warn_SalesTax_Mismatch fills strWarnForSalesTax; the key and the field name
                    ' differ.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Warn_SalesTax_Mismatch") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strWarnForSalesTax = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' No_of_Copies_VI fills strNoOfCopyVehicleInspection. No_of_Copies_LPHosing,
                    ' next, fills strNoOfCopyLPHosing.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "No_of_Copies_VI") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strNoOfCopyVehicleInspection = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "No_of_Copies_LPHosing") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strNoOfCopyLPHosing = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' No_of_Copies_LPTransfer fills strNoOfCopyLPPerTransfer, while
                    ' No_of_Copies_Transfers fills strNoOfCopyTransfers. The two keys are distinct
                    ' and set different fields.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "No_of_Copies_LPTransfer") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strNoOfCopyLPPerTransfer = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "No_of_Copies_Transfers") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strNoOfCopyTransfers = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "No_of_Copies_BOL") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strNoOfCopyBOL = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' No_of_Copies_SJ fills strNoOfCopySalesJournals.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "No_of_Copies_SJ") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strNoOfCopySalesJournals = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' e_sign_daily_month_check fills strEsignatureLPTrnaferDailyMomthlyCheck. The
                    ' field is spelled as shown, so every reference to it must use that spelling.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "e_sign_daily_month_check") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strEsignatureLPTrnaferDailyMomthlyCheck = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' e_sign_bill_lading fills strESignatureBillofLading, and e_sign_payment,
                    ' next, fills strESignaturePayment.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "e_sign_bill_lading") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strESignatureBillofLading = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "e_sign_payment") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strESignaturePayment = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' Generic_Options is kept as one untrimmed string; this method does not split
                    ' it into separate options.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Generic_Options") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strGenericOptions = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Default_Trans_Type") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDefaultTransType = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' The four Prompt_ keys fill strPromptBooking, strCustACStatus, strPromptTerms
                    ' and strPromptComment. Prompt_Cust_Ac_Status is the one whose field name does
                    ' not start with strPrompt.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Prompt_Booking") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPromptBooking = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Prompt_Cust_Ac_Status") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strCustACStatus = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Prompt_Terms") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPromptTerms = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' Prompt_Comment is the last key in this run whose value is stored without
                    ' Trim.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Prompt_Comment") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPromptComment = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' Trimming of values resumes here and holds for most keys to the end of the
                    ' loop. The untrimmed exceptions are noted where they occur.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "coop_name") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strCoopName = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The two address lines are separate keys, coop_adr1 and coop_adr2, each
                    ' trimmed into its own field.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "coop_adr1") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strCoopAdr1 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "coop_adr2") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strCoopAdr2 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' loc_no fills strDriverID and loc_name fills strDriverName, so these fields
                    ' are named differently from their keys.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "loc_no") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDriverID = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "loc_name") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDriverName = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' bill_date is the one key whose unreadable value is replaced inside the loop
                    ' instead of only being logged.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "bill_date") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            ' This inner Try catches an unreadable date itself, so the per-row
                            ' Catch never sees that error and the row is not simply skipped.
                            ' Convert.ToDateTime reads the text with the current culture's date
                            ' rules, so the same stored text can parse differently on machines
                            ' with different regional settings.
                            Try
                                dtBillingDate = Convert.ToDateTime(Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)))
                            Catch ex As Exception
                                ' An unparseable or blank bill_date sets dtBillingDate to the
                                ' current date and time, not to midnight. Today's date is then
                                ' passed to UpdateBillingDate.
                                dtBillingDate = Date.Now
                                ' The date is handed over as a short date string in the current
                                ' culture's format, and Call ignores any return value. If the call
                                ' throws, the exception leaves this Catch and reaches the per-row
                                ' Catch, which logs it; dtBillingDate has already been set by
                                ' then.
                                Call UpdateBillingDate(Date.Now.ToShortDateString)
                            End Try
                        End If
                    End If
                    ' odometer_reading is the only key that tests for a blank value as well as for
                    ' DBNull.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "odometer_reading") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            ' A value of only spaces is not DBNull, so it is tested after
                            ' trimming. Without this test, a blank setting would store an empty
                            ' string.
                            If Not Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) = "" Then
                                strOdometerReading = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                            Else
                                ' A blank setting becomes 0 here. A DBNull one leaves
                                ' strOdometerReading as it was.
                                strOdometerReading = 0
                            End If
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "host_type") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strHostType = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The last_ keys hold document numbers. last_ladr fills strBillOfLadingID,
                    ' last_tick fills strInvoiceID and last_deld fills strDeliveryDocID; further
                    ' down, last_tran fills strTransferID and last_rpay fills strReceiptID. Each
                    ' is kept as text, and no arithmetic is done on them here.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "last_ladr") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strBillOfLadingID = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' chemtrec_phone, pers_phone and emergphon fill three separate phone fields.
                    ' emergphon has no underscore.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "chemtrec_phone") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strChemtrecPhoneNumber = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "pers_phone") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPersPhoneNumber = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "emergphon") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strEmergencyPhoneNumber = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' emerg_phone_CT_or_Pers fills strCtOrPersPhone. Which of the phone numbers it
                    ' selects is not decided in this method.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "emerg_phone_CT_or_Pers") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strCtOrPersPhone = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "last_tick") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strInvoiceID = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "last_deld") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDeliveryDocID = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' ftaxinp fills strFuelTaxIncluded; the key and the field name differ.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "ftaxinp") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strFuelTaxIncluded = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The key contains a percent sign, which is compared as ordinary text. The
                    ' value is stored as text and is not parsed to a number.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "prepaid_sales_tax_%") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPrepaidSalesTax = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' chg_prices fills strChangePrices, and tbd_flag, next, fills
                    ' strTimeBasedDiscount.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "chg_prices") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strChangePrices = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "tbd_flag") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strTimeBasedDiscount = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' lowest_fuel_id here and highest_fuel_item further on are separate keys with
                    ' separate fields.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lowest_fuel_id") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLowestFuelID = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' allow_driver_select_terms fills strAllowTermsOnCashInvoice, a field name
                    ' that does not follow the key.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "allow_driver_select_terms") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strAllowTermsOnCashInvoice = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "force_creation_of_cash") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strForceCreationOfCash = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' price_delivery_doc fills strPriceDeliveryDocument.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "price_delivery_doc") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPriceDeliveryDocument = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "show_summit_comment_line") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strShowSummitCommentLine = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "terms_on_chg_ticket") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strTermsOnChargeTicket = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The key is spelled consolodation_switch. The stored chrID must use that
                    ' spelling for strConsolodationSwitch to be set.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "consolodation_switch") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strConsolodationSwitch = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' list_favorite_items is kept as text. GetFavoriteItemsEdit and the other
                    ' favorite item methods in this class do not read this field.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "list_favorite_items") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strListFavoriteItems = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "highest_fuel_item") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strHighestFuelItem = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' enable_prepaid_line_item and the prepaid keys after it (begin_date_for_use,
                    ' end_date_for_use, amt_use_prepaid and prepaid_terms_code) each fill their
                    ' own string field.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "enable_prepaid_line_item") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strEnablePrepaidLineItem = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The begin and end dates are kept as text and not parsed, unlike bill_date,
                    ' so an unreadable date here is stored without any error.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "begin_date_for_use") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strBeginDateForUse = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "end_date_for_use") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strEndDateForUse = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' amt_use_prepaid stays a string, and no check is made that it is a number.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "amt_use_prepaid") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strAmountUsePrepaid = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "prepaid_terms_code") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPrepaidTermsCode = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "dummy_delivery_document") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDummyDeliveryDocument = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "use_item_or_gl") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strUseItemOrGL = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' unleaded_gasohol_item and prem_gas_item fill strUnleadedGasoholItem and
                    ' strPremiumGasItem. The second key is shorter than its field name.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "unleaded_gasohol_item") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strUnleadedGasoholItem = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "prem_gas_item") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPremiumGasItem = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "comlink_interface") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strComlinkInterface = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "show_tanks_on_invoice") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strShowTanksOnInvoice = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "allow_multiple_drivers") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strAllowMultipleDrivers = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' bulk_plant_force_cash fills strBulkPlantForceCash, a setting separate from
                    ' force_creation_of_cash.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "bulk_plant_force_cash") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strBulkPlantForceCash = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' stax_state fills strSalesTaxState. sales_tax_state_used, further down, is a
                    ' different key for strSalesTaxStateUsed.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "stax_state") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSalesTaxState = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The percent sign in AR_system_%_full is part of the key text. The value goes
                    ' to strARSystemPercentFull.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "AR_system_%_full") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strARSystemPercentFull = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' cons_all_or_drivers fills strConsolodateAllOrDrivers.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "cons_all_or_drivers") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strConsolodateAllOrDrivers = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The key contains two # characters, which are compared as plain text. The
                    ' value fills strDriverConsNumAsBookNum.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "driver_consol_#_as_book_#") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDriverConsNumAsBookNum = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' credit_limit_or_6190_bal fills strCreditLimitOr6190Balance; the digits are
                    ' part of the key.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "credit_limit_or_6190_bal") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strCreditLimitOr6190Balance = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' standard_lp_item is separate from the twelve numbered lp_item keys further
                    ' on.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "standard_lp_item") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strStandardLPItem = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' use_%_liquid_fuel_also fills strUsePercentLiquidFuelAlso; the percent sign
                    ' must be stored in the key.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "use_%_liquid_fuel_also") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strUsePercentLiquidFuelAlso = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' use_minor and minor_code fill strUseMinor and strMinorCode, two separate
                    ' fields.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "use_minor") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strUseMinor = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "minor_code") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strMinorCode = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' cshd_flag fills strComputeCashDiscount and cshd_code fills
                    ' strCashDiscountGLCode. The two keys share a prefix but are compared whole.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "cshd_flag") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strComputeCashDiscount = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "cshd_code") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strCashDiscountGLCode = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' degreedays fills strUseDegreeDays.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "degreedays") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strUseDegreeDays = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' bulk_loc fills strDefaultBulkPlantLocation.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "bulk_loc") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDefaultBulkPlantLocation = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' price_level1 to price_level6 fill six numbered fields, one each. A missing
                    ' level leaves its own field unchanged without affecting the others.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "price_level1") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPriceLevel1 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "price_level2") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPriceLevel2 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "price_level3") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPriceLevel3 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "price_level4") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPriceLevel4 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "price_level5") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPriceLevel5 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "price_level6") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPriceLevel6 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' usestaxtrk fills strTrackStTaxByMinor.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "usestaxtrk") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strTrackStTaxByMinor = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' prncoopnam fills strPrintCoopName. The coop_name key went to strCoopName
                    ' earlier.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "prncoopnam") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPrintCoopName = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' last_tran and last_rpay complete the last_ document-number keys and are kept
                    ' as trimmed text.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "last_tran") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strTransferID = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "last_rpay") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strReceiptID = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The two ledger code keys fill strPayOnAcctLedgerCode and
                    ' strDiscAllowedLedgerCode.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "pay_on_acct_ledger_code") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPayOnAcctLedgerCode = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "disc_allowed_ledger_code") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDiscAllowedLedgerCode = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' def_bulk_loc_as_rec_loc fills strUseDriverDefaultBulkPlant.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "def_bulk_loc_as_rec_loc") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strUseDriverDefaultBulkPlant = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' use_consol_imp_exp fills strConsolodationConversion.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "use_consol_imp_exp") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strConsolodationConversion = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' standard_inv_or_calc_disc fills strStandardInvOrCalc.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "standard_inv_or_calc_disc") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strStandardInvOrCalc = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' print_disc_details fills strPrintDiscountDetails. print_desc_details,
                    ' spelled with an e and tested further down, fills strPrintDiscDetails. The
                    ' two keys differ by one letter and set different fields.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "print_disc_details") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPrintDiscountDetails = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "truckID") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strTruckID = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The trimmed text is assigned straight to intNumberOfMeters, so VB converts
                    ' it implicitly to the field's type. Text that does not convert throws, and
                    ' the per-row Catch leaves the field as it was.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "mtr_if_num") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            intNumberOfMeters = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' mtr_if_typ is converted the same implicit way into intMeterType, with the
                    ' same outcome on text that does not convert.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "mtr_if_typ") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            intMeterType = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "IL_SET_Number") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strILSETNumber = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' require_%_full fills strRequirePrcntFull; the percent sign is part of the
                    ' key.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "require_%_full") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strRequirePrcntFull = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' ovr_ftax and ovr_stax fill strOverFTax and strOverSTax.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "ovr_ftax") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strOverFTax = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "ovr_stax") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strOverSTax = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' chargecash has no underscore and charge_new has one; each must be stored
                    ' exactly so.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "chargecash") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strChargeCash = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "charge_new") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strChargeNew = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' bdgt_terms fills strBudgetTerms.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "bdgt_terms") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strBudgetTerms = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "ok_to_bill") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strOkToBill = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' begin_day and end_day are stored as text and are not parsed.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "begin_day") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strBeginDay = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "end_day") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strEndDay = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' fuel_item_id1 to fuel_item_id5 fill five numbered fields, one per key.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "fuel_item_id1") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strFuelItemID1 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "fuel_item_id2") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strFuelItemID2 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "fuel_item_id3") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strFuelItemID3 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "fuel_item_id4") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strFuelItemID4 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "fuel_item_id5") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strFuelItemID5 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' print_%_full_on_invoice fills strPrintPrcntFullOnInvoice.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "print_%_full_on_invoice") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPrintPrcntFullOnInvoice = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "turn_off_cust_signature") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strTurnOffCustSignature = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' special_petro_items, in the plural, is its own key with its own field. It is
                    ' separate from the twelve numbered keys that follow.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "special_petro_items") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSpecialPetroItems = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' special_petro_item1 to special_petro_item12 fill twelve numbered fields.
                    ' Because keys are compared whole, special_petro_item1 does not also match
                    ' special_petro_item10, 11 or 12.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "special_petro_item1") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSpecialPetroItem1 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "special_petro_item2") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSpecialPetroItem2 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "special_petro_item3") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSpecialPetroItem3 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "special_petro_item4") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSpecialPetroItem4 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "special_petro_item5") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSpecialPetroItem5 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "special_petro_item6") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSpecialPetroItem6 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "special_petro_item7") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSpecialPetroItem7 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "special_petro_item8") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSpecialPetroItem8 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "special_petro_item9") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSpecialPetroItem9 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "special_petro_item10") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSpecialPetroItem10 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "special_petro_item11") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSpecialPetroItem11 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "special_petro_item12") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSpecialPetroItem12 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' print_desc_details fills strPrintDiscDetails. Take care not to confuse it
                    ' with the print_disc_details key tested earlier.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "print_desc_details") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPrintDiscDetails = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "apply_terms_disc_non_fuel") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strApplyTermsDiscNonFuel = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "trans_or_line_flush") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strTransOrLineFlush = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' lp_item1 to lp_item12 fill twelve numbered fields. As with the petro items,
                    ' lp_item1 does not match lp_item10 to 12.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lp_item1") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLPItem1 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lp_item2") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLPItem2 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lp_item3") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLPItem3 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lp_item4") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLPItem4 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lp_item5") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLPItem5 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lp_item6") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLPItem6 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lp_item7") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLPItem7 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lp_item8") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLPItem8 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lp_item9") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLPItem9 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lp_item10") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLPItem10 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lp_item11") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLPItem11 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lp_item12") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLPItem12 = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "print_terms_on_invoice") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPrintTermsOnInvoice = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' print_levels_for_cust fills strPriceLevelsForCust; the key says print where
                    ' the field says Price.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "print_levels_for_cust") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPriceLevelsForCust = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' cust_num_limit and greater_less_limit fill two string fields, and neither is
                    ' checked for being a number here.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "cust_num_limit") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strCustNumLimit = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "greater_less_limit") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strGreaterLessLimit = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "show_all_or_posted") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strShowAllOrPosted = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "print_extended_price") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPrintExtendedPrice = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' current_date, start_time and finish_time are kept as text. Unlike bill_date
                    ' they are not converted, so any text is accepted.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "current_date") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strCurrentDate = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "start_time") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strStartTime = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "finish_time") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strFinishTime = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' enable_auto_split_LCMID fills strEnableAutoSplitLCMid; the field name ends
                    ' in a lower-case id.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "enable_auto_split_LCMID") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strEnableAutoSplitLCMid = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "gauge_bulk") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strGaugeBulk = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' coopname_in_ex and coopname_in_ex_used are separate keys, and so are
                    ' state_in_ex and state_in_ex_only. Each pair fills two fields.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "coopname_in_ex") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strCoopNameInEx = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "state_in_ex") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strStateInEx = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "state_in_ex_only") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strStateInExOnly = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' sales_tax_state_used fills strSalesTaxStateUsed, separate from stax_state.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "sales_tax_state_used") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSalesTaxStateUsed = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "use_tick_num_for_rec") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strUseTickNumForRec = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "inspection_done") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strInspectionDone = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "coopname_in_ex_used") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strCoopNameInExUsed = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' meter1lastused and meter2lastused fill one field per meter. No key here
                    ' covers any further meter.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "meter1lastused") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strMeter1LastUsed = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "meter2lastused") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strMeter2LastUsed = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' pyrotransconnection and pyrotranspwd fill strPyroTransConnection and
                    ' strPyroTransPassword as trimmed strings.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "pyrotransconnection") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPyroTransConnection = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "pyrotranspwd") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPyroTransPassword = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The four directory keys, remote and local for send and for receive, fill
                    ' four separate path fields. Apart from the trim, no separator is added or
                    ' removed here.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "remotesenddir") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strRemoteSendDir = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "localsenddir") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLocalSendDir = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "remoterecdir") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strRemoteRecDir = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "localrecdir") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLocalRecDir = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' versionnumber fills strVersionNumber. UpdateVersionNumber in this class
                    ' sends no value and does not set this field.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "versionnumber") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strVersionNumber = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "display_remittance") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDisplayRemittance = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' When this row is present and its value is not DBNull, it replaces the "N"
                    ' default set before the load.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "printdeldoctotals") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPrintDelDocTotals = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' In the same way, this row replaces the "L" default for
                    ' strPrintSalesJournalGrid.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "printsalesjournalgrid") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPrintSalesJournalGrid = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' The four VPN keys fill strVPNUserPwd, strVPNUserName, strUseVPN and
                    ' strVPNName as trimmed strings.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "vpn_user_pwd") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strVPNUserPwd = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "vpn_user_name") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strVPNUserName = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "use_vpn") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strUseVPN = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "vpn_name") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strVPNName = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' use_drive_mapping and the dm_ keys after it fill the drive mapping fields.
                    ' The drive letter, server, directory and user values are stored separately,
                    ' and this method does not combine them.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "use_drive_mapping") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strUseDriveMapping = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "dm_user_name") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDmUserName = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "dm_user_pwd") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDmUserPwd = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "dm_drive_letter") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDmDriveLetter = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "dm_server_ip") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDmServerIp = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "dm_directory") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDmDirectory = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "dm_eDocs") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strDmeDocs = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "auto_receive") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strAutoReceive = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' lastrouteorder fills strLastRouteOrder. last_used_route_order, further on,
                    ' is a separate key for strLastRouteSortOrder.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lastrouteorder") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLastRouteOrder = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "lasttankstoinclude") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLastTanksToInclude = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "use_status_code") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strUseStatusCode = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "show_LC_progress") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strShowLCProgress = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' use_other_invoice_type and print_credit_message fill two trimmed string
                    ' fields.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "use_other_invoice_type") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strUseOtherInvoiceType = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "print_credit_message") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPrintCreditMessage = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' set_recent_range starts a short run of keys whose values are converted away
                    ' from text or handled specially.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "set_recent_range") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            ' The raw value is assigned with no Trim and no explicit conversion,
                            ' so VB converts it implicitly to the type of intRecentCustomerRange.
                            ' Non-numeric text throws, and the per-row Catch keeps the old range.
                            ' GetRecentCustomers and UpdateRecentCustomers take the range as an
                            ' argument and do not read this field.
                            intRecentCustomerRange = dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "backup_interval") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            ' CType converts the value to Integer before it is stored in
                            ' strBackupInterval. Numeric text with a fraction is rounded to the
                            ' nearest even number on a tie, so "2.5" gives 2 and "3.5" gives 4.
                            ' Non-numeric text throws and leaves the field unchanged.
                            strBackupInterval = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), Integer)
                        End If
                    End If
                    ' last_backup_date is the only key with a fallback for DBNull.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "last_backup_date") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            ' The value is assigned to dtLastBackupDate through an implicit
                            ' conversion from text to date. Text that is not a date throws, and
                            ' the per-row Catch logs it.
                            dtLastBackupDate = dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")
                        Else
                            ' dtBillingDate holds whatever the bill_date row has set by this
                            ' point. If that row comes later in the table, or is absent, the
                            ' billing date from an earlier call or the field's initial value is
                            ' used.
                            dtLastBackupDate = dtBillingDate
                        End If
                    End If
                    ' From last_used_sales_tax to item_sort_order_flag, values are again stored
                    ' without Trim, so any padding stays in the fields.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "last_used_sales_tax") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLastUsedSalesTax = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' search_criteria_flag fills strCriteriaFlag.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "search_criteria_flag") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strCriteriaFlag = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' last_used_route_order fills strLastRouteSortOrder.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "last_used_route_order") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strLastRouteSortOrder = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "auto_display_AR") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strAutoDisplayAR = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' The three location keys, for bookings, splits and routes, fill three
                    ' untrimmed fields.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "bookings_location") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strBookingsLocation = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "splits_location") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSplitsLocation = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "routes_location") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strRoutesLocation = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "item_sort_order_flag") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strItemSortOrderFlag = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' emergency_customer_code is trimmed, unlike the untrimmed keys on either side
                    ' of it.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "emergency_customer_code") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strEmergencyCustomerCode = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' rollback_flag and rollback_version are stored untrimmed.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "rollback_flag") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strRollBackFlag = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "rollback_version") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strRollBackVersion = CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)
                        End If
                    End If
                    ' system_type is the only key parsed into an enum, eSytemType.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "system_type") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            ' Enum.Parse accepts a member name, matched case-sensitively, or a
                            ' number written as text. A number is accepted even when no member has
                            ' that value. Any other text throws, the per-row Catch logs it, and
                            ' strSystemType keeps its earlier value.
                            strSystemType = CType([Enum].Parse(GetType(eSytemType), Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))), eSytemType)
                        End If
                    End If
                    ' The key has an inner space, which must be stored exactly. The value fills
                    ' strPrinterName.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "Printer Name") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strPrinterName = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "SaveConfigSettings") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strSaveConfigSettings = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                    ' Convert.ToInt32 accepts only whole-number text: "2" gives 2, but "2.5" or a
                    ' blank value throws. The per-row Catch then leaves intNoOfDecimal as it was.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "NoOfDecimal") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            intNoOfDecimal = Convert.ToInt32(Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)))
                        End If
                    End If
                    ' NoOfDecimalTotal is converted the same way into intNoOfDecimalTotal. Because
                    ' it is matched whole, it is a separate key from NoOfDecimal.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "NoOfDecimalTotal") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            intNoOfDecimalTotal = Convert.ToInt32(Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String)))
                        End If
                    End If
                    ' MasterPassword fills strMasterPassword with the trimmed value. It is the
                    ' last key tested for each row.
                    If (Trim(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrID")) = "MasterPassword") Then
                        If Not IsDBNull(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue")) Then
                            strMasterPassword = Trim(CType(dsLaptopConfig.Tables("tblLaptopConfig").Rows(i)("chrParamValue"), String))
                        End If
                    End If
                  Catch exRow As Exception
                    ' The logged message holds the exception text, the stack trace and
                    ' FindLineNumber's result, but not the row's key. The loop then continues with
                    ' the next row.
                    Call WriteLog("ClsConfiguration: Error Message:" & exRow.Message & "Error Description :" & exRow.StackTrace & " Line No: " & FindLineNumber(exRow))
                  End Try
                Next
            End If

            ' Today's local date drives the daily password, so the result changes at local
            ' midnight and is the same for every call on the same day.
            Dim dt As DateTime = DateTime.Today
            ' These locals named Year, Month and Day hide the VB date functions of the same names
            ' inside this method.
            Dim Year, Month, Day, flgMasterPwd As Integer
            Month = CType(dt.Month, Integer)
            Day = CType(dt.Day, Integer)
            Year = CType(dt.Year, Integer)
            ' Let y be the year minus 2000. The code computes (month times day times y) Mod (month
            ' plus day plus y), multiplies the remainder by 10000, divides by the same sum and
            ' floors the result. The remainder is always less than the sum, so the result lies
            ' from 0 to 9999. For instance, a remainder of 9 with a sum of 31 gives 90000 / 31 =
            ' 2903.2, floored to 2903.
            flgMasterPwd = CType(Math.Floor((((Month * Day * (Year - 2000)) Mod (Month + Day + (Year - 2000))) * 10000) / (Month + Day + (Year - 2000))), Integer)
            ' The number becomes text without padding, so the password has one to four digits: for
            ' example 905 rather than 0905.
            strDailyPassword = flgMasterPwd.ToString.Trim
            ' This line is reached only when the load succeeded, because a load failure jumps to
            ' the outer Catch first. Row errors are caught inside the loop and do not prevent this
            ' reset.
            boolReUseTicket = False
        Catch ex As Exception
            ' Logs a failed load, or any error outside the per-row Try, and returns normally.
            ' Callers are not told that the configuration failed to load, so the fields may still
            ' hold values from an earlier call.
            Call WriteLog("ClsConfiguration: Error Message:" & ex.Message & "Error Description :" & ex.StackTrace & " Line No: " & FindLineNumber(ex))

        End Try
    End Sub

#End Region

End Class
