using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using C1.Win.C1List;

namespace LCRComm
{
    public partial class LCRComm
    {
        //*************************************
        // Method: PtrToStringCodePage()
        //*************************************
        // Reads native bytes one character per byte in code page 1252, the ANSI code page the
        // byte conversions (ByteToInt16String and the rest) turn back into bytes. Mono's
        // Marshal.PtrToStringAnsi decodes UTF-8 instead, which breaks every byte above 0x7F.
        private static string PtrToStringCodePage(IntPtr iprData, int intLength)
        {
            byte[] bytData = new byte[intLength];
            Marshal.Copy(iprData, bytData, 0, intLength);
            return System.Text.Encoding.GetEncoding(1252).GetString(bytData);
        }

        private static string PtrToStringCodePage(IntPtr iprData)
        {
            int intLength = 0;
            while (Marshal.ReadByte(iprData, intLength) != 0)
            {
                intLength++;
            }
            return PtrToStringCodePage(iprData, intLength);
        }

        #region Cross Thread Aware Version with Logic - the read walk behind RetrieveDataFromLCR
        //*************************************
        // Method: RetrieveDataFromLCR()
        //*************************************
        // Fills every tagged control from the LCR, the reverse of WriteDataToLCR. intErrors counts
        // the fields that came back with an error; blnNested is set on the recursive calls into
        // gbx*/pnl* containers.
        public LCR_READ_STATUS RetrieveDataFromLCR(Control.ControlCollection ccnControls, ref int intErrors, bool blnNested)
        {
            int intTAG = 0;
            string strValue = "";

            lock(this) // Prevent race condition with refresh thread
            {
               try {
                  _log.Debug("START: RetrieveDataFromLCR");
                   if ( _blnConnected == false)
                   {
                       return LCR_READ_STATUS.LR_FAIL;
                   } // End if ( _blnConnected == false)

                    foreach (Control ctlWalk in ccnControls)
                    {
                        ClearErrorBackground(ctlWalk, true);

                        if ((ctlWalk.Name.StartsWith("gbx")) || (ctlWalk.Name.StartsWith("pnl")))
                        {
                            if (RetrieveDataFromLCR(ctlWalk.Controls, ref intErrors, true) == LCR_READ_STATUS.LR_FAIL)
                            {
                                return LCR_READ_STATUS.LR_FAIL;
                            }
                            continue;
                        } // End if ((ctlWalk.Name.StartsWith("gbx")) || (ctlWalk.Name.StartsWith("pnl")))

                        if (ctlWalk.Tag == null)
                        {
                            continue;
                        }
                        if (IsConnected == false)
                        {
                            return LCR_READ_STATUS.LR_FAIL;
                        }

                        string strTAG = ctlWalk.Tag.ToString().Split('|')[0];
                        intTAG = Int32.Parse(strTAG.Split(',')[0]);

                        // Header line: the line part of the tag selects the line (field 29)
                        // first, as WriteDataToLCR does.
                        if ( intTAG == (int)clsLCPAPI.LCR_FIELDS.HEADER )
                        {
                            if ( LCPSetField((clsLCPAPI.LCR_FIELDS)29, strTAG.Split(',')[1]) == false )
                            {
                                return LCR_READ_STATUS.LR_FAIL;
                            }
                        }

                        strValue = LCPGetField((clsLCPAPI.LCR_FIELDS)intTAG);
                        if (strValue.StartsWith("ERROR"))
                        {
                            intErrors++;
                            SetErrorBackground(ctlWalk);
                            if (ctlWalk.GetType().Name == "TextBox")
                            {
                                ctlWalk.Text = strValue;
                            }
                            continue;
                        }

                        switch (ctlWalk.GetType().Name)
                        {
                            case "TextBox":
                            {
                                // "--" marks a field this LCR does not use; WriteDataToLCR skips it.
                                ctlWalk.Text = (strValue == "NOT_USED") ? "--" : strValue;
                                break;
                            }
                            case "C1Combo":
                            {
                                C1Combo cboWalk = (C1Combo)ctlWalk;
                                if (strValue == "NOT_USED" || strValue == "")
                                {
                                    cboWalk.Text = "";
                                    break;
                                }
                                int intValue = (intTAG == (int)clsLCPAPI.LCR_FIELDS.LCRF_POSTaxType) ?
                                    Convert.ToInt32(strValue) : Convert.ToInt32(strValue.ToCharArray()[0]);
                                if ((intTAG == (int)clsLCPAPI.LCR_FIELDS.LCRF_POSCashDiscountNumber) ||
                                    (intTAG == (int)clsLCPAPI.LCR_FIELDS.LCRF_POSVolumeDiscountNumber))
                                {
                                    cboWalk.Text = intValue.ToString();
                                    break;
                                }
                                if (intTAG == (int)clsLCPAPI.LCR_FIELDS.LCRF_POSTaxType)
                                {
                                    // 0 to 2 are the list's types; a tax on tax mask shows as its last item
                                    intValue = Math.Min(intValue, 3);
                                }
                                else if ((intTAG == (int)clsLCPAPI.LCR_FIELDS.LCRF_POSCashDiscountApply) && HideLCR600Fields && (intValue > 3))
                                {
                                    intValue--;
                                }
                                cboWalk.SelectedIndex = (intValue < cboWalk.ListCount) ? intValue : -1;
                                break;
                            }
                            case "C1DateEdit":
                            case "DateTimePicker":
                            {
                                ctlWalk.Text = strValue;
                                break;
                            }
                        } // End switch (ctlWalk.GetType().Name)

                        FieldChanged[intTAG] = 0;
                    } // End foreach (Control ctlWalk in ccnControls)

                    if (intErrors > 0)
                    {
                        return LCR_READ_STATUS.LR_SUCCEED_WITH_ERRORS;
                    }
                    return LCR_READ_STATUS.LR_SUCCEED;
               }
               catch (Exception ex)
               {
                  _log.ErrorException(ex.Message, ex);
               } // End of try:catch block
               finally {
                  _log.Debug("END: RetrieveDataFromLCR");
               }
               return LCR_READ_STATUS.LR_FAIL;
            } // lock(this)
        } // End of method RetrieveDataFromLCR ()
        #endregion
    }
}
