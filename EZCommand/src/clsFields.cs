/*
 * Reads the XML configuration files (regions, fields, ticket conditionals and ticket functions)
 * from the executable's folder, decrypting them first when clsVariablesCS.blnEncrypted is set, and
 * uses the field data to set up and drive WinForms controls. LoadFieldsFromDisk must run first: it
 * creates the DataSets every lookup queries, then fills the shared FieldLength, FieldMin, FieldMax
 * and FieldType arrays on clsVariablesCS._clsLCRComm. LoadControlFieldConfiguration then walks a
 * form's controls, giving each configured one its caption, width, maximum length, default value
 * and a Tag of the form "ID|DataType|ConfigurationType". That Tag is what later drives keystroke
 * filtering, the display of device values in UpdateFieldByID, the read-only and enabled state in
 * CheckFieldSecurity and the list returned by FindRefreshFieldIDs. Helpers convert between
 * character counts and pixel widths, and the ticket variants use a per-character table that the
 * constructor fills.
 */
using System;
using System.Data;
using System.Windows.Forms;
using System.Reflection;
using System.IO;
using System.Drawing;
using NLog;
using LCRComm;
using SystemFrameworkCS;
using C1.Win.C1List;
using SLF;


namespace EZCommand
{
    /// <summary>
    /// This class contains all of the configuration and miscellaneous functions to interact with the fields of the LCR.
    /// </summary>
    public class clsFields
	{

        #region "Variables"

        /// <summary>
        /// Each of these four file names is looked up in the directory of the executing assembly,
        /// both by LoadFieldsFromDisk when reading and by EncryptConfigurationFiles when encrypting
        /// in place.
        /// </summary>
        private const string EZ_REGION_FILE = "EZCommandWM.xml";			// Has Region and Header Descriptions
        public const string EZ_FIELD_FILE = "EZCommandFields.xml";			// Has field and control descriptions
        private const string EZ_TICKET_CONDITIONAL_FILE = "EZCommandConditionals.xml";       // Has conditional filed and control descriptions for tickets
        private const string EZ_TICKET_FUNCTION_FILE = "EZCommandFunctions.xml";       // Has function descriptions for tickets
        private const int MAX_LENGTH_NUMERIC = 8;
        private const int MAX_LENGTH_VOLUME = 10;
        private const int MAX_LENGTH_TOTALIZER = 11;
        /// <summary>
        /// Upper bound on characters per ticket line; it sizes PixelToCharMap and caps the result
        /// of CalculateNumCharFit.
        /// </summary>
        private const int MAX_TICKET_LINE_WIDTH = 35;

        /// <summary>
        /// Built by LoadFieldsFromDisk and null before that. Its "Control" table maps a control
        /// Name to a Controls_Id, "Controls" maps a Controls_Id to a Field_Id, and "Field" holds
        /// the ID, DataType, ConfigurationType, Default, MinimumLength, Min, Max, LanguageListID
        /// and DefaultCondition columns read here.
        /// </summary>
        private DataSet _dstFields;
        private DataSet _dstRegions;
        private DataSet _dstNewFlashFile;
        private DataSet _dstTicketConditionals;
        private DataSet _dstTicketFunctions;

        /// <summary>
        /// Set to true by ctlWalk_KeyDown. Nothing in this class sets it back to false; that can
        /// only happen through the CalculatePreset setter.
        /// </summary>
        private bool _blnCalculatePreset;

        /// <summary>
        /// Slot x, for x from 1 to 35, holds the pixel width of x ticket characters. Slot 0 and the
        /// last slot are never written and stay 0, so the array has 37 entries.
        /// </summary>
        public int[] PixelToCharMap = new int[MAX_TICKET_LINE_WIDTH + 2];

        #endregion
        #region "Properties"

        /// <summary>
        /// The four loaded DataSets are returned as they are, not copied. Each one is null until
        /// LoadFieldsFromDisk reads its file, and stays null if that file is missing.
        /// </summary>
        public DataSet Fields
        {
            get
            {
                return _dstFields;
            }
        }
        public DataSet Regions
        {
            get
            {
                return _dstRegions;
            }
        }

        public DataSet NewFlashFiles
        {
            get
            {
                return _dstNewFlashFile;
            }
        }

        public DataSet Conditionals
        {
            get
            {
                return _dstTicketConditionals;
            }
        }

        public DataSet Functions
        {
            get
            {
                return _dstTicketFunctions;
            }
        }

        /// <summary>
        /// This returns if there is a preset in a field which needs to calculate
        /// </summary>
        public bool CalculatePreset
        {
            get
            {
                return _blnCalculatePreset;
            }
            set
            {
                _blnCalculatePreset = value;
            }
        }

        /// <summary>
        /// Fills PixelToCharMap from the width of one Courier New 12 pt character plus 2 pixels.
        /// For example, if one character measures 10 pixels, slot 1 becomes 12, slot 3 becomes 36
        /// and slot 35 becomes 420.
        /// </summary>
        public void CalculatePixelToCharMapping()
        {
            Size MySize;
            Font MyFont = new Font("Courier New", 12f);

            try
            {
                _log.Debug("START: CalculatePixelToCharMapping");

                // Measuring "XX" and "X" and subtracting cancels the fixed padding that
                // TextRenderer adds around text, leaving the width of a single character. Size
                // subtraction works on width and height separately.
                MySize = TextRenderer.MeasureText("XX", MyFont) - TextRenderer.MeasureText("X", MyFont);

                // The loop starts at 1, so slot 0 keeps the value 0 and means zero characters.
                for (int x = 1; x <= MAX_TICKET_LINE_WIDTH; x++)
                {
                    PixelToCharMap[x] = (MySize.Width + 2) * x;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: CalculatePixelToCharMapping");
            }
        }


        #endregion
        #region Constructor/Destructor

        // This is the log file system
        private NLog.Logger _log = LogManager.GetCurrentClassLogger();

		/// <summary>
		/// Only the ticket pixel table is built here. None of the DataSets exists until
		/// LoadFieldsFromDisk is called.
		/// </summary>
		public clsFields() { 
		
			try
			{ 
				_log.Debug("START: clsFields");
                CalculatePixelToCharMapping();

			}
			catch (System.Exception ex)	
			{ 
				_log.ErrorException(ex.Message, ex);
            }
			finally
			{
				_log.Debug("END: clsFields");
			}
			
		}

		~clsFields() { }
		/// <summary>
		/// LoadFieldsFromDisk must already have created both the field and the region DataSets,
		/// because Dispose is called on them directly. The ticket DataSets are not disposed here.
		/// </summary>
		public void Dispose() { _dstFields.Dispose(); _dstRegions.Dispose(); }

        #endregion

        #region "Control/Form Routines"

        /// <summary>
        /// When the control is entered, select all the text inside it.  This is here so that
        /// it catches all controls regardless of their visibility in the configuration.
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void ctlWalk_Enter(System.Object sender, System.EventArgs e)
		{
			// LoadControlFieldConfiguration attaches this handler only to TextBox controls, which
			// is why the sender can be cast straight to TextBox.
			try
			{

				_log.Debug("START: ctlWalk_Enter");

                ((TextBox)sender).SelectAll();

            }
			catch (Exception ex)
			{
                _log.ErrorException(ex.Message, ex);
			}
			finally
			{
                _log.Debug("END: ctlWalk_Enter");
			}
		}

        /// <summary>
        /// Blocks keystrokes that do not suit the data type named in the control's Tag, and flags a
        /// pending preset calculation when certain fields are edited.
        /// </summary>
        public void ctlWalk_KeyDown(System.Object sender, System.Windows.Forms.KeyEventArgs e)
		{

			char chrKeyValue;
			Constants.DATA_TYPE intDataType = 0;
			string strType;

			try
			{
                _log.Debug("START: ctlWalk_KeyDown");

                // A control with no configuration row has a null Tag and is never filtered.
                if (((Control)sender).Tag == null) return;

				// These are plain substring tests on the whole Tag, so any ID ending in 5 or 6
				// matches. For example, the Tag "105|INTEGER|..." contains "5|" and sets the flag.
				if (((Control)sender).Tag.ToString().Contains("5|") || ((Control)sender).Tag.ToString().Contains("6|"))
				{
					_blnCalculatePreset = true;
				}

				// The type checks below are substring tests over the whole Tag, including the ID
				// and the configuration type, and the first match in the order written wins. If
				// none matches, intDataType stays at the enum's zero value.
				strType = ((Control)sender).Tag.ToString();

				if (strType.Contains("TEXT"))
				{
					intDataType = Constants.DATA_TYPE.DT_STRING;
				}
				else if (strType.Contains("INTEGER"))
				{
					intDataType = Constants.DATA_TYPE.DT_NUMERIC;
				}
				else if (strType.Contains("DATE"))
				{
					intDataType = Constants.DATA_TYPE.DT_DATE;
				}
				else if (strType.Contains("TIME"))
				{
					intDataType = Constants.DATA_TYPE.DT_TIME;
				}
				else if (strType.Contains("LONG"))
				{
					intDataType = Constants.DATA_TYPE.DT_NUMERIC;
				}
				else if (strType.Contains("VOLUME"))
				{
					intDataType = Constants.DATA_TYPE.DT_DOUBLE_NUMERIC;
				}
				else if (strType.Contains("FFLOAT"))
				{
					intDataType = Constants.DATA_TYPE.DT_DOUBLE_NUMERIC;
				}
				else if (strType.Contains("UFLOAT"))
				{
					intDataType = Constants.DATA_TYPE.DT_DOUBLE_NUMERIC;
				}
				else if (strType.Contains("SFLOAT"))
				{
					intDataType = Constants.DATA_TYPE.DT_DOUBLE_NUMERIC;
				}

				chrKeyValue = clsFunctions.ConvertKeys(e);
				// Navigation keys always pass through. Any other key is suppressed when
				// CheckValidCharacters rejects its character for the chosen data type, so it never
				// reaches the control's text.
				if (clsFunctions.CheckNavigationKeys(e) == false)
				{
					if (clsFunctions.CheckValidCharacters(chrKeyValue, intDataType) == false)
					{
						e.SuppressKeyPress = true;

					}
				}

			}

			catch (Exception ex)
			{
                _log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: ctlWalk_KeyDown");
			}

		}

		/// <summary>
		/// When the tab is selected, this function configures the controls based on the configuration files
		/// </summary>
		/// <param name="ccnWalk"></param>
		/// <remarks></remarks>
		public void LoadControlFieldConfiguration(Control.ControlCollection ccnWalk)
		{
            // Wrapper overload: it loads the language file named by
            // clsVariablesCS._strLanguageFile into a new lookup and configures the collection with
            // it. The lookup is disposed in finally, even if configuration throws.
            SLF.clsSLF clsLanguage=null;

			try
			{
				_log.Debug("START: LoadControlFieldConfigurationWrapper");

				clsLanguage = new SLF.clsSLF();
				clsLanguage.LoadLanguageFile(clsVariablesCS._strLanguageFile);

				LoadControlFieldConfiguration(ccnWalk, clsLanguage);

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
                if (clsLanguage != null)
                {
                    clsLanguage.Dispose();

                }
				_log.Debug("END: LoadControlFieldConfigurationWrapper");
			}
		}
        
		/// <summary>
		/// When the tab is selected, this function configures the controls based on the configuration files
		/// </summary>
		/// <param name="ccnWalk"></param>
		/// <remarks></remarks>
		public void LoadControlFieldConfiguration(Control.ControlCollection ccnWalk, SLF.clsSLF slfLookup)
		{
			// intLength and strItems are declared outside the loop and keep their values from one
			// control to the next.
			int intLength = 0;
			string strItems = "";

           C1Combo cmbTemp = null;
            DataRow[] drwFind = null;
			DataRow[] drwNext = null;

			try
			{
				_log.Debug("START: LoadControlFieldConfiguration");

                // Group boxes and panels, recognised by their "gbx" and "pnl" name prefixes, are
                // descended into. Every other control is matched by Name against the "Control"
                // table.
                foreach (Control ct in ccnWalk)
				{
					// Check to see if this is a control which holds other controls
                    if (ct.Name.StartsWith("gbx") || ct.Name.StartsWith("pnl"))
					{
                        // The recursion calls the one-argument overload, so each nested container
                        // loads and disposes its own language lookup instead of reusing slfLookup.
                        LoadControlFieldConfiguration(ct.Controls);
                    }
					// this is a control which needs to be set up to hold data
					else
					{

						// Find the database information about this control
                        drwFind = _dstFields.Tables["Control"].Select("Name = '" + ct.Name + "'");
                        // A control with no configuration row gets a null Tag. The key filter,
                        // CheckFieldSecurity and FindRefreshFieldIDs all skip controls with a null
                        // Tag.
                        if (drwFind.Length <= 0)
						{

                            ct.Tag = null;

                        }
						else
						{
                            // The match is on the exact runtime type name. A subclass with a
                            // different name falls through every case and is left unchanged.
                            switch (ct.GetType().Name)
							{
								// Labels and buttons only take their caption from the Text column
								// of their Control row; they get no Tag.
								case "Label":

									// Configure the control by setting up the language specific description
                                    ct.Text = drwFind[0]["Text"].ToString();
									break;

								case "TextBox":

									// Get the field information

                                    drwNext = _dstFields.Tables["Controls"].Select("Controls_Id = " + drwFind[0]["Controls_Id"].ToString());
									// This is a two-step lookup, Control to Controls to Field, and
									// it uses the first row at each step. If a step finds nothing,
									// the resulting exception is caught at the bottom and the rest
									// of the collection is not configured. The ID column may read
									// "n,m"; only the part before the first comma indexes
									// FieldLength, so BuildFieldLengthArray must already have run.
									drwNext = _dstFields.Tables["Field"].Select("Field_Id = " + drwNext[0]["Field_Id"].ToString());

									// Determine the length type of the control.  Integer and volume fields have a dynamic length based on the unit.
									// Text and other fields are always known so all lengths are pulled from a proper enum
									intLength = clsVariablesCS._clsLCRComm.FieldLength[System.Convert.ToInt32(drwNext[0]["ID"].ToString().Split(',')[0])];

                                    // Adjust the width of the textbox based on the length
                                    ct.Width = FindFieldPixelWidthByCharacterLength(ct, intLength);

                                    // Set the max length
                                    ((TextBox)ct).MaxLength = (int)clsVariablesCS._clsLCRComm.FieldLength[System.Convert.ToInt32(drwNext[0]["ID"].ToString().Split(',')[0])];

									// Save the information to the tag
                                    ct.Tag = drwNext[0]["ID"] + "|" + drwNext[0]["DataType"] + "|" + drwNext[0]["ConfigurationType"];

									// The TextBox starts with the Default column's text. Enter
									// then selects all of it, and KeyDown filters input by the
									// type stored in the Tag.
									ct.Text = drwNext[0]["Default"].ToString();
									ct.Enter += ctlWalk_Enter;
                                    ct.KeyDown += ctlWalk_KeyDown;

                                    // These are substring tests on the Tag. "|VOLUME|" needs the
                                    // whole data-type segment to be VOLUME, while "|INTEGER" and
                                    // "|LONG" match the start of that segment, so "INTEGER+..."
                                    // also counts. Matching fields are right-aligned and their
                                    // width is measured from MaxLength.
                                    if (ct.Tag.ToString().Contains("FLOAT+") || ct.Tag.ToString().Contains("FLOAT") || ct.Tag.ToString().Contains("|VOLUME|") || ct.Tag.ToString().Contains("|INTEGER") || ct.Tag.ToString().Contains("|LONG"))
									{
                                        ((TextBox)ct).TextAlign = HorizontalAlignment.Right;
                                        ct.Width = FindFieldPixelWidthByCharacterLength(ct, ((TextBox)ct).MaxLength);
                                    }
									break;

								// Date and time pickers only get the Tag here. Their value is
								// written later by UpdateFieldByID.
								case "C1DateEdit":
								case "DateTimePicker":

									// Get the field information
                                    drwNext = _dstFields.Tables["Controls"].Select("Controls_Id = " + drwFind[0]["Controls_Id"].ToString());
									drwNext = _dstFields.Tables["Field"].Select("Field_Id = " + drwNext[0]["Field_Id"].ToString());

									// Save the information to the tag
                                    ct.Tag = drwNext[0]["ID"] + "|" + drwNext[0]["DataType"] + "|" + drwNext[0]["ConfigurationType"];

									break;

								// Combo boxes get the Tag, their list items from the language
								// lookup and a default selection.
								case "C1Combo":

									// Get the field information
                                    drwNext = _dstFields.Tables["Controls"].Select("Controls_Id = " + drwFind[0]["Controls_Id"].ToString());
									drwNext = _dstFields.Tables["Field"].Select("Field_Id = " + drwNext[0]["Field_Id"].ToString());

									// Save the information to the tag
                                    ct.Tag = drwNext[0]["ID"] + "|" + drwNext[0]["DataType"] + "|" + drwNext[0]["ConfigurationType"];

									// Add the correct langauge items from the sourcecode
									cmbTemp = ((C1Combo)ct);
									// LanguageListID may hold several "|"-separated parts; only
									// the first is used as the language list number.
									_log.Info("Retrieving drop down list contents from language file for " + cmbTemp.Name + ", ID = " + Convert.ToInt32(drwNext[0]["LanguageListID"].ToString().Split('|')[0]));
									
									slfLookup.LoadComboList(ref strItems, Convert.ToInt32(drwNext[0]["LanguageListID"].ToString().Split('|')[0]));

									_log.Info("Retrieved drop down list contents from language file for " + cmbTemp.Name + "; contents = " + strItems);
									
									// An empty result leaves whatever items the combo already has.
									if (strItems != "")
									{
										cmbTemp.ClearItems();

										// For field 122, the first list entry is dropped by
										// cutting up to and including the first "|". For example,
										// "A|B|C" becomes "B|C". With no "|", IndexOf returns -1
										// and Substring(0) keeps the whole string.
										if (Convert.ToInt32(drwNext[0]["ID"]) == 122)
											strItems = strItems.Substring(strItems.IndexOf('|') + 1);											
										
										// Read and then insert each line into the combobox
										foreach (string strTemp in strItems.Split('|'))
										{

											// Inserting at ListCount appends, so items keep their
											// order in the language list.
											cmbTemp.InsertItem(strTemp, cmbTemp.ListCount);
					
										}
									}

									// Select the default item
									cmbTemp.SelectedValue = drwNext[0]["Default"].ToString();

									break;
								
								// The caption comes from the Control row in the same way as for
								// labels.
								case "Button":
																		
									// Configure the control by setting up the language specific description
                                    ct.Text = drwFind[0]["Text"].ToString();
									break;

							}
                        } // this control has information in the database

					}

				} // foreach statement

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: LoadControlFieldConfiguration");
			}

		} // function

        /// <summary>
        /// Update the field with configured type and enum.  The only special case is time 
        /// which returns decimal command tenths of seconds and then doubles it to create
        /// total seconds since midnight.
        /// </summary>
        /// <param name="intFieldID">The decimal command field number as returned by LCPGetFields</param>
        /// <param name="strValue">The string value which is stored in the LCR in each of it's control types (LABEL, TEXT, CHARACTER, LIST)</param>
        /// <returns>
        /// This function handles the error that may be returned from the LCR.  Any error will cause the text to be default and an error background for the TEXT and UFLOAT types.
        ///
        /// The only error will be "FULL", which says that there is no data in the specified field of the LCR
        ///</returns>
        public void UpdateFieldByID(Control.ControlCollection ccnWalk, clsLCPAPI.LCR_FIELDS intFieldID, string strValue)
		{
			// Writes one field value read from the device into every control mapped to that field,
			// with handling that depends on the control type.
			int intIndex = 0;
			string[] strGroup = null;
			Control[] ctlGroup = null;
			string strCode = null;

			try
			{
				_log.Debug("START: UpdateFieldByID");

				// Find ALL controls with this ID
				strGroup = FindControlNameByID(intFieldID);
				// An empty array means the field has no configuration, so there is nothing to
				// update.
				if (strGroup.Length == 0) return;

				intIndex = 0;
				// Each configured name is searched recursively through ccnWalk, and only the first
				// control found for it is updated.
				for (; intIndex < strGroup.Length; intIndex++)
				{

					ctlGroup = ccnWalk.Find(strGroup[intIndex], true);
					if (ctlGroup.Length != 0)
					{

						// Find the control and remove the ERROR if it exists - will be changed by the function if it is still an error condition
						clsVariablesCS._clsLCRComm.ClearErrorBackground(ctlGroup[0], true);
						// DoEvents processes pending window messages, such as repainting the
						// cleared background, before the value is applied. Other queued events can
						// also run at this point.
						Application.DoEvents();
						// Found an error from the LCR, so just tag the control as an error
						if (strValue.StartsWith("ERROR:"))
						{
							// The error background is set, but the type switch below still runs
							// with the error text. For a TextBox outside the special cases, the
							// "ERROR:..." string itself becomes the displayed text.
							clsVariablesCS._clsLCRComm.SetErrorBackground(ctlGroup[0]);
						}

						// As in LoadControlFieldConfiguration, the branch is chosen by exact type
						// name.
						switch (ctlGroup[0].GetType().Name)
						{
							case "TextBox":

								// A field the device reports as "NOT_USED" is shown as one dash
								// per MaxLength character. For example, MaxLength 4 gives "----".
								if (strValue == "NOT_USED")
								{
									ctlGroup[0].Text = "";
									for (int i = 0; i < ((TextBox)ctlGroup[0]).MaxLength; i++)
									{
										ctlGroup[0].Text = ctlGroup[0].Text + "-";
									}
								}
								else
								{
                                    // Work around for cLCP.PASSWORD_CHANGE_1 and cLCP.PASSWORD_CHANGE_2 not causing an ERROR since they return a field length of 0
                                    if (intFieldID == clsLCPAPI.LCR_FIELDS.PASSWORD_CHANGE_1)
									{
										// The device code is read again on every call. A code
										// starting "SR6" or "SD6" shows "N/A" for this field; any
										// other code shows the value with NUL characters trimmed
										// from both ends.
										strCode = clsVariablesCS._clsLCRComm.LCPGetField(clsLCPAPI.LCR_FIELDS.LCR_CODE);
										if (strCode.StartsWith("SR6") | strCode.StartsWith("SD6"))
										{
											ctlGroup[0].Text = "N/A";
											
										}
										else
										{
											ctlGroup[0].Text = strValue.Trim('\0');
										}
									}
									
									else if (intFieldID == clsLCPAPI.LCR_FIELDS.SERIAL_NUMBER_1)
									{
										// This is the reverse of the password case: the serial
										// number is shown only when the code starts "SR6" or
										// "SD6", and every other code shows "N/A".
										strCode = clsVariablesCS._clsLCRComm.LCPGetField(clsLCPAPI.LCR_FIELDS.LCR_CODE);
										if (!(strCode.StartsWith("SR6") | strCode.StartsWith("SD6")))
										{
											ctlGroup[0].Text = "N/A";
											
										}
										else
										{
											ctlGroup[0].Text = strValue.Trim('\0');
										}
									}
									
									else
									{
										// All other text fields are shown exactly as received, NUL
										// characters included.
										ctlGroup[0].Text = strValue;
									}
									
								}

								break;

							case "C1Combo":

								// For a combo box, "NOT_USED" selects the first list entry.
								if (strValue == "NOT_USED")
								{

									((C1Combo)ctlGroup[0]).SelectedIndex = 0;
									
								}
								else
								{
									
									// The field is taken from the control's own Tag, the number
									// before the first "|", rather than from intFieldID. In every
									// case below, the first character's code is the value.
									switch ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(ctlGroup[0].Tag.ToString().Split('|')[0]))
									{
										// The language value is stored from 1 upward, so the
										// character code 1 selects index 0.
										case clsLCPAPI.LCR_FIELDS.LANGUAGE:

											((C1Combo)ctlGroup[0]).SelectedIndex = Convert.ToByte(strValue.ToCharArray()[0]) - 1;
											break;
										// These timeouts are shown as text equal to the code plus
										// 1. For example, code 4 shows "5". The text is written
										// only when a security level is set (not -1) and differs
										// from what is shown.
										case clsLCPAPI.LCR_FIELDS.SECONDS_TO_SSMETER_TIMEOUT_1:
										case clsLCPAPI.LCR_FIELDS.SECONDS_TO_SSMETER_TIMEOUT_2:
										case clsLCPAPI.LCR_FIELDS.SECONDS_TO_SSMETER_TIMEOUT_3:
										case clsLCPAPI.LCR_FIELDS.SECONDS_TO_SSMETER_TIMEOUT_4:
										case clsLCPAPI.LCR_FIELDS.SS_METER_ACTIVE_TIMEOUT:
										case clsLCPAPI.LCR_FIELDS.SS_METER_IN_NET_OUT_OF_SERVICE:
											
											// Configured to display ERROR Text if the combobox selection is not a valid selection from the LCR
											// Display the value returned only if it is greater than the current list index
											if (clsVariablesCS._clsLCRComm.CurrentSecurity != -1 && ((Control)((C1Combo)ctlGroup[0])).Text != (Convert.ToByte(strValue.ToCharArray()[0]) + 1).ToString())
											{
												((Control)((C1Combo)ctlGroup[0])).Text = (Convert.ToByte(strValue.ToCharArray()[0]) + 1).ToString();
											}
											
											break;
											
										// Drift check shows the code itself as text, under the
										// same security and changed-text conditions as the
										// timeouts.
										case clsLCPAPI.LCR_FIELDS.DRIFT_CHECK:

											// Configured to display ERROR Text if the combobox selection is not a valid selection from the LCR
											// Display the value returned only if it is greater than the current list index
											if (clsVariablesCS._clsLCRComm.CurrentSecurity != -1 && ((Control)((C1Combo)ctlGroup[0])).Text != (Convert.ToByte(strValue.ToCharArray()[0])).ToString())
											{
												((Control)((C1Combo)ctlGroup[0])).Text = Convert.ToByte(strValue.ToCharArray()[0]).ToString();
											}
											
											break;

										// Input mode is never changed from the device value.
										case clsLCPAPI.LCR_FIELDS.SS_METER_INPUT_MODE:
											break;
											
										// The selection is first reset to the field's default
										// index. The code then selects the index equal to the
										// character code if it falls inside the list; otherwise
										// the error background is set and the default stays. For
										// example, with 3 items, code 3 is out of range.
										default:
											
											// Default to the first selection if something is returned outside the bounds of the list
											_log.Debug("UpdateFieldByID: Clearing selection for " + ctlGroup[0].Name);
											((C1Combo)ctlGroup[0]).SelectedIndex = clsVariablesCS._clsLCRComm.GetComboBoxFieldDefault((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(ctlGroup[0].Tag.ToString().Split('|')[0]));
							
											// Check the return value with what is in the list
											_log.Debug("UpdateFieldByID: Value returned from LCR " + Convert.ToByte(strValue.ToCharArray()[0]).ToString());
											if (Convert.ToByte(strValue.ToCharArray()[0]) >= 0 & Convert.ToByte(strValue.ToCharArray()[0]) < ((C1Combo)ctlGroup[0]).ListCount)
											{
												((C1Combo)ctlGroup[0]).SelectedIndex = Convert.ToByte(strValue.ToCharArray()[0]);
											}
											else
											{
												clsVariablesCS._clsLCRComm.SetErrorBackground(ctlGroup[0]);
												_log.Debug("UpdateFieldByID: Invalid selection returned for " + ctlGroup[0].Name + ". Value = " + Convert.ToByte(strValue.ToCharArray()[0]).ToString());
                                            }
											break;
									}
								}

								break;

							// A date value is written only when it is not an error, the control is
							// enabled, and the control is not a read-only C1DateEdit. A
							// DateTimePicker needs only to be enabled.
							case "C1DateEdit":
							case "DateTimePicker":
								
								if (strValue.StartsWith("ERROR") == false)
								{
									if (ctlGroup[0].Enabled && !(ctlGroup[0] is C1.Win.C1Input.C1DateEdit && ((C1.Win.C1Input.C1DateEdit)ctlGroup[0]).ReadOnly))
									{
										
										ctlGroup[0].Text = strValue.Trim('\0');
										
									}
								}

								break;
						}
					}
				}

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: UpdateFieldByID");
			}

        }

        /// <summary>
        /// This function will set the controls to enabled/disabled depending on the current security level
        /// </summary>
        /// <param name="ccnWalk"></param>
        /// <remarks></remarks>
        public void CheckFieldSecurity(Control.ControlCollection ccnWalk)
		{
			// Sets each configured control's read-only or enabled state and its back colour by
			// comparing the field's required level in FieldSecurity with CurrentSecurity. A higher
			// FieldSecurity value needs a higher current level.
			int intID = 0;
			string strTag = null;

			string strMode = null;

			try
			{
				_log.Debug("START: CheckFieldSecurity");

				foreach (Control ct in ccnWalk)
				{
                    // These two group boxes, and everything inside them, are skipped entirely.
                    if (ct.Name.Equals("gbxRegPDProdInformation") == false && ct.Name.Equals("gbxRegPDCalibInformation") == false)
					{
                        // Unlike LoadControlFieldConfiguration, this walk also descends into
                        // controls whose names start with "ucl".
                        if (ct.Name.StartsWith("gbx") || ct.Name.StartsWith("pnl") || ct.Name.StartsWith("ucl"))
						{
                            CheckFieldSecurity(ct.Controls);
						}
                        else if (ct.Name == "txtRegPDPricePreset")
						{
							(((TextBox)ct)).ReadOnly = false;
                            // The price preset starts writable and becomes read-only and grey when
                            // no security level is set (below 0) or when the device reports that a
                            // price preset is not allowed. It never reaches the Tag handling
                            // below.
                            ct.BackColor = SystemColors.Window;
							if (clsVariablesCS._clsLCRComm.CurrentSecurity < 0)
							{
								(((TextBox)ct)).ReadOnly = true;
                                ct.BackColor = SystemColors.Control;

                            }
							else if (clsVariablesCS._clsLCRComm.LCPPricePresetIsAllowed() == false)
							{
								(((TextBox)ct)).ReadOnly = true;
                                ct.BackColor = SystemColors.Control;

							}
						}
                        else
                        {
                            // These named controls follow the level of one specific field. Because
                            // they sit in the same branch, they still go on to the Tag handling
                            // below if they are tagged.
                            if (ct.Name == "txtNewNode")
                            {
                                (((TextBox)ct)).ReadOnly = clsVariablesCS._clsLCRComm.FieldSecurity[(int)(clsLCPAPI.LCR_FIELDS.DEVICE_NETWORK_NODE_ADDRESS)] > clsVariablesCS._clsLCRComm.CurrentSecurity;

                            }
                            if (ct.Name == "btnNewNode")
                            {
                                (((Button)ct)).Enabled = clsVariablesCS._clsLCRComm.FieldSecurity[(int)(clsLCPAPI.LCR_FIELDS.DEVICE_NETWORK_NODE_ADDRESS)] <= clsVariablesCS._clsLCRComm.CurrentSecurity;

                            }
                            if (ct.Name == "btnRegSSSendTemperature")
                            {
                                (((Button)ct)).Enabled = clsVariablesCS._clsLCRComm.FieldSecurity[(int)(clsLCPAPI.LCR_FIELDS.SS_MTF_TEMPERATURE)] <= clsVariablesCS._clsLCRComm.CurrentSecurity;

                            }
                            if (ct.Name == "btnRegCSSendProverQuantity")
                            {
                                (((Button)ct)).Enabled = clsVariablesCS._clsLCRComm.FieldSecurity[(int)(clsLCPAPI.LCR_FIELDS.PROVER_VOLUME)] <= clsVariablesCS._clsLCRComm.CurrentSecurity;

                            }
                            if (ct.Name == "btnRegCSSendLinearProverQuantity")
                            {
                                (((Button)ct)).Enabled = clsVariablesCS._clsLCRComm.FieldSecurity[(int)(clsLCPAPI.LCR_FIELDS.LINEAR_PROVER_VOLUME)] <= clsVariablesCS._clsLCRComm.CurrentSecurity;

                            }
                            // Only tagged controls, meaning those LoadControlFieldConfiguration
                            // found in the configuration, get the rules below.
                            if (ct.Tag != null)
                            {
                                // The ID is the text before the first "|" and then before the
                                // first ",". For example, "57,2|FFLOAT+2|x" gives 57.
                                strTag = ct.Tag.ToString();

                                // Parse the ID from the Tag
                                intID = Convert.ToInt32(strTag.Split('|')[0].Split(',')[0]);

                                // These fields are always read only
                                switch ((clsLCPAPI.LCR_FIELDS)intID)
                                {
                                    // The listed fields are made read-only, and continue skips the
                                    // type-specific rules. The cast assumes these fields are shown
                                    // only in TextBoxes; any other control throws, and the catch
                                    // ends the walk.
                                    case clsLCPAPI.LCR_FIELDS.SERIAL_NUMBER_1:
                                    case clsLCPAPI.LCR_FIELDS.SERIAL_NUMBER_2:
                                    case clsLCPAPI.LCR_FIELDS.SERIAL_NUMBER_3:
                                    case clsLCPAPI.LCR_FIELDS.SERIAL_NUMBER_4:
                                    case clsLCPAPI.LCR_FIELDS.PASSWORD_OLD_1:
                                    case clsLCPAPI.LCR_FIELDS.PASSWORD_OLD_2:
                                    case clsLCPAPI.LCR_FIELDS.PASSWORD_CHANGE_1:
                                    case clsLCPAPI.LCR_FIELDS.PASSWORD_CHANGE_2:
                                    case clsLCPAPI.LCR_FIELDS.EXTERNAL_TEMPERATURE:
                                    case clsLCPAPI.LCR_FIELDS.EXTERNAL_TEMPERATURE_RANGE_LOW:
                                    case clsLCPAPI.LCR_FIELDS.EXTERNAL_TEMPERATURE_RANGE_HIGH:
                                    case clsLCPAPI.LCR_FIELDS.EXTERNAL_PRESSURE:
                                    case clsLCPAPI.LCR_FIELDS.EXTERNAL_PRESSURE_RANGE_LOW:
                                    case clsLCPAPI.LCR_FIELDS.EXTERNAL_PRESSURE_RANGE_HIGH:
                                    case clsLCPAPI.LCR_FIELDS.EXTERNAL_BAROMETER:
                                    case clsLCPAPI.LCR_FIELDS.EXTERNAL_BAROMETER_RANGE_LOW:
                                    case clsLCPAPI.LCR_FIELDS.EXTERNAL_BAROMETER_RANGE_HIGH:
                                    case clsLCPAPI.LCR_FIELDS.BILL_FROM_ADDRESS_LINE_1:
                                    case clsLCPAPI.LCR_FIELDS.BILL_FROM_ADDRESS_LINE_2:
                                    case clsLCPAPI.LCR_FIELDS.BILL_FROM_ADDRESS_LINE_3:
                                    case clsLCPAPI.LCR_FIELDS.BILL_FROM_ADDRESS_LINE_4:
                                    case clsLCPAPI.LCR_FIELDS.LCR_CODE:
                                    case clsLCPAPI.LCR_FIELDS.FIRMWARE_VERSION:
                                    case clsLCPAPI.LCR_FIELDS.CALENDAR_MONTH:
                                    case clsLCPAPI.LCR_FIELDS.CALENDAR_DAY:
                                    case clsLCPAPI.LCR_FIELDS.CALENDAR_HOUR:
                                    case clsLCPAPI.LCR_FIELDS.CALENDAR_MINUTE:
                                    case clsLCPAPI.LCR_FIELDS.CALENDAR_SECOND:
                                    case clsLCPAPI.LCR_FIELDS.HOUR_METER_MINUTE_TENTHS:
                                    case clsLCPAPI.LCR_FIELDS.INPUT_FREQUENCY:
                                    case clsLCPAPI.LCR_FIELDS.NETWORK_1_ADDRESS:
                                    case clsLCPAPI.LCR_FIELDS.NETWORK_2_ADDRESS:
                                    case clsLCPAPI.LCR_FIELDS.NETWORK_3_ADDRESS:
                                    case clsLCPAPI.LCR_FIELDS.NETWORK_4_ADDRESS:
                                    case clsLCPAPI.LCR_FIELDS.PRESET_COUNTER:
                                    case clsLCPAPI.LCR_FIELDS.DEVICE_TYPE:
                                    case clsLCPAPI.LCR_FIELDS.BOOT_VERSION:
                                    case clsLCPAPI.LCR_FIELDS.PRODUCT_CODE:
                                        ((TextBox)ct).ReadOnly = true;
                                        continue;
                                }

                                // Outcome by type: TextBoxes get ReadOnly and a back colour, combo
                                // boxes get Enabled and an editor colour, and date controls get
                                // Enabled only.
                                switch (ct.GetType().Name)
                                {
                                    case "TextBox":

                                        // Batch presets follow their level first. If still
                                        // writable, the metering mode read from the device
                                        // decides: code 0 makes both read-only, code 9 makes only
                                        // BATCH_PRESET read-only, and any other code leaves both
                                        // writable. An empty or error reply keeps the level
                                        // result. Other fields: those in the hidden group are
                                        // always writable; the rest are read-only above the
                                        // current level or when in the not-used group.
                                        if (intID == (int)clsLCPAPI.LCR_FIELDS.BATCH_PRESET || intID == (int)clsLCPAPI.LCR_FIELDS.AUTO_BATCH_PRESET)
                                        {
                                            ((TextBox)ct).ReadOnly = clsVariablesCS._clsLCRComm.FieldSecurity[intID] > clsVariablesCS._clsLCRComm.CurrentSecurity;

                                            // If writable, the metering mode decides if the preset can be changed
                                            if (!((TextBox)ct).ReadOnly)
                                            {
                                                strMode = clsVariablesCS._clsLCRComm.LCPGetField(clsLCPAPI.LCR_FIELDS.METERING_MODE);

                                                if (strMode != "" & strMode.StartsWith("ERROR") == false)
                                                {
                                                    int intLCROperation;
                                                    if (int.TryParse(Convert.ToByte(strMode.ToCharArray()[0]).ToString(), out intLCROperation))
                                                    {
                                                        if (intLCROperation == 0)
                                                        {
                                                            ((TextBox)ct).ReadOnly = true;
                                                        }
                                                        else if (intLCROperation == 9 & intID == (int)clsLCPAPI.LCR_FIELDS.BATCH_PRESET)
                                                        {
                                                            ((TextBox)ct).ReadOnly = true;
                                                        }
                                                        else
                                                        {
                                                            ((TextBox)ct).ReadOnly = false;
                                                        }
                                                    }
                                                }
                                            }
                                        }
                                        // Fields marked as Hidden can be written
                                        else if (clsVariablesCS._clsLCRComm.FieldSecurity[intID] == (int)clsLCPAPI.SETUP_GROUP.SG_HIDDEN)
                                        {
                                            ((TextBox)ct).ReadOnly = false;
                                        }
                                        else
                                        {
                                            ((TextBox)ct).ReadOnly = (clsVariablesCS._clsLCRComm.FieldSecurity[intID] > clsVariablesCS._clsLCRComm.CurrentSecurity) || (clsVariablesCS._clsLCRComm.FieldSecurity[intID] == (int)clsLCPAPI.SETUP_GROUP.SG_NOT_USED);

                                            // Totalizer presets overwrite the result above. Above
                                            // the current level they are grey and read-only;
                                            // otherwise the device's net or gross preset
                                            // permission decides.
                                            if ((intID == (int)clsLCPAPI.LCR_FIELDS.GROSS_TOTALIZER_PRESET) || (intID == (int)clsLCPAPI.LCR_FIELDS.NET_TOTALIZER_PRESET))
                                            {
                                                ((TextBox)ct).ReadOnly = false;
                                                if (clsVariablesCS._clsLCRComm.FieldSecurity[intID] > clsVariablesCS._clsLCRComm.CurrentSecurity)
                                                {
                                                    ((TextBox)ct).BackColor = SystemColors.Control;
                                                    ((TextBox)ct).ReadOnly = true;
                                                }
                                                else
                                                {
                                                    // Net Preset Check						
                                                    if (intID == (int)clsLCPAPI.LCR_FIELDS.NET_TOTALIZER_PRESET && clsVariablesCS._clsLCRComm.LCPNetPresetIsAllowed() == false)
                                                    {
                                                        ((TextBox)ct).BackColor = SystemColors.Control;
                                                        ((TextBox)ct).ReadOnly = true;
                                                    }

                                                    // Gross Preset Check
                                                    if (intID == (int)clsLCPAPI.LCR_FIELDS.GROSS_TOTALIZER_PRESET && clsVariablesCS._clsLCRComm.LCPGrossPresetIsAllowed() == false)
                                                    {
                                                        ((TextBox)ct).BackColor = SystemColors.Control;
                                                        ((TextBox)ct).ReadOnly = true;
                                                    }
                                                }
                                            }

                                            // This code accounts for fields which never are written - you must push a button to activate the calculation.
                                            else if (clsVariablesCS._clsLCRComm.FieldSecurity[intID] == (int)clsLCPAPI.SETUP_GROUP.SG_READ_ONLY)
                                            {
                                                // These calculated values, when in the read-only
                                                // group, stay read-only at every security level
                                                // because they are only changed by a button-driven
                                                // calculation.
                                                if (intID == (int)clsLCPAPI.LCR_FIELDS.METER_FACTOR_PERCENT_CHANGE || intID == (int)clsLCPAPI.LCR_FIELDS.CALCULATED_METER_FACTOR || intID == (int)clsLCPAPI.LCR_FIELDS.PROVER_VARIATION_PERCENT || intID == (int)clsLCPAPI.LCR_FIELDS.VAPOR_PRESSURE_EQUILIBRIUM_RATIO || intID == (int)clsLCPAPI.LCR_FIELDS.MASS_CORRECTION_FACTOR || intID == (int)clsLCPAPI.LCR_FIELDS.VOLUME_CORRECTION_FACTOR)
                                                {
                                                    ((TextBox)ct).ReadOnly = true;
                                                }

                                            }
                                        }

                                        // The back colour follows the final ReadOnly state, except
                                        // that a control already in the error colour keeps it, so
                                        // error markers survive a security check.
                                        if (!(((TextBox)ct).ReadOnly))
                                        {
                                            if (((TextBox)ct).BackColor != clsVariablesCS._clsLCRComm._clrErrorColor)
                                            {
                                                ((TextBox)ct).BackColor = SystemColors.Window;
                                            }

                                        }
                                        else
                                        {
                                            if (((TextBox)ct).BackColor != clsVariablesCS._clsLCRComm._clrErrorColor)
                                            {
                                                ((TextBox)ct).BackColor = SystemColors.Control;
                                            }

                                        }
                                        break;

                                    case "C1Combo":

                                        // Combo boxes in the hidden group are always enabled and
                                        // their colour is left as it is. Otherwise they need a
                                        // sufficient level and must not be in the not-used group.
                                        if (clsVariablesCS._clsLCRComm.FieldSecurity[intID] == (int)clsLCPAPI.SETUP_GROUP.SG_HIDDEN)
                                        {
                                            ((C1.Win.C1List.C1Combo)ct).Enabled = true;
                                        }
                                        else
                                        {
                                            ((C1.Win.C1List.C1Combo)ct).Enabled = clsVariablesCS._clsLCRComm.FieldSecurity[intID] <= clsVariablesCS._clsLCRComm.CurrentSecurity && clsVariablesCS._clsLCRComm.FieldSecurity[intID] != (int)clsLCPAPI.SETUP_GROUP.SG_NOT_USED;

                                            // special case since this is always read only
                                            if (clsVariablesCS._clsLCRComm.FieldSecurity[intID] == (int)clsLCPAPI.SETUP_GROUP.SG_READ_ONLY && intID == (int)clsLCPAPI.LCR_FIELDS.RECORD_KEYPRESSES)
                                            {
                                                ((C1.Win.C1List.C1Combo)ct).Enabled = false;
                                            }

                                            // Editor colour follows Enabled unless the combo is
                                            // showing the error colour.
                                            if (((C1.Win.C1List.C1Combo)ct).Enabled)
                                            {
                                                if (((C1.Win.C1List.C1Combo)ct).EditorBackColor != clsVariablesCS._clsLCRComm._clrErrorColor)
                                                {
                                                    ((C1.Win.C1List.C1Combo)ct).EditorBackColor = SystemColors.Window;
                                                }
                                            }
                                            else
                                            {
                                                if (((C1.Win.C1List.C1Combo)ct).EditorBackColor != clsVariablesCS._clsLCRComm._clrErrorColor)
                                                {
                                                    ((C1.Win.C1List.C1Combo)ct).EditorBackColor = SystemColors.Control;
                                                }

                                            }
                                        }
                                        break;

                                    case "C1DateEdit":
                                    case "DateTimePicker":

                                        // Date controls follow the same enable rules as combo
                                        // boxes but get no colour handling.
                                        if (clsVariablesCS._clsLCRComm.FieldSecurity[intID] == (int)clsLCPAPI.SETUP_GROUP.SG_HIDDEN)
                                        {
                                            ct.Enabled = true;
                                        }
                                        else
                                        {
                                            ct.Enabled = clsVariablesCS._clsLCRComm.FieldSecurity[intID] <= clsVariablesCS._clsLCRComm.CurrentSecurity && clsVariablesCS._clsLCRComm.FieldSecurity[intID] != (int)clsLCPAPI.SETUP_GROUP.SG_NOT_USED;
                                        }
                                        break;
                                }

                            }
                        }

					}
					// this item has security to configure

				}
				// control walker

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: CheckFieldSecurity");
			}
        }

        /// <summary>
        /// This function will clear all the error texts - but not the backgrounds - for every control in the form
        /// </summary>
        /// <param name="ccnWalk"></param>
        /// <remarks></remarks>
        public void ClearFieldErrors(Control.ControlCollection ccnWalk)
		{
			try
			{
				_log.Debug("START: ClearFieldErrors");

				// Calls ClearErrorBackground with true on every control that is not a container,
				// whether or not it is tagged, descending through "gbx", "pnl" and "ucl"
				// containers.
				foreach (Control ct in ccnWalk)
				{
                    // Check to see if this is a control which holds other controls
                    if (ct.Name.StartsWith("gbx") || ct.Name.StartsWith("pnl") || ct.Name.StartsWith("ucl"))
					{
                        ClearFieldErrors(ct.Controls);
                    }
					// this is a control which needs to be set up to hold data
					else
					{
						clsVariablesCS._clsLCRComm.ClearErrorBackground(ct, true);
					}
				}

			}
			catch (Exception ex)
			{
                _log.ErrorException(ex.Message, ex);
            }
			finally
			{
                _log.Debug("END: ClearFieldErrors");
			}
        }

        #endregion


        #region "Control to Field ID Config Functions"

        /// <summary>
        /// Searches the clsField object and returns the default control conditional for the specific field.  Conditional is so that DOTS can be displayed for some data types
        /// when the unit select is un-selected.
        /// </summary>
        public string FindControlConditionalByID(string strFieldID)
		{
			DataRow[] drwFields = null;

			try
			{
				_log.Debug("START: FindControlConditionalByID");

                // Find the field
                drwFields = _dstFields.Tables["Field"].Select("ID = '" + strFieldID + "'");

                // "0" is returned both when no field row matches and, after logging, when an
                // exception occurs. The match is on the exact text of the ID column.
                if (drwFields.Length == 0) return "0";

                return drwFields[0]["DefaultCondition"].ToString();
            }
			catch (Exception ex)
			{
                _log.ErrorException(ex.Message, ex);
            }
			finally
			{
                _log.Debug("END: FindControlConditionalByID");
			}
			return "0";
		}

        /// <summary>
        /// Pixel width for a ticket field's MinimumLength, counted at the fixed ticket character
        /// width rather than in lblSize's font.
        /// </summary>
        public int FindTicketControlMinimumWidthByID(string strFieldID, Label lblSize)
        {
            int intLength = 0;
            DataRow[] drwFields = null;
            try
            {
                _log.Debug("START: FindTicketControlMinimumWidthByID");

                // Find the control
                drwFields = _dstFields.Tables["Field"].Select("ID = '" + strFieldID + "'");

                if (drwFields.Length == 0) return 0;

                // An empty MinimumLength gives 0. Otherwise the result is length times
                // PixelToCharMap[1]; for example, 10 characters at 12 pixels gives 120.
                if (drwFields[0]["MinimumLength"].ToString() != "")
                {
                    intLength = Convert.ToInt32(drwFields[0]["MinimumLength"]);
                    return FindTicketFieldPixelWidthByCharacterLength(lblSize, intLength);

                }

            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: FindTicketControlMinimumWidthByID");
            }

            return 0;
        }

        /// <summary>
        /// The same as the ticket version, except the width is measured as a run of "A"s in
        /// lblSize's own font.
        /// </summary>
        public int FindControlMinimumWidthByID(clsLCPAPI.LCR_FIELDS intFieldID, Label lblSize)
        {
            int intLength = 0;
            DataRow[] drwFields = null;
            try
            {
                _log.Debug("START: FindControlMinimumWidthByID");

                // Find the control
                drwFields = _dstFields.Tables["Field"].Select("ID = '" + ((int)intFieldID).ToString() + "'");

                if (drwFields.Length == 0) return 0;

                if (drwFields[0]["MinimumLength"].ToString() != "")
                {
                    intLength = Convert.ToInt32(drwFields[0]["MinimumLength"]);
                    return FindFieldPixelWidthByCharacterLength(lblSize, intLength);

                }

            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: FindControlMinimumWidthByID");
            }

            return 0;
        }

        /// <summary>
        /// The fields of a page's controls, which the live refresh reads (LCRComm.RefreshSet) while
        /// the page is shown.
        /// </summary>
        public clsLCPAPI.LCR_FIELDS[] FindRefreshFieldIDs(Control.ControlCollection ccnWalk)
        {
            // Tagged controls add their numeric ID. Containers are descended into only when they
            // have no Tag. Duplicates are kept in walk order, and with no try/catch a badly formed
            // Tag throws to the caller.
            System.Collections.Generic.List<clsLCPAPI.LCR_FIELDS> lstFields = new System.Collections.Generic.List<clsLCPAPI.LCR_FIELDS>();
            foreach (Control ct in ccnWalk)
            {
                if (ct.Tag != null)
                    lstFields.Add((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(ct.Tag.ToString().Split('|')[0].Split(',')[0]));
                else if (ct.Name.StartsWith("gbx") || ct.Name.StartsWith("pnl") || ct.Name.StartsWith("ucl"))
                    lstFields.AddRange(FindRefreshFieldIDs(ct.Controls));
            }
            return lstFields.ToArray();
        }

        /// <summary>
        /// Searches the clsField object for the corresponding ID
        /// </summary>
        /// <param name="intFieldID">The control ID to find</param>
        public string[] FindControlNameByID(clsLCPAPI.LCR_FIELDS intFieldID)
		{

			string[] arrStr = null;

			DataRow[] drwFields = null;
			DataRow[] drwFind = null;

			try
			{
				// Follows the chain Field by ID, then Controls by Field_Id (first row only), then
				// every Control row with that Controls_Id, and returns their names. Any missing
				// step or exception gives an empty array, never null.
				_log.Debug("START: FindControlNameByID");


				// Find the field
				drwFields = _dstFields.Tables["Field"].Select("ID = '" + ((int)intFieldID).ToString() + "'");

				if (drwFields.Length == 0) return new string[0];

				// Find ALL the controls
				drwFind = _dstFields.Tables["Controls"].Select("Field_Id = '" + drwFields[0]["Field_Id"].ToString() + "'");

				if (drwFind.Length == 0) return new string[0];

				// Find the control
				drwFind = _dstFields.Tables["Control"].Select("Controls_Id = '" + drwFind[0]["Controls_Id"].ToString() + "'");

				if (drwFind.Length == 0) return new string[0];

				arrStr = new string[drwFind.Length];
				for (int i = 0; i < drwFind.Length; i++)
				{
					arrStr[i] = drwFind[i]["Name"].ToString();
				}

				return arrStr;

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: FindControlNameByID");
			}
			return new string[0];
		}
		#endregion

		#region "Field Length Routines"

		/// <summary>
		/// Fills the shared FieldLength, FieldMin and FieldMax arrays, each indexed by the number
		/// before the first comma of a field's ID. It returns false after any exception, which
		/// leaves the arrays filled only up to the failing row.
		/// </summary>
		public bool BuildFieldLengthArray()
		{

			int intIndex = 0;
			string strType = "";

			DataTable dt = null;

			byte bytValue = 0;

			try
			{
				_log.Debug("START: BuildFieldLengthArray");

				bytValue = 0;

				dt = _dstFields.Tables["Field"];

				// Read the data
				for (intIndex = 0; intIndex < dt.Rows.Count; intIndex++)
				{
					if (dt.Rows[intIndex]["ID"] != null)
					{
						// Get the type
						strType = dt.Rows[intIndex]["DataType"].ToString();

						// Determine the length type of the control.  Integer and volume fields have a
						// dynamic length based on the unit.  Text and other fields are always known
						// so all lengths are pulled from a proper enum

						// First determine if the file holds a specific length.  User defined length
						// can override selected length
						bytValue = dt.Rows[intIndex]["MinimumLength"].ToString() == "" ? (byte)0 : Convert.ToByte(dt.Rows[intIndex]["MinimumLength"].ToString());

						// A non-zero MinimumLength overrides the type default. Otherwise, by the
						// text before any "+": TEXT 18, INTEGER 2, VOLUME 12, LONG 4, DATE and
						// TIME 9, FFLOAT, SFLOAT and UFLOAT 4, LIST 1, and any other type 0. An
						// empty MinimumLength is treated as 0.
						if (bytValue == 0)
						{

							// If the item has a number in it, the gets stripped out when selecting the character
                            switch (strType.Split('+')[0])
							{
								// The type defaults are the character lengths that
								// LoadControlFieldConfiguration later uses for a TextBox's
								// MaxLength and width. Convert.ToByte on a MinimumLength above 255
								// throws an OverflowException before this switch is reached.
								case "TEXT":
									bytValue = 18;
									break;

								case "INTEGER":
									bytValue = 2;
									break;

								case "VOLUME":
									bytValue = 12;
									break;

								case "LONG":
									bytValue = 4;
									break;

								case "DATE":
									bytValue = 9;
									break;

								case "TIME":
									bytValue = 9;
									break;

								case "FFLOAT":
									bytValue = 4;
									break;

								case "LIST":
									bytValue = 1;
									break;

								case "SFLOAT":
									bytValue = 4;
									break;

								case "UFLOAT":
									bytValue = 4;
									break;

							}

						}

						// Determine the min and max for each field
						if (dt.Rows[intIndex]["Min"].ToString() != "")
						{
							// An explicit Min column wins. Otherwise numeric types get a default
							// bound, and TEXT, DATE, TIME and LIST set nothing, so their slot
							// keeps any earlier value.
							clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(dt.Rows[intIndex]["ID"].ToString().Split(',')[0])] = Convert.ToDouble(dt.Rows[intIndex]["Min"]);
							
						}
						else
						{
                            switch (strType.Split('+')[0])
							{
								case "INTEGER":
									clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(dt.Rows[intIndex]["ID"].ToString().Split(',')[0])] = -32768;
									break;

								case "LONG":
									clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(dt.Rows[intIndex]["ID"].ToString().Split(',')[0])] = -2147483648;
									break;

								case "VOLUME":
								case "FFLOAT":
								case "SFLOAT":
									clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(dt.Rows[intIndex]["ID"].ToString().Split(',')[0])] = -214748364.8;
									break;

								case "UFLOAT":
									clsVariablesCS._clsLCRComm.FieldMin[Convert.ToInt32(dt.Rows[intIndex]["ID"].ToString().Split(',')[0])] = 0;
									break;
									
							}

						}

						// Max works like Min. For example, a UFLOAT with an empty Max gets
						// 4294967295, and an INTEGER gets 32768.
						if (dt.Rows[intIndex]["Max"].ToString() != "")
						{
							clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(dt.Rows[intIndex]["ID"].ToString().Split(',')[0])] = Convert.ToDouble(dt.Rows[intIndex]["Max"]);
							
						}
						else
						{
                            switch (strType.Split('+')[0])
							{
								case "INTEGER":
									clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(dt.Rows[intIndex]["ID"].ToString().Split(',')[0])] = 32768;
									break;

								case "LONG":
									clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(dt.Rows[intIndex]["ID"].ToString().Split(',')[0])] = 2147483647;
									break;

								case "VOLUME":
								case "FFLOAT":
								case "SFLOAT":
									clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(dt.Rows[intIndex]["ID"].ToString().Split(',')[0])] = 214748364.7;
									break;

								case "UFLOAT":
									clsVariablesCS._clsLCRComm.FieldMax[Convert.ToInt32(dt.Rows[intIndex]["ID"].ToString().Split(',')[0])] = 4294967295;
									break;
	
							}

						}

						// See if the configuration file has a description for the id, otherwise the control will be the default language control and may have the wrong length
						FindControlNameByID((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(dt.Rows[intIndex]["ID"].ToString().Split(',')[0]));

						// Save it to the array - only grab the number which is in the first location in the ID array (FFLOAT(3,2))
						clsVariablesCS._clsLCRComm.FieldLength[Convert.ToInt32(dt.Rows[intIndex]["ID"].ToString().Split(',')[0])] = bytValue;
						
					}

				}

				// true means every Field row was processed without an exception.
				return true;

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);

			}

			finally
			{
				_log.Debug("END: BuildFieldLengthArray");
				dt = null;

			}

			return false;

		}

		/// <summary>
		/// Loads all four configuration files into fresh DataSets and derives the field arrays from
		/// the field file.
		/// </summary>
		public bool LoadFieldsFromDisk()
		{

			int intIndex = 0;
			string strFilePath = "";
			string strType = "";

			DataTable dt = null;

			StringReader srdString = null;
			SystemFrameworkCS.clsSecurity clsDecrypt = null;

			byte bytValue = 0;

			try
			{
				_log.Debug("START: LoadFieldsFromDisk");

				clsDecrypt = new SystemFrameworkCS.clsSecurity();

				// Every file path is built from the assembly's own directory, not the working
				// directory.
				strFilePath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location);

				// load the configuration xml file, grab all the information and store in memory

				// Region File Section
                if (File.Exists(strFilePath + "\\" + EZ_REGION_FILE))
                {

					_dstRegions = new DataSet();

					// In encrypted mode, the file is decrypted into a StringReader and read from
					// there. A failed decryption shows a message and returns false at once, so any
					// later file is not loaded.
					if (clsVariablesCS.blnEncrypted)
					{
						if (clsDecrypt.DecryptFile(strFilePath + "\\" + EZ_REGION_FILE, ref srdString) == false)
						{
							MessageBox.Show("Region configuration could not be decrypted.", "EZCommand");
							return false;
						}

						_dstRegions.ReadXml(srdString);
					}
					else
					{
						_dstRegions.ReadXml(strFilePath + "\\" + EZ_REGION_FILE);
					}

				}
				else
				{
					// A missing file is logged and reported, but loading carries on, and the
					// DataSet is left as it was, null on the first load.
					_log.Error("Region configuration file does not exist.");
					MessageBox.Show("Region configuration file does not exist.", "EZCommand");
				}

                // Field Section
                if (File.Exists(strFilePath + "\\" + EZ_FIELD_FILE))
                {

                    _dstFields = new DataSet();

                    if (clsVariablesCS.blnEncrypted)
                    {
                        if (clsDecrypt.DecryptFile(strFilePath + "\\" + EZ_FIELD_FILE, ref srdString) == false)
                        {
                            MessageBox.Show("Field configuration could not be decrypted.", "EZCommand");
                            return false;
                        }

                        _dstFields.ReadXml(srdString);
                    }
                    else
                    {
                        _dstFields.ReadXml(strFilePath + "\\" + EZ_FIELD_FILE);
                    }

                    // The lengths and bounds must be rebuilt from the freshly read field file
                    // before any call to LoadControlFieldConfiguration reads FieldLength.
                    BuildFieldLengthArray();

                    // Save the field types
                    strType = "";
                    bytValue = 0;

                    // Type codes stored in FieldType: TEXT 0, INTEGER 1, DATE 2, TIME 3, LONG 4,
                    // VOLUME 5, FFLOAT 6, LIST 50, SFLOAT 90 plus n and UFLOAT 80 plus n, where n
                    // is the number after "+". For example, "UFLOAT+2" gives 82. A float type with
                    // no "+n" throws, and the method returns false.
                    dt = _dstFields.Tables["Field"];

                    // Read the data
                    for (intIndex = 0; intIndex < dt.Rows.Count; intIndex++)
                    {
                        if (dt.Rows[intIndex]["ID"] != null)
                        {
                            // Get the type
                            strType = dt.Rows[intIndex]["DataType"].ToString();

                            // If the item has a number in it, the gets stripped out when selecting the character
                            switch (strType.Split('+')[0])
                            {
                                case "TEXT":
                                    bytValue = 0;
                                    break;

                                case "INTEGER":
                                    bytValue = 1;
                                    break;

                                case "VOLUME":
                                    bytValue = 5;
                                    break;

                                case "LONG":
                                    bytValue = 4;
                                    break;

                                case "DATE":
                                    bytValue = 2;
                                    break;

                                case "TIME":
                                    bytValue = 3;
                                    break;

                                case "FFLOAT":
                                    bytValue = 6;
                                    break;

                                case "LIST":
                                    bytValue = 50;
                                    break;

                                case "SFLOAT":
                                    bytValue = 90;
                                    bytValue = (byte)(bytValue + Convert.ToByte(strType.Split('+')[1]));
                                    break;

                                case "UFLOAT":
                                    bytValue = 80;
                                    bytValue = (byte)(bytValue + Convert.ToByte(strType.Split('+')[1]));
                                    break;
                            }

                            // Save it to the array
                            clsVariablesCS._clsLCRComm.FieldType[Convert.ToInt32(dt.Rows[intIndex]["ID"].ToString().Split(',')[0])] = bytValue;

                        }

                    }

                }
                else
                {
                    _log.Error("Field configuration file does not exist.");
                    MessageBox.Show("Field configuration file does not exist.", "EZCommand");
                }

                // Ticket Conditional Section
                if (File.Exists(strFilePath + "\\" + EZ_TICKET_CONDITIONAL_FILE))
                {

                    _dstTicketConditionals = new DataSet();

                    if (clsVariablesCS.blnEncrypted)
                    {
                        if (clsDecrypt.DecryptFile(strFilePath + "\\" + EZ_TICKET_CONDITIONAL_FILE, ref srdString) == false)
                        {
                            MessageBox.Show("Ticket Conditional configuration could not be decrypted.", "EZCommand");
                            return false;
                        }

                        _dstTicketConditionals.ReadXml(srdString);
                    }
                    else
                    {
                        _dstTicketConditionals.ReadXml(strFilePath + "\\" + EZ_TICKET_CONDITIONAL_FILE);
                    }

                }
                else
                {
                    _log.Error("Ticket conditional configuration file does not exist.");
                    MessageBox.Show("Ticket conditional configuration file does not exist.", "EZCommand");
                }

                // Ticket Function Section
                if (File.Exists(strFilePath + "\\" + EZ_TICKET_FUNCTION_FILE))
                {

                    _dstTicketFunctions = new DataSet();

                    if (clsVariablesCS.blnEncrypted)
                    {
                        if (clsDecrypt.DecryptFile(strFilePath + "\\" + EZ_TICKET_FUNCTION_FILE, ref srdString) == false)
                        {
                            MessageBox.Show("Ticket Function configuration could not be decrypted.", "EZCommand");
                            return false;
                        }

                        _dstTicketFunctions.ReadXml(srdString);
                    }
                    else
                    {
                        _dstTicketFunctions.ReadXml(strFilePath + "\\" + EZ_TICKET_FUNCTION_FILE);
                    }

                }
                else
                {
                    _log.Error("Ticket function configuration file does not exist.");
                    MessageBox.Show("Ticket function file does not exist.", "EZCommand");
                }

				// true is returned even if some files were missing; only decryption failures and
				// exceptions give false.
				return true;

			}
			catch (Exception ex)
			{
                _log.ErrorException(ex.Message, ex);

			}

			finally
			{
				_log.Debug("END: LoadFieldsFromDisk");
			}

			return false;
		}

		/// <summary>
		/// For each existing file, writes an encrypted copy named "Encrypted_" plus the name,
		/// deletes the original and moves the copy into its place. A failed encryption returns
		/// false at once, leaving any files already done in encrypted form.
		/// </summary>
		public bool EncryptConfigurationFiles()
		{

			string strFilePath = "";

			SystemFrameworkCS.clsSecurity clsDecrypt = null;

			try
			{
				_log.Debug("START: EncryptConfigurationFiles");

				clsDecrypt = new SystemFrameworkCS.clsSecurity();
				strFilePath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location);

				// load the configuration xml file, grab all the information and store in memory
				if (File.Exists(strFilePath + "\\" + EZ_REGION_FILE))
				{

					// The plain file is deleted only after the encrypted copy has been written
					// successfully.
					if (clsDecrypt.EncryptFile(strFilePath + "\\" + EZ_REGION_FILE, strFilePath + "\\Encrypted_" + EZ_REGION_FILE) == false)
					{
						return false;
					}

					File.Delete(strFilePath + "\\" + EZ_REGION_FILE);
					File.Move(strFilePath + "\\Encrypted_" + EZ_REGION_FILE, strFilePath + "\\" + EZ_REGION_FILE);


				}
				else
				{
					_log.Error("Region configuration file does not exist.");
					MessageBox.Show("Region configuration file does not exist.", "EZCommand");
				}

				if (File.Exists(strFilePath + "\\" + EZ_FIELD_FILE))
				{

					if (clsDecrypt.EncryptFile(strFilePath + "\\" + EZ_FIELD_FILE, strFilePath + "\\Encrypted_" + EZ_FIELD_FILE) == false)
					{
						return false;
					}

					File.Delete(strFilePath + "\\" + EZ_FIELD_FILE);
					File.Move(strFilePath + "\\Encrypted_" + EZ_FIELD_FILE, strFilePath + "\\" + EZ_FIELD_FILE);


				}
				else
				{
					_log.Error("Field configuration file does not exist.");
					MessageBox.Show("Field configuration file does not exist.", "EZCommand");
				}
								
				// Conditional
                if (File.Exists(strFilePath + "\\" + EZ_TICKET_CONDITIONAL_FILE))
				{

                    if (clsDecrypt.EncryptFile(strFilePath + "\\" + EZ_TICKET_CONDITIONAL_FILE, strFilePath + "\\Encrypted_" + EZ_TICKET_CONDITIONAL_FILE) == false)
					{
						return false;
					}

					File.Delete(strFilePath + "\\" + EZ_TICKET_CONDITIONAL_FILE);
					File.Move(strFilePath + "\\Encrypted_" + EZ_TICKET_CONDITIONAL_FILE, strFilePath + "\\" + EZ_TICKET_CONDITIONAL_FILE);
					
					
				}
				else
				{
					_log.Error("Ticket conditional configuration file does not exist.");
					MessageBox.Show("Ticket conditional configuration file does not exist.", "EZCommand");
				}

				// Functions
				if (File.Exists(strFilePath + "\\" + EZ_TICKET_FUNCTION_FILE))
				{

					if (clsDecrypt.EncryptFile(strFilePath + "\\" + EZ_TICKET_FUNCTION_FILE, strFilePath + "\\Encrypted_" + EZ_TICKET_FUNCTION_FILE) == false)
					{
						return false;
					}

					File.Delete(strFilePath + "\\" + EZ_TICKET_FUNCTION_FILE);
					File.Move(strFilePath + "\\Encrypted_" + EZ_TICKET_FUNCTION_FILE, strFilePath + "\\" + EZ_TICKET_FUNCTION_FILE);


				}
				else
				{
					_log.Error("Ticket function configuration file does not exist.");
					MessageBox.Show("Ticket function file does not exist.", "EZCommand");
				}
				
				return true;

			}
			catch (Exception ex)
			{
                _log.ErrorException(ex.Message, ex);
			}

			finally
			{
				_log.Debug("END: EncryptConfigurationFiles");
			}

			return false;
		}

		/// <summary>
		/// Measures a run of intLength "A" characters in the control's font. The result includes
		/// TextRenderer's padding, so it is a little wider than the characters alone.
		/// </summary>
		public int FindFieldPixelWidthByCharacterLength(Control ctlFindWidth, int intLength)
		{
			int intWidth = 0;
			int intIndex = 0;
			string strTestString = "";
			try
			{
				_log.Debug("START: FindFieldPixelWidthByCharacterLength");

				strTestString = "";
				for (intIndex = 0; intIndex < intLength; intIndex++)
				{
					strTestString += "A";
				}

				intWidth = TextRenderer.MeasureText(strTestString, ctlFindWidth.Font).Width;

				return intWidth;

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: FindFieldPixelWidthByCharacterLength");
			}
			
			return 0;
		}

		/// <summary>
		/// Returns how many characters of a 35-digit test string fit on one line of the control's
		/// client area, so the result is at most 35. A zero-width control returns 0.
		/// </summary>
		public int FindFieldCharacterLengthByPixelWidth(Control ctlFindWidth)
		{
			int intWidth = 0;
			int intHeight = 0;
			string strTestString = "12345678901234567890123456789012345";

            StringFormat span_lang = null;
            Font fntFont = null;
            Rectangle rctRectangle;
            Graphics Monitor = null;

			try
			{
				_log.Debug("START: FindFieldCharacterLengthByPixelWidth");

				if (ctlFindWidth.Width == 0) return 0;

				fntFont = ctlFindWidth.Font;
				// The width is raised by 5 only long enough to capture a slightly larger client
				// rectangle, then put back.
				ctlFindWidth.Width += 5;

				rctRectangle = ctlFindWidth.ClientRectangle;

				ctlFindWidth.Width -= 5;

				Monitor = ctlFindWidth.CreateGraphics();

				span_lang = new StringFormat(StringFormatFlags.NoWrap);

				span_lang.LineAlignment = StringAlignment.Center;
				span_lang.Alignment = StringAlignment.Near;
				span_lang.Trimming = StringTrimming.EllipsisCharacter;

				// This MeasureString overload returns the number of characters that fit and the
				// number of lines filled, so intWidth holds a character count, not pixels. NoWrap
				// keeps the test to one line.
				Monitor.MeasureString(strTestString, fntFont, rctRectangle.Size, span_lang, out intWidth, out intHeight);

				return intWidth;

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: FindFieldCharacterLengthByPixelWidth");
			}

			// Could not find it
			return 0;
		}

        public int FindTicketFieldPixelWidthByCharacterLength(Control ctlFindWidth, int intLength)
        {
            try
            {
                _log.Debug("START: FindTicketFieldPixelWidthByCharacterLength");

                // Since PixelToCharMap[x] equals PixelToCharMap[1] times x, this agrees with the
                // table for 1 to 35 and extends it to longer lengths. For example, 5 characters at
                // 12 pixels gives 60.
                return PixelToCharMap[1] * intLength;

            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: FindTicketFieldPixelWidthByCharacterLength");
            }

            return 0;
        }

        public int FindTicketFieldCharacterLengthByPixelWidth(Control ctlFindWidth)
        {

            try
            {
                _log.Debug("START: FindTicketFieldCharacterLengthByPixelWidth");

                // A zero width short-circuits to 0 before the table search.
                if (ctlFindWidth.Width == 0) return 0;

                return CalculateNumCharFit(ctlFindWidth);

            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: FindTicketFieldCharacterLengthByPixelWidth");
            }

            return 0;

        }


        /// <summary>
        /// Finds the first table slot whose pixel width is more than the control's width and
        /// returns one less than that slot. For example, with 12 pixels per character, a width of
        /// 30 stops at slot 3 (36 pixels) and returns 2.
        /// </summary>
        public int CalculateNumCharFit(Control theControl)
        {
            int index = 1;
            int target = 0;
            try
            {
                _log.Debug("START: CalculateNumCharFit");

                for (index = 1; index <= MAX_TICKET_LINE_WIDTH; index++)
                {
                    if (theControl.Width < PixelToCharMap[index])
                    {
                        // If the control is narrower than a single character, the loop breaks at
                        // slot 1 and the result is 0.
                        target = index - 1;
                        break;
                    }
                }

                // When no slot exceeds the width, the loop ends with index at 36, and a width at
                // least as large as the slot-35 width returns the full 35. For example, 500 pixels
                // against 420 gives 35.
                if (index > MAX_TICKET_LINE_WIDTH && theControl.Width >= PixelToCharMap[MAX_TICKET_LINE_WIDTH])
                {
                    target = MAX_TICKET_LINE_WIDTH;
                }


            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: CalculateNumCharFit");
            }

            return target;


        }
        #endregion
    }
}
