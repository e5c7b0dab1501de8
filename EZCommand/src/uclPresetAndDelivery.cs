/*
 * Edits one product's preset and delivery fields, either on the device reached through
 * clsVariablesCS._clsLCRComm or, with no device connected, in the configuration held by
 * clsVariables._clsConfiguration. A parent calls Activate, which wires field events once, sets
 * which controls show and which presets are editable, and then loads values through
 * RetrieveDataFromLCR or PopulateFieldData. Opening the product combo rebuilds its rows, and
 * choosing a product reloads the fields. Leaving a preset box recalculates the other presets and
 * writes them to the device. Results reach the parent only through the UpdateStatus,
 * CommunicationFailed and ConfigurationClear events.
 */
namespace EZCommand
{
    using System;
    using System.ComponentModel;
    using System.Drawing;
    using System.Data;
    using System.Text;
    using System.Windows.Forms;
    using NLog;
    using SystemFrameworkCS;
    using C1.Win.C1List;

	/// <summary>User control class for EZCommand2000 application, Present and Delivery tab (REGULAR)
	/// 
	/// The uclPresetAndDelivery class provides User Control notification of various events (such as status messages) via the 
	/// UpdateStatus event. 
	/// 
	/// External modules need only catch the UpdateStatus event to receive notifications of user control events. 
	///
	/// The rest of the functions in this class are called as needed by some other module. 
	/// </summary>
	public class uclPresetAndDelivery : UserControl, ifcUserControl
    {
        #region Private data
        /// <summary>
        /// Once the first Activate call has run, the KeyDown hookup on txtRegPDPricePreset is also
        /// skipped, so later Activate calls never attach that handler a second time.
        /// </summary>
        private bool _blnVisited;							///< Visited flag - used to prevent multiple loading of global variables (determines whether we call _clsConfiguration.FieldEventSetup)
        /// <summary>
        /// True only while RetrieveDataFromLCR runs, because its finally block resets it.
        /// cboRegPDProduct_SelChange reads it so that a selection change raised during a read
        /// neither clears the fields nor starts a second read.
        /// </summary>
        private bool _blnRetrievingData;					///< Retrieving data from LCR flag
		/// <summary>
		/// Set around each assignment to cboRegPDProduct.Text made in code and around
		/// PopulateFieldData. While it is true, cboRegPDProduct_SelChange returns at once, so
		/// filling fields in code does not trigger another product change and reload.
		/// </summary>
		private bool _blnDoNotReload;
		#endregion
		#region Public events
		/// <summary>Status event declaration</summary>
		public event dlgStatus UpdateStatus;
		/// <summary>Communication failed event declaration</summary>
		public event dlgCommunicationFailed CommunicationFailed;
		/// <summary>Configuration clear event declaration</summary>
		public event dlgClear ConfigurationClear;
        #endregion
		#region Properties
		/// <summary>
		/// Reports the dirty state of the shared configuration object, not any state held by this
		/// control, so every caller that reads clsVariables._clsConfiguration sees the same value.
		/// </summary>
		public bool IsDirty        // True to recall init process (setup events, load product summary, default fields, ...)
        {
            get { return clsVariables._clsConfiguration.IsDirty; }
        }
		#endregion

		#region Constructors / Destructor
		/// <summary>Logger variable</summary>
		private NLog.Logger _log = NLog.LogManager.GetCurrentClassLogger();
        /// <summary>Constructor</summary>
        public uclPresetAndDelivery()
        {
           
			// An exception thrown inside InitializeComponent is logged and swallowed, so
			// construction always completes. Any designer control not yet created at that point
			// stays null.
			try
			{
				// Log start
				_log.Debug("START: uclPresetAndDelivery");

				// Get the visual components
				InitializeComponent();
            }
            catch (Exception ex)
            {
                // Log exception
                _log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Log end
				_log.Debug("END: uclPresetAndDelivery");
			} 
		}
		/// <summary>Destructor</summary>
		~uclPresetAndDelivery()
		{}
		/// <summary>Dispose</summary>
		public void Dispose()
		{
			// Calls Component.Dispose, which in turn runs the Dispose(bool) override further down
			// with disposing set to true.
			base.Dispose();
		}
		#endregion

		#region Event handlers
		/// <summary>Product number before-open event handler - called when user clicks product number dropdown</summary>
		private void cboRegPDProduct_BeforeOpen(object sender, System.ComponentModel.CancelEventArgs e)
		{
			// Local variables
			byte i;
			// Each row is one string whose parts are joined by ';', the AddItemSeparator set on
			// the combo. This gives four columns: number, code, name and calibration type. For
			// example, product 3 with code 12, name ABC and stored type 1 becomes "3;12;ABC;"
			// followed by the text of row 1 of cboRegPDType.
			string strTemp = "";
			// Holds whichever lookup result is being tested. An empty string returned by
			// CalibrationFieldLookup counts as no match.
			string strPos = "";
			// Saved before ClearItems so that the selection shown before the drop-down opened can
			// be put back once the list has been rebuilt.
			string strPrevText = "";

			// Cast sender control to C1Combo
			C1Combo cboTemp = (C1Combo)sender;
			
			// Interface
			try
			{
				// Log start
				_log.Debug("START: cboRegPDProduct_BeforeOpen");

				// Update status
				if (clsVariablesCS._clsLCRComm.IsConnected)
				{
					// Only raised while connected. In this file the second argument is true for
					// "please wait" messages and the fourth argument is true for failure messages.
					this.UpdateStatus("Retrieving product summary...", true, false, false);
				}
				// Retrieve current text which will be used later on to restore text
				strPrevText = cboRegPDProduct.Text;

				// Clear old data
				cboRegPDProduct.ClearItems();

				// Create new data
				for (i = 1; i <= clsVariablesCS._clsLCRComm.ProductCount; i++)
				{
					// Create string containing number
					strTemp = "";
					// Rows are numbered from 1, and the same 1-based number is passed as text to
					// every calibration lookup made for this row.
					strTemp += i.ToString();

					// Create string containing product calibration for the product number
					strPos = clsVariables._clsConfiguration.CalibrationFieldLookup(i.ToString(), LCRComm.clsLCPAPI.LCR_FIELDS.CODE, true, false);

					// If product is found, populate the code field
					if (!(strPos == ""))
					{
						// Product Code
						strTemp += ";" + strPos;

						// Product Name
						strTemp += ";" + clsVariables._clsConfiguration.CalibrationFieldLookup(i.ToString(), LCRComm.clsLCPAPI.LCR_FIELDS.NAME, false, false);

						// Product Calibration Type
						strPos = clsVariables._clsConfiguration.CalibrationFieldLookup(i.ToString(), LCRComm.clsLCPAPI.LCR_FIELDS.TYPE, false, true);
                        // The separator for the type column is added even when no type text
                        // follows, so every product that was found still fills four columns.
                        strTemp +=";";
						if (strPos != "")				
						{
							// If calibration type contains a number (e.g. 0) then
							if (strPos.ToCharArray()[0] >= '0' && strPos.ToCharArray()[0] <= '9')
							{
								// Add an item to the product type only if it is within the product type combobox list
                                if (Convert.ToByte(strPos) < cboRegPDType.ListCount)
								{
									// A leading digit means the stored type is a number. It is
									// used as a row index into cboRegPDType only when it is below
									// ListCount. With a four-row list, type 3 shows the text of
									// row 3, while type 4 adds nothing.
									strTemp += cboRegPDType.GetItemText(Convert.ToInt32(strPos),0).ToString();
								}
                            }
                            else if (Convert.ToByte(strPos.ToCharArray()[0]) < cboRegPDType.ListCount)	// Must be > 9, so it is text
							{
								// When the first character is not a digit, its character code is
								// compared with ListCount and used as the row index instead.
								strTemp += cboRegPDType.GetItemText(Convert.ToInt32(strPos.ToCharArray()[0]), 0).ToString();
							}

						}
					}
					else
					{
						// If nothing is found, add semicolons so product type appears on the list 
						strTemp += ";;;";
					}

					// Add item to listbox
					cboTemp.AddItem(strTemp);
				}

				// Widen drop list box
				cboTemp.DropDownWidth = 325;

				// Get ready to prepare drop-down style and layout
				cboTemp.ExtendRightColumn = true;
				// The drop-down shows up to 20 rows before it scrolls, and it gains column
				// headers, which the designer turns off for this combo.
				cboTemp.MaxDropDownItems = 20;
				cboTemp.ColumnHeaders = true;
				// The layout is applied after the rows are added. Each of the four columns gets a
				// caption, a fixed width (30, 60, 100 and 100 pixels), a centred heading and
				// left-aligned cells.
				cboTemp.Columns[0].Caption = "#";
				cboTemp.Splits[0].DisplayColumns[0].Width = 30;
				cboTemp.Splits[0].DisplayColumns[0].HeadingStyle.HorizontalAlignment = AlignHorzEnum.Center;
				cboTemp.Splits[0].DisplayColumns[0].Style.HorizontalAlignment = AlignHorzEnum.Near;
				cboTemp.Columns[1].Caption = "Code";
				cboTemp.Splits[0].DisplayColumns[1].Width = 60;
				cboTemp.Splits[0].DisplayColumns[1].HeadingStyle.HorizontalAlignment = AlignHorzEnum.Center;
				cboTemp.Splits[0].DisplayColumns[1].Style.HorizontalAlignment = AlignHorzEnum.Near;
				cboTemp.Columns[2].Caption = "Name";
				cboTemp.Splits[0].DisplayColumns[2].Width = 100;
				cboTemp.Splits[0].DisplayColumns[2].HeadingStyle.HorizontalAlignment = AlignHorzEnum.Center;
				cboTemp.Splits[0].DisplayColumns[2].Style.HorizontalAlignment = AlignHorzEnum.Near;
                cboTemp.Columns[3].Caption = "Calibration Type";
				cboTemp.Splits[0].DisplayColumns[3].Width = 100;
				cboTemp.Splits[0].DisplayColumns[3].HeadingStyle.HorizontalAlignment = AlignHorzEnum.Center;
				cboTemp.Splits[0].DisplayColumns[3].Style.HorizontalAlignment = AlignHorzEnum.Near;
				
				// Some issue setting back the product number (restore data)
				_blnDoNotReload = true;
				// Putting the saved text back reselects the earlier row. The flag around it makes
				// any SelChange this raises return early, instead of writing the product number to
				// the device and reloading every field.
				cboTemp.Text = strPrevText;
				_blnDoNotReload = false;

				// If connected to LCR
				if (clsVariablesCS._clsLCRComm.IsConnected)
				{
					// Make sure the LCR product number is the same as what was previously selected
					if (!clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.PRODUCT_NUMBER, "0"))
					{
						// Returning here skips the success status, so "Retrieving product
						// summary..." remains the last message shown.
						return;
					}

					// Update status
					this.UpdateStatus("Product summary retrieved successfully", false, false, false);
				}
			}
			catch (Exception ex)
			{
				// Update status
				this.UpdateStatus("Failed to retrieve product summary", false, false, true);

				// Log exception
				_log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Log end
				_log.Debug("END: cboRegPDProduct_BeforeOpen");
			} 
			return;
		}
		/// <summary>Product number selection change event handler</summary>
		private void cboRegPDProduct_SelChange(object sender, System.ComponentModel.CancelEventArgs e)
		{
			// Finds the chosen product number as text and stores it in the configuration, then
			// clears the fields. When connected it then selects that product on the device and
			// reads all fields back; offline it fills the fields from the configuration instead.
			string strProd = "";

			// Interface
			try
			{
				// Log start
				_log.Debug("START: cboRegPDProduct_SelChange");

				// Stop flip flopping if user selects by tabbing - do not reload here
				if (_blnDoNotReload)
				{
					// Returns at once while code in this class is setting the combo text or
					// populating fields, so those changes do not reload the tab.
					return;
				}

				// Exit if product number list is empty - likely during app initialization (important particularly when connected)
				if (cboRegPDProduct.ListCount == 0)
				{
					// An empty list means BeforeOpen has not built the rows yet, so there is no
					// valid product to load.
					return;
				}

				// If preview mode is off, change text based on current text and not the "edit" text
				if (cboRegPDProduct.WillChangeToText == "")
				{
					// Check for empty string here
					if (cboRegPDProduct.Text == "")
					{
						// With neither pending text nor current text there is no product.
						// Continuing would make Convert.ToInt32 throw on the empty string.
						return;
					}
					strProd = cboRegPDProduct.Text;
				}

				// Otherwise get text based on the "edit" text
				else
				{
					// A non-empty WillChangeToText takes precedence over Text. This branch is only
					// reached when it is not empty, so no further check is needed.
					strProd = cboRegPDProduct.WillChangeToText;
				}
				// Keep track of current product number
				clsVariables._clsConfiguration.ProductNumber = Convert.ToInt32(strProd);

				// Clear region
				if (!_blnRetrievingData || !clsVariablesCS._clsLCRComm.IsConnected)		// Order is important (do not reset before retrieving all data from LCR - in other words, not here)
				{
					// The condition is false only when a device read is already in progress on a
					// connected device. In every other case ClearFields runs before new values
					// arrive, so a partial read or population does not leave the previous
					// product's values mixed in.
					clsVariablesCS._clsLCRComm.ClearFields(this.Controls);
				}

				// Connected to LCR
				if (clsVariablesCS._clsLCRComm.IsConnected)
				{
					// If not retrieving data from LCR, read
					if (!_blnRetrievingData)
					{
						// Create byte from product and set product number in LCR
						byte bytTemp = byte.Parse((Int32.Parse(strProd) - 1).ToString());

						// Set product number and retrieve data for the entire Regular tab
						if (!clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.PRODUCT_NUMBER, bytTemp.ToString()))
						{
							// Update status
							this.UpdateStatus("Could not set product ID in LCR", false, false, true);

							// Return
							return;
						}
						// Retrieve data from LCR for all controls in this subtab
						_blnDoNotReload = true;
						// Just above, the 1-based product number was turned into the device's
						// 0-based index, so product 1 is sent as 0. Product 0 would give -1, which
						// makes byte.Parse throw an OverflowException that the catch only logs.
						// Writing the text back is guarded by the flag so it cannot re-enter this
						// handler and send the index again.
						cboRegPDProduct.Text = strProd;
						_blnDoNotReload = false;
						// RetrieveDataFromLCR sets _blnRetrievingData for its whole run, so any
						// selection change raised during the read skips both the clear and a
						// second read.
						RetrieveDataFromLCR(this.Controls);
					}
				}
				// Not connected to LCR
				else
				{
					// Populate fields from configuration
					_blnDoNotReload = true;									// To prevent flip flopping between product numbers onscreen
					// Offline, the values come from the configuration whose ProductNumber was just
					// set. The flag blocks re-entry if filling the combo raises SelChange.
					clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
					_blnDoNotReload = false;
				}
			}
			catch (Exception ex)
			{
				// Log exception
				_log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Log end
				_log.Debug("END: cboRegPDProduct_SelChange");
			} 
			return;
		}
		/// <summary>Cancel button click event handler</summary>
		private void btnRegPDCancel_Click(object sender, System.EventArgs e)
		{
			// Interface
			try
			{
				// Log start
				_log.Debug("START: btnRegPDCancel_Click");
				
				// If this control has focus, clear fields - otherwise clear happens from
				if (btnRegPDCancel.Focused)	// clearing other controls in mini-page inadvertently
				{
					// Clear(true) passes the restore to the ConfigurationClear subscriber and asks
					// it to update the form as well.
					this.Clear(true);		// do update screen
				}
			}
			catch (Exception ex)
			{
				// Log exception
				_log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Log end
				_log.Debug("END: btnRegPDCancel_Click");
			} 
			return;
		}
		/// <summary>Apply to LCR button click event handler</summary>
		private void btnPOSPDApplyToLCR_Click(object sender, System.EventArgs e)
		{
			// Interface
			try
			{
				// Log start
				_log.Debug("START: btnPOSPDApplyToLCR_Click");

				// If this control has focus, perform apply to LCR - otherwise it happens from
				if (btnPOSPDApplyToLCR.Focused)	// clearing other controls in mini-page inadvertently
				{
					// Save only acts while connected. The clear-shift reset on the next line runs
					// even when the button did not have focus and Save was skipped.
					this.Save();				// To LCR
				}

				// Set to shift does not clear
				cboRegPDClearShift.SelectedIndex = 1;
			}
			catch (Exception ex)
			{
				// Log exception
				_log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Log end
				_log.Debug("END: btnPOSPDApplyToLCR_Click");
			} 
			return;
		}
		/// <summary>Gross/Fixed Price Preset key down event handler (used to trigger computational event)</summary>
		private void txtRegPDPricePreset_KeyDown(System.Object sender, System.EventArgs e)
		{
			// Interface
			try
			{
				// Log start
				_log.Debug("START: txtRegPDPricePreset_KeyDown");

				// Calculation triggered by fixed price change
				clsVariables._clsFields.CalculatePreset = true;
			}
			catch (Exception ex)
			{
				// Log exception
				_log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Log end
				_log.Debug("END: txtRegPDPricePreset_KeyDown");
			} 
			// This handler is attached in Activate as a KeyEventHandler; its EventArgs parameter
			// is accepted because KeyEventArgs derives from EventArgs. Setting CalculatePreset is
			// what allows txtRegPDPricePreset_Leave to recalculate once focus moves on.
			return;
		}
		/// <summary>Gross/Fixed Price Preset Leave event handler (update gross, net presets)</summary>
		private void txtRegPDPricePreset_Leave(System.Object sender, System.EventArgs e)
		{
			// Turns a price preset into a volume preset. With POSInstalled set, the device does
			// the arithmetic: the price is written as FIXED_PRICE and both presets are read back.
			// Otherwise the amount is computed here from the price/tax boxes, truncated to the
			// configured precision, shown, and written as either the gross or the net preset
			// depending on compensation.
			double dblPrice = 0;
			double dblPricePerUnit = 0;
			double dblTaxPerUnit = 0;
			// These three stay 0 unless all three TryParse calls succeed, and the local
			// calculation runs only when they all do.
			double dblPercentTax = 0;

			// Interface
			try
			{
				// Log start
				_log.Debug("START: txtRegPDPricePreset_Leave");

				// If this field isn't selected, then do not continue
				if (!clsVariables._clsFields.CalculatePreset)
				{
					// Without a keystroke since the last calculation, leaving the box does
					// nothing, so tabbing through it does not rewrite presets on the device.
					return;
				}

				// Set back to false
				clsVariables._clsFields.CalculatePreset = false;

				// If price is good
				if (Double.TryParse(txtRegPDPricePreset.Text, out dblPrice))
				{
					// POS Installed? Use off product calibration directly
					if (clsVariablesCS._clsLCRComm.POSInstalled)
					{
                        // If writing fixed price to LCR passes, then retrieve gross/net presets
						if (clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.FIXED_PRICE, dblPrice.ToString()))
                        {
							// If compensation off  
							if (clsVariablesCS._clsLCRComm.LCPCalibrationCompensationIsNone())
                            {
								// Retrieve presets
								txtRegPDGrossPreset.Text = clsVariablesCS._clsLCRComm.LCPGetField(LCRComm.clsLCPAPI.LCR_FIELDS.GROSS_PRESET);
								// Both presets are read back in either compensation branch. Only
								// the order of the reads and the status text differ.
								txtRegPDNetPreset.Text = clsVariablesCS._clsLCRComm.LCPGetField(LCRComm.clsLCPAPI.LCR_FIELDS.NET_PRESET);

								// Update status
								this.UpdateStatus("Price Preset - Gross Preset calculated", false, false, false);
                            }
							// If compensation on
							else
                            {
								// Use net preset directly on LCR
								txtRegPDNetPreset.Text = clsVariablesCS._clsLCRComm.LCPGetField(LCRComm.clsLCPAPI.LCR_FIELDS.NET_PRESET);
								// Under compensation the net preset is read first, and the status
								// names the net preset.
								txtRegPDGrossPreset.Text = clsVariablesCS._clsLCRComm.LCPGetField(LCRComm.clsLCPAPI.LCR_FIELDS.GROSS_PRESET);

								// Update status
								this.UpdateStatus("Price Preset - Net Preset calculated", false, false, false);
                            }
						
                        }
						// Cannot calculate
                        else
                        {
                            // The FIXED_PRICE write failed, so both preset boxes are reset to zero
                            // text shaped by DecimalPlaces. Any DecimalPlaces value other than 0,
                            // 1 or 2 leaves the boxes unchanged.
                            this.UpdateStatus("Price Preset - not set", false, false, false);

							// Clear fields
							switch (clsVariablesCS._clsLCRComm.DecimalPlaces)
							{
								// A DecimalPlaces value of 2 gives a plain "0", 1 gives "0.0" and
								// 0 gives "0.00". Every formatting switch in this file uses the
								// same mapping.
								case 2:
									{
										// Gross and Net preset fields
										txtRegPDGrossPreset.Text = "0";
										txtRegPDNetPreset.Text = "0";
										break;
									}
								case 1:
									{
										// Gross and Net preset fields
										txtRegPDGrossPreset.Text = "0.0";
										txtRegPDNetPreset.Text = "0.0";
										break;
									}
								case 0:
									{
										// Gross and Net preset fields
										txtRegPDGrossPreset.Text = "0.00";
										txtRegPDNetPreset.Text = "0.00";
										break;
									}
							}

                        }
					}

                    // Check for string conversion passing - needed later
					else if (Double.TryParse(txtRegPDPricePerUnit.Text, out dblPricePerUnit) &&
						     Double.TryParse(txtRegPDTaxPerUnit.Text, out dblTaxPerUnit) &&
						     Double.TryParse(txtRegPDPercentTax.Text, out dblPercentTax))
                    {
						// Check that we are connected to the LCR (important, to prevent crash)
						if (!clsVariablesCS._clsLCRComm.IsConnected)
                        {
                            // Update status
							this.UpdateStatus("Price Preset - not connected, can't calculate", false, false, true);
                        }
						// Otherwise continue
						else
                        {
							// Calculate using prices given and tax
							double dblGross;		// Gross amount to be calculated

							// Calculate, assuming prices are greater than zero
							if ((dblPricePerUnit + dblTaxPerUnit) > 0)
							{
								// The amount is price / ((price per unit + tax per unit) × (1 +
								// percent tax / 100)). For a price preset of 100, price/unit 2.00,
								// tax/unit 0.50 and 10 % tax, this is 100 / (2.5 × 1.1) ≈ 36.3636.
								dblGross = dblPrice / ((dblPricePerUnit + dblTaxPerUnit) * (1d + (dblPercentTax / 100.00)) );
							}
							// Otherwise, do not calculate
							else
							{
								// A zero or negative sum of unit price and unit tax would give an
								// infinite or negative amount, so the preset becomes 0 instead.
								dblGross = 0;
							}

							// Compensation is none
							if (clsVariablesCS._clsLCRComm.LCPCalibrationCompensationIsNone())
							{
								// Round value down on the decimal places limit
								switch (clsVariablesCS._clsLCRComm.DecimalPlaces)
								{
									// When DecimalPlaces is not 0, 1 or 2, dblGross keeps full
									// precision and is written untruncated, while the boxes keep
									// their old text. After the switch, gross is written before
									// net; because of &&, a failed gross write skips both the net
									// write and the status message.
									case 2:
										{
											// Truncation rounds toward zero, so 36.3636 becomes 36
											// here, 36.3 with DecimalPlaces 1, and 36.36 with
											// DecimalPlaces 0.
											dblGross = Math.Truncate(dblGross);
											
											// Update field
											txtRegPDGrossPreset.Text = dblGross.ToString("##0");
											// With compensation none, the calculated amount goes
											// to the gross preset and the net box is zeroed,
											// matching the zero written to NET_PRESET below.
											txtRegPDNetPreset.Text = "0";
											break;
										}
									case 1:
										{
											dblGross = Math.Truncate(dblGross * 10) / 10;
											
											// Update field
											txtRegPDGrossPreset.Text = dblGross.ToString("##0.0");
											txtRegPDNetPreset.Text = "0.0";
											break;
										}
									case 0:
										{
											// Multiplying by 100 before Math.Truncate keeps two
											// digits: 36.3636 × 100 = 3636.36, which truncates to
											// 3636 and divides back to 36.36.
											dblGross = Math.Truncate(dblGross * 100) / 100;
											
											// Update field
											txtRegPDGrossPreset.Text = dblGross.ToString("##0.00");
											txtRegPDNetPreset.Text = "0.00";
											break;
										}

								}

								// Write both presets to the LCR
								if (clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.GROSS_PRESET, dblGross.ToString()) &&
									(clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.NET_PRESET, "0")))
								{
									// Update status
									this.UpdateStatus("Price Preset - Gross Preset calculated", false, false, false);
								}
							}
							// Compensation is not none
							else
							{
								// Round value down on the decimal places limit
								switch (clsVariablesCS._clsLCRComm.DecimalPlaces)
								{
									// With compensation, the same truncated amount becomes the net
									// preset instead. The device writes below go net first, then a
									// zero gross.
									case 2:
										{
											dblGross = Math.Truncate(dblGross);
											
											// Update field
											txtRegPDNetPreset.Text = dblGross.ToString("##0");
											// The gross box is zeroed here to match the zero later
											// written to GROSS_PRESET.
											txtRegPDGrossPreset.Text = "0";
											break;
										}
									case 1:
										{
											dblGross = Math.Truncate(dblGross * 10) / 10;
											
											// Update field
											txtRegPDNetPreset.Text = dblGross.ToString("##0.0");
											txtRegPDGrossPreset.Text = "0.0";
											break;
										}
									case 0:
										{
											dblGross = Math.Truncate(dblGross * 100) / 100;
											
											// Update field
											txtRegPDNetPreset.Text = dblGross.ToString("##0.00");
											txtRegPDGrossPreset.Text = "0.00";
											break;
										}

								}

								// Write both presets to the LCR
								if (clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.NET_PRESET, dblGross.ToString()) &&
									(clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.GROSS_PRESET, "0")))
								{
									// Update status
									this.UpdateStatus("Price Preset - Net Preset calculated", false, false, false);
								}
							}
						}
					}
				}
			}
			catch (Exception ex)
			{
				// Log exception
				_log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Log end
				_log.Debug("END: txtRegPDPricePreset_Leave");
			} 
			return;
		}
		/// <summary>Gross Preset Leave event handler (update price preset if compensation is selected, update 
		/// net preset if compensation is not selected)</summary>
		private void txtRegPDGrossPreset_Leave(System.Object sender, System.EventArgs e)
		{
			// Accepts a typed gross preset. The value is truncated to the configured precision,
			// the net and price boxes are zeroed, and the gross value plus a zero net are written
			// to the device. Nothing happens unless the box is editable and CalculatePreset is
			// set.
			double dblGross = 0;

			// Interface
			try
			{
				// Log start
				_log.Debug("START: txtRegPDGrossPreset_Leave");

				// If this field isn't selected, then do not continue
				if (txtRegPDGrossPreset.ReadOnly)
				{
					// Log
					_log.Debug("txtRegPDGrossPreset_Leave: Field disabled, leaving");
					// Activate makes this box read-only when the device does not allow a gross
					// preset, so a read-only box is never recalculated or written.
					return;
				}

				// If this field isn't selected, then do not continue
				if (!clsVariables._clsFields.CalculatePreset)
				{
					// This check comes after the ReadOnly check, so leaving a read-only box keeps
					// CalculatePreset set for the next editable preset box that is left.
					return;
				}

				// Set back to false
				clsVariables._clsFields.CalculatePreset = false;

				// Only compute if connected to LCR
				if (!clsVariablesCS._clsLCRComm.IsConnected)
				{
					// Update status
					this.UpdateStatus("Gross Preset - not connected, can't calculate", false, false, true);
				}

				// Check for string conversion passing
				else if (Double.TryParse(txtRegPDGrossPreset.Text, out dblGross))
				{
					// Round value down on the decimal places limit
					switch (clsVariablesCS._clsLCRComm.DecimalPlaces)
					{
						// Text that does not parse as a double stays on screen and nothing is
						// written, even though CalculatePreset has already been cleared.
						case 2:
							{
								// For example, 123.456 becomes 123 here, 123.4 with DecimalPlaces
								// 1, and 123.45 with DecimalPlaces 0.
								dblGross = Math.Truncate(dblGross);
								
								// Update field
								txtRegPDGrossPreset.Text = dblGross.ToString("##0");
								// The boxes now match the zero net written below. The price box is
								// zeroed on screen only and is not sent to the device.
								txtRegPDNetPreset.Text = "0";
								txtRegPDPricePreset.Text = "0";
								break;
							}
						case 1:
							{
								dblGross = Math.Truncate(dblGross * 10) / 10;
								
								// Update field
								txtRegPDGrossPreset.Text = dblGross.ToString("##0.0");
								txtRegPDNetPreset.Text = "0.0";
								txtRegPDPricePreset.Text = "0.0";
								break;
							}
						case 0:
							{
								dblGross = Math.Truncate(dblGross * 100) / 100;
								
								// Update field
								txtRegPDGrossPreset.Text = dblGross.ToString("##0.00");
								txtRegPDNetPreset.Text = "0.00";
								txtRegPDPricePreset.Text = "0.00";
								break;
							}

					}

					// Write both presets to the LCR
					if (clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.GROSS_PRESET, dblGross.ToString()) &&
						(clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.NET_PRESET, "0")))
					{
						// Update status
						this.UpdateStatus("Gross Preset - updated", false, false, false);
					}
				}
			}
			catch (Exception ex)
			{
				// Log exception
				_log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Log end
				_log.Debug("END: txtRegPDGrossPreset_Leave");
			} 
			return;
		}
		/// <summary>Net Preset Leave event handler (update gross/price preset if compensation is not selected, 
		/// update net preset if compensation is not selected)</summary>
		private void txtRegPDNetPreset_Leave(System.Object sender, System.EventArgs e)
		{
			// Works like the gross handler but for the net preset, and only when the calibration
			// has compensation. With compensation none it only reports that the gross preset is
			// used, and the typed net text stays on screen.
			double dblNet = 0;

			// Interface
			try
			{
				// Log start
				_log.Debug("START: txtRegPDNetPreset_Leave");

				// If this field isn't selected, then do not continue
				if (txtRegPDNetPreset.ReadOnly)
				{
					// Log
					_log.Debug("txtRegPDNetPreset_Leave: Field disabled, leaving");
					// Activate sets this box read-only when the device does not allow a net
					// preset.
					return;
				}
				// If this field isn't selected, then do not continue
				if (!clsVariables._clsFields.CalculatePreset)
				{
					// As in the gross handler, a read-only box returns before this check and
					// leaves the flag untouched.
					return;
				}

				// Set back to false
				clsVariables._clsFields.CalculatePreset = false;

				// Only connected to LCR
				if (!clsVariablesCS._clsLCRComm.IsConnected)
				{
					// Update status
					this.UpdateStatus("Net Preset - not connected, can't calculate", false, false, true);
				}

				// Only compute if compensation is allowed, otherwise gross/price is used
				else if (!clsVariablesCS._clsLCRComm.LCPCalibrationCompensationIsNone())
				{
					// Check for string conversion passing
					if (Double.TryParse(txtRegPDNetPreset.Text, out dblNet))
					{
						// Round value down on the decimal places limit
						switch (clsVariablesCS._clsLCRComm.DecimalPlaces)
						{
							case 2:
								{
									// For example, 57.891 becomes 57 here, 57.8 with DecimalPlaces
									// 1, and 57.89 with DecimalPlaces 0.
									dblNet = Math.Truncate(dblNet);
									
									// Update field
									txtRegPDNetPreset.Text = dblNet.ToString("##0");
									// Net is written first, then a zero gross. Because of &&, a
									// failed net write skips both the gross write and the status
									// message.
									txtRegPDGrossPreset.Text = "0";
									txtRegPDPricePreset.Text = "0";
									break;
								}
							case 1:
								{
									dblNet = Math.Truncate(dblNet * 10) / 10;
									
									// Update field
									txtRegPDNetPreset.Text = dblNet.ToString("##0.0");
									txtRegPDGrossPreset.Text = "0.0";
									txtRegPDPricePreset.Text = "0.0";
									break;
								}
							case 0:
								{
									dblNet = Math.Truncate(dblNet * 100) / 100;
									
									// Update field
									txtRegPDNetPreset.Text = dblNet.ToString("##0.00");
									txtRegPDGrossPreset.Text = "0.00";
									txtRegPDPricePreset.Text = "0.00";
									break;
								}

						}

						// Write both presets to the LCR
						if (clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.NET_PRESET, dblNet.ToString()) &&   
							(clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.GROSS_PRESET, "0")))
						{
							// Update status
							this.UpdateStatus("Net Preset - updated", false, false, false);
						}
					}
				}
				else
				{
					// Update status
					this.UpdateStatus("Net Preset - compensation is none, only Gross Preset is used", false, false, true);
				}
			}
			catch (Exception ex)
			{
				// Log exception
				_log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Log end
				_log.Debug("END: txtRegPDNetPreset_Leave");
			} 
			return;
		}

		#endregion
		#region Public methods
		/// <summary>Activate method - called from parent when window is activated (i.e. on load) or when line item
		/// is changed on Overview tab</summary>
		public void Activate()
		{
			// Interface
			try
			{
				// Log start
				_log.Debug("START: Activate");	// This method is called twice upon window initialization alone

				// Setup fields
				if (!_blnVisited)
				{
					// Setup global variables for all controls
					clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);

					// Setup field event handlers for the overall configuration (do not do this for individual controls)
					clsVariables._clsConfiguration.FieldEventSetup(this.Controls);

					// Setup regular event handler for gross/fixed price
					this.txtRegPDPricePreset.KeyDown += new System.Windows.Forms.KeyEventHandler(this.txtRegPDPricePreset_KeyDown);

					// This will make sure class does not enter again
					_blnVisited = true;
				}

				// This means connected
				if (clsVariablesCS._clsLCRComm.IsConnected)
				{
					// Set tooltip text based on connected with LCR
					this.ttpPresetAndDelivery.SetToolTip(this.btnRegPDCancel, "Restore field values from LCR");

					// LCR-600 is connected, hide some fields
					if (clsVariablesCS._clsLCRComm.HideLCR600Fields) 	
					{
						// Hide the labels and text boxes for the fields in question
						lblRegPDPricePreset.Visible = false;
						// When the hide flag tested above is set, the price preset row and both
						// flow-toggle rows are hidden. The else branch shows them again, so each
						// Activate sets their visibility afresh instead of keeping an earlier
						// state.
						txtRegPDPricePreset.Visible = false;
						lblRegPDFlowRateToggle.Visible = false;
						txtRegPDAux1FlowRateToggle.Visible = false;
						lblRegPDAux2FlowRateToggle.Visible =false;
						txtRegPDAux2FlowRateToggle.Visible = false;
					}
					else
					{
						// Show the labels and text boxes for the fields in question
						lblRegPDPricePreset.Visible = true;
						txtRegPDPricePreset.Visible = true;
						lblRegPDFlowRateToggle.Visible = true;
						txtRegPDAux1FlowRateToggle.Visible = true;
						lblRegPDAux2FlowRateToggle.Visible =true;
						txtRegPDAux2FlowRateToggle.Visible = true;
					}
					// If POS installed hide calibration information, otherwise hide product information
					if (clsVariablesCS._clsLCRComm.POSInstalled)	// Do not hide product information
					{
						// Do not hide
						gbxRegPDProdInformation.Visible = true;

						// Hide
						gbxRegPDCalibInformation.Visible = false;

						// Hide some price-tax controls
						txtRegPDTaxPerUnit.Visible = false;
						// With POSInstalled set, the product group is shown and the calibration
						// group hidden, along with the per-unit tax and percent-tax inputs. Only
						// the non-POS calculation in txtRegPDPricePreset_Leave reads those inputs.
						lblRegPDTaxPerUnit.Visible = false;

						txtRegPDPercentTax.Visible = false;
						lblRegPDPercentTax.Visible = false;
					}
					else		// Do not hide calibration information
					{
						// Hide
						gbxRegPDProdInformation.Visible = false;

						// Do not hide
						gbxRegPDCalibInformation.Visible = true;

						// Show some price-tax controls
						txtRegPDTaxPerUnit.Visible = true;
						// Without a POS, the tax inputs are shown again, because
						// txtRegPDPricePreset_Leave parses both of them before it calculates.
						lblRegPDTaxPerUnit.Visible = true;

						txtRegPDPercentTax.Visible = true;
						lblRegPDPercentTax.Visible = true;
					}
					
					// Connected to LCR
					RetrieveDataFromLCR(this.Controls);

					// This is important (since we could read directly in LCR)
					this.txtRegPDNetPreset.ReadOnly = false;
					// All three presets are made editable first and then locked one by one by the
					// rules below, so a lock set by an earlier Activate never carries over.
					this.txtRegPDGrossPreset.ReadOnly = false;
					this.txtRegPDPricePreset.ReadOnly = false;

					// If net preset not allowed
					if (!clsVariablesCS._clsLCRComm.LCPNetPresetIsAllowed())  
					{
						this.txtRegPDNetPreset.ReadOnly = true;
												
						// If compensation is not-none, then both cannot be set
						if (!clsVariablesCS._clsLCRComm.LCPCalibrationCompensationIsNone())
						{
							// The price box stays editable only when the preset it would produce
							// is allowed. Outside the POS path, txtRegPDPricePreset_Leave writes
							// the net preset under compensation and the gross preset otherwise.
							// For example, a disallowed net preset under compensation locks both
							// net and price.
							this.txtRegPDPricePreset.ReadOnly = true;
						}
					}

					// If gross preset not allowed
					if (!clsVariablesCS._clsLCRComm.LCPGrossPresetIsAllowed()) 
					{
						this.txtRegPDGrossPreset.ReadOnly = true;
						
						// If compensation is none, then both cannot be set
						if (clsVariablesCS._clsLCRComm.LCPCalibrationCompensationIsNone())
						{
							// The same rule applies the other way: a disallowed gross preset with
							// compensation none also locks price.
							this.txtRegPDPricePreset.ReadOnly = true;
						}
					}
				}
				// Not connected to LCR
				else
				{
					// Set tooltip text based on selected configuration file
					if (clsVariables._clsConfiguration.FQN == "")
					{
						// Offline, the tooltip wording depends on whether FQN is empty; an empty
						// value gets the defaults wording.
						this.ttpPresetAndDelivery.SetToolTip(this.btnRegPDCancel, "Restore defaults");
					}
					else
					{
						this.ttpPresetAndDelivery.SetToolTip(this.btnRegPDCancel, "Restore field values from configuration file");
					}

					// Populate fields from configuration
					_blnDoNotReload = true;		// Stop flip flopping (called from productnumber_SelChange)
					// The flag stops SelChange from clearing and repopulating the fields while
					// PopulateFieldData fills them.
					clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
					_blnDoNotReload = false;

					// Set this control to the configured product number
					this.cboRegPDProduct.Text = clsVariables._clsConfiguration.ProductNumber.ToString();
				}

				// Always set group box (even if disabled) to read-only
				foreach (Control item in this.gbxRegPDProdInformation.Controls)
				{
					// All cases using component designer generated names
					switch (item.GetType().Name)
					{

						// Both loops match on the runtime type name, so only controls whose type
						// is exactly TextBox or C1Combo are locked. Labels and any subclass fall
						// through unchanged.
						case "TextBox":
							{
								((TextBox)item).ReadOnly = true;
								break;
							}
						case "C1Combo":
							{
								((C1Combo)item).ReadOnly = true;
								break;
							}
					}
				}

				// Always set group box (even if disabled) to read-only
				foreach (Control item in this.gbxRegPDCalibInformation.Controls)
				{
					// All cases using component designer generated names
					switch (item.GetType().Name)
					{
							
						// The calibration group gets the same rule, which includes cboRegPDProduct
						// and cboRegPDType.
						case "TextBox":
						{
							((TextBox)item).ReadOnly = true;
							break;
						}
						case "C1Combo":
						{
							((C1Combo)item).ReadOnly = true;
							break;
						}
					}
				}
			}
			catch (Exception ex)
			{
				// Log exception
				_log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Log end
				_log.Debug("END: Activate");
			} 
			return;
		}
		/// <summary>Save fields to LCR method</summary>
		public void Save()
		{
			// Interface
			try
			{
				// Log start
				_log.Debug("START: Save");

				// Check LCR connected
				if (clsVariablesCS._clsLCRComm.IsConnected)
				{
					// Update status
					this.UpdateStatus("Writing Preset and Delivery fields to the LCR, please wait...", true, false, false);	
			
					// Write data - switch on status code
					switch (clsVariablesCS._clsLCRComm.WriteDataToLCR(this.Controls))
					{
						// The status returned by WriteDataToLCR picks the outcome. LW_FAIL raises
						// CommunicationFailed, and the two success values report through
						// UpdateStatus. A status outside these three raises no event and leaves
						// the "please wait" message showing.
						case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_FAIL:
						{
							// Communication failure dialog
							this.CommunicationFailed();
							// No status text is raised on this path, so the last message stays the
							// "please wait" one unless the CommunicationFailed subscriber replaces
							// it.
							break;
						}
						case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED:
						{
							// Update status
							this.UpdateStatus("Successfully wrote Preset and Delivery fields to the LCR", false, false, false);
							break;
						}
						case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS:
						{
							// Update status
							this.UpdateStatus("Red fields show errors writing Preset and Delivery fields to the LCR", false, false, false);
							break;
						}
					}
				}
			}
			catch (Exception ex)
			{
				// Log exception
				_log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Log end
				_log.Debug("END: Save");
			} 
			return;
		}
		/// <summary>Clear fields method, or restore/clear to initial values method</summary>
		public void Clear(bool blnUpdateForm)
		{
			// Interface
			try
			{
				// Log start
				_log.Debug("START: Clear");

				// Raise configuration clear
				this.ConfigurationClear(this, blnUpdateForm);
			}
			catch (Exception ex)
			{
				// Log exception
				_log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Log end
				_log.Debug("END: Clear");
			} 
			// Clear does no clearing itself; the ConfigurationClear subscriber does the work. The
			// event is raised without a null check, so with no subscriber a NullReferenceException
			// is caught and logged and the fields stay as they were.
			return;
		}
		/// <summary>Enable Apply To LCR button method</summary>
		public void EnableApplyToLCR(bool blnEnable)
		{
			// Interface
			try
			{
				// Log start
				_log.Debug("START: EnableApplyToLCR");

				// Enable apply to lcr
				btnPOSPDApplyToLCR.Enabled = blnEnable;
			}
			catch (Exception ex)
			{
				// Log exception
				_log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Log end
				_log.Debug("END: EnableApplyToLCR");
			} 
			// Only the button's Enabled state changes. btnPOSPDApplyToLCR_Click still checks focus
			// and Save still checks the connection.
			return;
		}
		/// <summary>Retrieve data fields from LCR method</summary>
		public bool RetrieveDataFromLCR(Control.ControlCollection ccnControls)
		{

			// Interface
			try
			{
				// Log start
				_log.Debug("START: RetrieveDataFromLCR");

				// Must be connected
				if (!clsVariablesCS._clsLCRComm.IsConnected)
				{
					// Offline, this returns false without touching _blnRetrievingData. Otherwise
					// the flag is held for the whole read and cleared in finally, and the method
					// returns false after any exception, which the catch only logs.
					return false;
				}

				// Retrieving data from LCR
				_blnRetrievingData = true;

				// Update status
				this.UpdateStatus("Retrieving Preset and Delivery fields from the LCR, please wait...", true, false, false);
				
				// Retrieve data - switch and check status
				switch (clsVariablesCS._clsLCRComm.RetrieveDataFromLCR(ccnControls))
				{
					// LR_FAIL leaves the configuration unchanged. The visibility and list trimming
					// below still run.
					case LCRComm.LCRComm.LCR_READ_STATUS.LR_FAIL:
					{
						// Communication failed 
						this.CommunicationFailed();
						break;
					}
					// On success the product number is taken straight from the combo text, so
					// Convert.ToInt32 throws on empty or non-numeric text. That skips the
					// remaining steps and makes the method return false. The read controls are
					// then passed to UpdateConfiguration.
					case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED:
					{
						// Update status
						this.UpdateStatus("Successfully retrieved Preset and Delivery fields from the LCR", false, false, false);

						// Set product number (do not call because will force screen refresh: productnumber_SelChange) 
						clsVariables._clsConfiguration.ProductNumber = Convert.ToInt32(cboRegPDProduct.Text);

						// Update configuration 
						clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
						break;
					}
					// Partial success updates the configuration the same way as full success; only
					// the status message differs.
					case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED_WITH_ERRORS:
					{
						// Update status
						this.UpdateStatus("Red fields show errors retrieving Preset and Delivery fields from the LCR", false, false, false);

						// Set product number (do not call because will force screen refresh: productnumber_SelChange) 
						clsVariables._clsConfiguration.ProductNumber = Convert.ToInt32(cboRegPDProduct.Text);

						// Update configuration 
						clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
						break;
					}

			
				}

				// If hide pricing, then we need to hide the groupbox
				if (clsVariablesCS._clsLCRComm.HidePricing)
				{
					// Hide groupbox
					this.gbxRegPDPriceTax.Visible = false;
				}
				// Otherwise show
				else
				{
					// HidePricing is checked after every read, so the price-tax group follows the
					// device's current setting.
					this.gbxRegPDPriceTax.Visible = true;
				}
				// If hide LCR-600, then remove "Toggle" aux outputs from lists
				if (clsVariablesCS._clsLCRComm.HideLCR600Fields) 
				{
					// Toggle Auxout 1 is the last listing
					if (cboRegPDAuxiliaryOutput1.GetItemText(4,0).ToString().StartsWith("Toggle"))
					{
						// Each removal is guarded by the item text, so repeated reads do not
						// remove a different row once Toggle is gone. Row 4 is removed before row
						// 3, so the Monitor check below still finds its row at index 3.
						cboRegPDAuxiliaryOutput1.RemoveItem(4);
					}

					// Toggle Auxout 2 is the last listing
					if (cboRegPDAuxiliaryOutput2.GetItemText(4,0).ToString().StartsWith("Toggle"))
					{
						cboRegPDAuxiliaryOutput2.RemoveItem(4);
					}
				}
				// If hide monitor flow rate, remove from combobox
				if (clsVariablesCS._clsLCRComm.HideMonitorFlowRate)
				{
					// Trim monitor flow rate
					if (cboRegPDAuxiliaryOutput1.GetItemText(3,0).ToString().StartsWith("Monitor"))
					{
						// Only cboRegPDAuxiliaryOutput1 loses the Monitor row, and only when that
						// row is still at index 3.
						cboRegPDAuxiliaryOutput1.RemoveItem(3);
					}
				}

				// If POS installed, also populate names
				if (clsVariablesCS._clsLCRComm.POSInstalled)
				{
					// Set calibration name
					txtRegPDCalibrationName.Text = clsVariables._clsConfiguration.CalibrationFieldLookup(this.cboRegPDCalibrationNumber.Text, LCRComm.clsLCPAPI.LCR_FIELDS.NAME, true, true);	// last para - try again with non-string comparison
                    
					// Set discount names
					txtRegPDCashDiscountName.Text = clsVariables._clsConfiguration.POSCashDiscountFieldLookup(this.cboRegPDCashDiscountNumber.Text, LCRComm.clsLCPAPI.LCR_FIELDS.POS_CASH_DISCOUNT_NAME, true, true);
                    
					// Set category name
					txtRegPDTaxCategoryName.Text = clsVariables._clsConfiguration.POSTaxCategoryFieldLookup(this.cboRegPDTaxCategoryNumber.Text, LCRComm.clsLCPAPI.LCR_FIELDS.POS_TAX_CATEGORY_NAME, true, true);
                    
					// Set volume name
					txtRegPDVolumeDiscountName.Text = clsVariables._clsConfiguration.POSVolumeDiscountFieldLookup(this.cboRegPDVolumeDiscountNumber.Text, LCRComm.clsLCPAPI.LCR_FIELDS.POS_VOLUME_DISCOUNT_PRICE, true, true);
				}

				// A return value of true means the read and the follow-up adjustments finished
				// without an exception, whatever status the device reported.
				return true;
			}
			catch (Exception ex)
			{
				// Log exception
				_log.ErrorException(ex.Message, ex);
			} 
			finally
			{
				// Retrieving data from LCR (finally leave property)
				_blnRetrievingData = false;

				// Log end
				_log.Debug("END: RetrieveDataFromLCR");
			} 
			// Reached only after an exception; the finally block has already cleared
			// _blnRetrievingData.
			return false;
		}    
		#endregion

		#region Windows Form Designer generated code
		/// <summary>Required designer variable</summary>
		private System.ComponentModel.IContainer components;
		/// <summary>Label for no flow timer (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegGSNoFlowTimer;
		/// <summary>Label for preset type (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegGSPresetType;
		/// <summary>Text box for no flow timer range 0-999 seconds (conditionally disabled)</summary>
		private System.Windows.Forms.TextBox txtRegPDNoFlowTimer;
		/// <summary>Cancel button</summary>
		private System.Windows.Forms.Button btnRegPDCancel;
		/// <summary>Label for auxillary output 2 (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDAuxiliaryOutput2;
		/// <summary>Label for auxillary output 1 (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDAuxiliaryOutput1;
		/// <summary>Price tax group box (conditionally disabled)</summary>
		private System.Windows.Forms.GroupBox gbxRegPDPriceTax;
		/// <summary>Text box for percent of tax 0-99999%</summary>
		private System.Windows.Forms.TextBox txtRegPDPercentTax;
		/// <summary>Label for percent of tax (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDPercentTax;
		/// <summary>Text box for tax per unit 0-99999 dollars</summary>
		private System.Windows.Forms.TextBox txtRegPDTaxPerUnit;
		/// <summary>Label for tax per unit (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDTaxPerUnit;
		/// <summary>Text box for price per unit 0-99999 dollars</summary>
		private System.Windows.Forms.TextBox txtRegPDPricePerUnit;
		/// <summary>Label for price per unit (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDPricePerUnit;
		/// <summary>Preset delivery group box (conditionally disabled)</summary>
		private System.Windows.Forms.GroupBox gbxRegPDPresetDelivery;
		/// <summary>Shift information group box (conditionally disabled)</summary>
		private System.Windows.Forms.GroupBox gbxRegPDShiftInformation;
		/// <summary>Text box for net delivery 0-999 gallons (read-only)</summary>
		private System.Windows.Forms.TextBox txtRegPDNetDelivery;
		/// <summary>Label for delivery net (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDDelivery3;
		/// <summary>Text box for gross delivery 0-999 gallons (read-only)</summary>
		private System.Windows.Forms.TextBox txtRegPDGrossDelivery;
		/// <summary>Label for delivery gross (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDDelivery2;
		/// <summary>Text box for subtotal 0-999 dollars (read-only)</summary>
		private System.Windows.Forms.TextBox txtRegPDDeliveryPrice;
		/// <summary>Label for delivery subtotal (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDDelivery1;
		/// <summary>Text box for net preset 0-9999999 gallons (conditionally disabled)</summary>
		private System.Windows.Forms.TextBox txtRegPDNetPreset;
		/// <summary>Label for net preset (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDNetPreset;
		/// <summary>Text box for gross preset 0-9999999 gallons (conditionally disabled)</summary>
		private System.Windows.Forms.TextBox txtRegPDGrossPreset;
		/// <summary>Label for gross preset (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDGrossPreset;
		/// <summary>Text box for price preset 0-9999999 dollars (conditionally disabled)</summary>
		private System.Windows.Forms.TextBox txtRegPDPricePreset;
		/// <summary>Label for price preset (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDPricePreset;
		/// <summary>Label for shift clear (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDClearShift;
		/// <summary>Text box for shift gross (read-only)</summary>
		private System.Windows.Forms.TextBox txtRegPDShiftGross;
		/// <summary>Label for shift gross (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDShiftGross;
		/// <summary>Text box for shift net 0-999 gallons (read-only)</summary>
		private System.Windows.Forms.TextBox txtRegPDShiftNet;
		/// <summary>Label for shift net (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDShiftNet;
		/// <summary>Text box for number of deliveries 0-999 gallons (read-only)</summary>
		private System.Windows.Forms.TextBox txtRegPDDeliveries;
		/// <summary>Label for number of deliveries (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDDeliveries;
		/// <summary>Text box for shift start datestamp (read-only)</summary>
		private System.Windows.Forms.TextBox txtRegPDShiftStart;
		/// <summary>Label for shift start (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDShiftStart;
		/// <summary>Label for product (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDProduct;
		/// <summary>Text box for product code 0-9999 (conditionally disabled)</summary>
		private System.Windows.Forms.TextBox txtRegPDCode;
		/// <summary>Label for product code (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDCode;
		/// <summary>Text box for product name 0-99999999999999 (conditionally disabled)</summary>
		private System.Windows.Forms.TextBox txtRegPDName;
		/// <summary>Label for product name (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDName;
		/// <summary>Label for product type (conditionally disabled)</summary>
		private System.Windows.Forms.Label lblRegPDType;
		/// <summary>Product number drop-down list</summary>
		private C1.Win.C1List.C1Combo cboRegPDProduct;
		/// <summary>Apply to LCR button</summary>
		private System.Windows.Forms.Button btnPOSPDApplyToLCR;
		/// <summary>Clear shift drop-down list (conditionally disabled)</summary>
		private C1.Win.C1List.C1Combo cboRegPDClearShift;
		/// <summary>Product type drop-down list (conditionally disabled, read-only, not yet visible)</summary>
		private C1.Win.C1List.C1Combo cboRegPDType;
		/// <summary>Preset type drop-down list (conditionally disabled)</summary>
		private C1.Win.C1List.C1Combo cboRegGSPresetType;
		/// <summary>Aux output 1 drop-down list (conditionally disabled)</summary>
		private C1.Win.C1List.C1Combo cboRegPDAuxiliaryOutput1;
		/// <summary>Aux output 2 drop-down list (conditionally disabled)</summary>
		private C1.Win.C1List.C1Combo cboRegPDAuxiliaryOutput2;
		/// <summary>Tooltip for present and delivery tab</summary>
		private System.Windows.Forms.ToolTip ttpPresetAndDelivery;
		/// <summary>Text box for aux 1 flow rate toggle (read-only)</summary>
		private TextBox txtRegPDAux1FlowRateToggle;
		/// <summary>Label for flow rate toggle (read-only)</summary>
		private Label lblRegPDFlowRateToggle;
		/// <summary>Misc information group box box (conditionally disabled)</summary>
		private GroupBox gbxRegPDMiscInformation;
		/// <summary>Calibration information group box</summary>
		private GroupBox gbxRegPDCalibInformation;
		/// <summary>Product information group box</summary>
		private GroupBox gbxRegPDProdInformation;
		/// <summary>Calibration # drop-down list (read-only)</summary>
		private C1.Win.C1List.C1Combo cboRegPDCalibrationNumber;
		/// <summary>Tax category # drop-down list (read-only)</summary>
		private C1.Win.C1List.C1Combo cboRegPDTaxCategoryNumber;
		/// <summary>Discount category # drop-down list (read-only)</summary>
		private C1.Win.C1List.C1Combo cboRegPDCashDiscountNumber;
		/// <summary>Volume category # drop-down list (read-only)</summary>
		private C1.Win.C1List.C1Combo cboRegPDVolumeDiscountNumber;
		/// <summary>Product # drop-down list (read-only)</summary>
		private C1.Win.C1List.C1Combo cboRegPDProductNumber;
		/// <summary>Unit price text box (read-only)</summary>
		private TextBox txtRegPDPricePerUnit2;
		/// <summary>Volume discount name text box (read-only)</summary>
		private TextBox txtRegPDVolumeDiscountName;
		/// <summary>Cash discount name text box (read-only)</summary>
		private TextBox txtRegPDCashDiscountName;
		/// <summary>Tax category name text box (read-only)</summary>
		private TextBox txtRegPDTaxCategoryName;
		/// <summary>Calibration name text box (read-only)</summary>
		private TextBox txtRegPDCalibrationName;
		/// <summary>Product name text box (read-only)</summary>
		private TextBox txtRegPDProductName;
		/// <summary>Product code text box (read-only)</summary>
		private TextBox txtRegPDProductCode;
		/// <summary>Product code label (read-only)</summary>
		private Label lblRegPDProductCode;
		/// <summary>Volume discount # label (read-only)</summary>
		private Label lblRegPDVolumeDiscountNumber;
		/// <summary>Volume Discount name label (read-only)</summary>
		private Label lblRegPDVolumeDiscountName;
		/// <summary>Product Name label (read-only)</summary>
		private Label lblRegPDProductName;
		/// <summary>Calibration # label (read-only)</summary>
		private Label lblRegPDCalibrationNumber;
		/// <summary>Calibration name label (read-only)</summary>
		private Label lblRegPDCalibrationName;
		/// <summary>Tax category # label (read-only)</summary>
		private Label lblRegPDTaxCategoryNumber;
		/// <summary>Tax category name label (read-only)</summary>
		private Label lblRegPDTaxCategoryName;
		/// <summary>Cash discount # label (read-only)</summary>
		private Label lblRegPDCashDiscountNumber;
		/// <summary>Cash discount label (read-only)</summary>
		private Label lblRegPDCashDiscountName;
		/// <summary>Per price unit label (read-only)</summary>
		private Label lblRegPDPricePerUnit2;
		/// <summary>Product # label (read-only)</summary>
		private Label lblRegPDProductNumber;
		/// <summary>Unit of measure 2 combo box (read-only)</summary>
		private C1Combo cboRegPDUnitOfMeasure2;
		/// <summary>Unit of measure 2 label (read-only)</summary>
		private Label label1;
		/// <summary>Unit of measure 1 combo box (read-only)</summary>
		private C1Combo cboRegPDUnitOfMeasure;
		/// <summary>Unit of measure 1 label (read-only)</summary>
		private Label lblRegPDUnitOfMeasure;
		/// <summary>Text box for aux 2 flow rate toggle (read-only)</summary>
		private TextBox txtRegPDAux2FlowRateToggle;
		/// <summary>Label for aux 2 flow rate toggle (read-only)</summary>
		private Label lblRegPDAux2FlowRateToggle;

		/// <summary>
		/// Clean up any resources being used.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			// The designer container, which owns the tooltip, is released only on an explicit
			// dispose. base.Dispose(disposing) then disposes the child controls.
			if( disposing )
			{
				if(components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose( disposing );
		}

		#region Component Designer generated code
		/// <summary>
		/// Required method for Designer support - do not modify
		/// the contents of this method with the code editor.
		/// </summary>
		private void InitializeComponent()
		{
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(uclPresetAndDelivery));
            this.lblRegGSNoFlowTimer = new System.Windows.Forms.Label();
            this.lblRegGSPresetType = new System.Windows.Forms.Label();
            this.txtRegPDNoFlowTimer = new System.Windows.Forms.TextBox();
            this.btnRegPDCancel = new System.Windows.Forms.Button();
            this.lblRegPDAuxiliaryOutput2 = new System.Windows.Forms.Label();
            this.lblRegPDAuxiliaryOutput1 = new System.Windows.Forms.Label();
            this.gbxRegPDPriceTax = new System.Windows.Forms.GroupBox();
            this.txtRegPDPercentTax = new System.Windows.Forms.TextBox();
            this.lblRegPDPercentTax = new System.Windows.Forms.Label();
            this.txtRegPDTaxPerUnit = new System.Windows.Forms.TextBox();
            this.lblRegPDTaxPerUnit = new System.Windows.Forms.Label();
            this.txtRegPDPricePerUnit = new System.Windows.Forms.TextBox();
            this.lblRegPDPricePerUnit = new System.Windows.Forms.Label();
            this.gbxRegPDPresetDelivery = new System.Windows.Forms.GroupBox();
            this.txtRegPDNetPreset = new System.Windows.Forms.TextBox();
            this.lblRegPDNetPreset = new System.Windows.Forms.Label();
            this.txtRegPDGrossPreset = new System.Windows.Forms.TextBox();
            this.lblRegPDGrossPreset = new System.Windows.Forms.Label();
            this.txtRegPDPricePreset = new System.Windows.Forms.TextBox();
            this.lblRegPDPricePreset = new System.Windows.Forms.Label();
            this.txtRegPDNetDelivery = new System.Windows.Forms.TextBox();
            this.lblRegPDDelivery3 = new System.Windows.Forms.Label();
            this.txtRegPDGrossDelivery = new System.Windows.Forms.TextBox();
            this.lblRegPDDelivery2 = new System.Windows.Forms.Label();
            this.txtRegPDDeliveryPrice = new System.Windows.Forms.TextBox();
            this.lblRegPDDelivery1 = new System.Windows.Forms.Label();
            this.gbxRegPDShiftInformation = new System.Windows.Forms.GroupBox();
            this.cboRegPDClearShift = new C1.Win.C1List.C1Combo();
            this.lblRegPDClearShift = new System.Windows.Forms.Label();
            this.txtRegPDShiftGross = new System.Windows.Forms.TextBox();
            this.lblRegPDShiftGross = new System.Windows.Forms.Label();
            this.txtRegPDShiftNet = new System.Windows.Forms.TextBox();
            this.lblRegPDShiftNet = new System.Windows.Forms.Label();
            this.txtRegPDDeliveries = new System.Windows.Forms.TextBox();
            this.lblRegPDDeliveries = new System.Windows.Forms.Label();
            this.txtRegPDShiftStart = new System.Windows.Forms.TextBox();
            this.lblRegPDShiftStart = new System.Windows.Forms.Label();
            this.lblRegPDProduct = new System.Windows.Forms.Label();
            this.txtRegPDCode = new System.Windows.Forms.TextBox();
            this.lblRegPDCode = new System.Windows.Forms.Label();
            this.txtRegPDName = new System.Windows.Forms.TextBox();
            this.lblRegPDName = new System.Windows.Forms.Label();
            this.lblRegPDType = new System.Windows.Forms.Label();
            this.cboRegPDProduct = new C1.Win.C1List.C1Combo();
            this.btnPOSPDApplyToLCR = new System.Windows.Forms.Button();
            this.ttpPresetAndDelivery = new System.Windows.Forms.ToolTip(this.components);
            this.cboRegPDAuxiliaryOutput2 = new C1.Win.C1List.C1Combo();
            this.cboRegPDAuxiliaryOutput1 = new C1.Win.C1List.C1Combo();
            this.cboRegGSPresetType = new C1.Win.C1List.C1Combo();
            this.cboRegPDType = new C1.Win.C1List.C1Combo();
            this.txtRegPDAux1FlowRateToggle = new System.Windows.Forms.TextBox();
            this.lblRegPDFlowRateToggle = new System.Windows.Forms.Label();
            this.gbxRegPDMiscInformation = new System.Windows.Forms.GroupBox();
            this.txtRegPDAux2FlowRateToggle = new System.Windows.Forms.TextBox();
            this.lblRegPDAux2FlowRateToggle = new System.Windows.Forms.Label();
            this.gbxRegPDCalibInformation = new System.Windows.Forms.GroupBox();
            this.cboRegPDUnitOfMeasure2 = new C1.Win.C1List.C1Combo();
            this.label1 = new System.Windows.Forms.Label();
            this.gbxRegPDProdInformation = new System.Windows.Forms.GroupBox();
            this.cboRegPDUnitOfMeasure = new C1.Win.C1List.C1Combo();
            this.lblRegPDUnitOfMeasure = new System.Windows.Forms.Label();
            this.cboRegPDCalibrationNumber = new C1.Win.C1List.C1Combo();
            this.cboRegPDTaxCategoryNumber = new C1.Win.C1List.C1Combo();
            this.cboRegPDCashDiscountNumber = new C1.Win.C1List.C1Combo();
            this.cboRegPDVolumeDiscountNumber = new C1.Win.C1List.C1Combo();
            this.cboRegPDProductNumber = new C1.Win.C1List.C1Combo();
            this.txtRegPDPricePerUnit2 = new System.Windows.Forms.TextBox();
            this.txtRegPDVolumeDiscountName = new System.Windows.Forms.TextBox();
            this.txtRegPDCashDiscountName = new System.Windows.Forms.TextBox();
            this.txtRegPDTaxCategoryName = new System.Windows.Forms.TextBox();
            this.txtRegPDCalibrationName = new System.Windows.Forms.TextBox();
            this.txtRegPDProductName = new System.Windows.Forms.TextBox();
            this.txtRegPDProductCode = new System.Windows.Forms.TextBox();
            this.lblRegPDProductCode = new System.Windows.Forms.Label();
            this.lblRegPDVolumeDiscountNumber = new System.Windows.Forms.Label();
            this.lblRegPDVolumeDiscountName = new System.Windows.Forms.Label();
            this.lblRegPDProductName = new System.Windows.Forms.Label();
            this.lblRegPDCalibrationNumber = new System.Windows.Forms.Label();
            this.lblRegPDCalibrationName = new System.Windows.Forms.Label();
            this.lblRegPDTaxCategoryNumber = new System.Windows.Forms.Label();
            this.lblRegPDTaxCategoryName = new System.Windows.Forms.Label();
            this.lblRegPDCashDiscountNumber = new System.Windows.Forms.Label();
            this.lblRegPDCashDiscountName = new System.Windows.Forms.Label();
            this.lblRegPDPricePerUnit2 = new System.Windows.Forms.Label();
            this.lblRegPDProductNumber = new System.Windows.Forms.Label();

            this.gbxRegPDPriceTax.SuspendLayout();
            this.gbxRegPDPresetDelivery.SuspendLayout();
            this.gbxRegPDShiftInformation.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDClearShift)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDProduct)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDAuxiliaryOutput2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDAuxiliaryOutput1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSPresetType)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDType)).BeginInit();
            this.gbxRegPDMiscInformation.SuspendLayout();
            this.gbxRegPDCalibInformation.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDUnitOfMeasure2)).BeginInit();
            this.gbxRegPDProdInformation.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDUnitOfMeasure)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDCalibrationNumber)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDTaxCategoryNumber)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDCashDiscountNumber)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDVolumeDiscountNumber)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDProductNumber)).BeginInit();
            this.SuspendLayout();
            // 
            // lblRegGSNoFlowTimer
            // 
            this.lblRegGSNoFlowTimer.AutoSize = true;
            this.lblRegGSNoFlowTimer.Location = new System.Drawing.Point(238, 55);
            this.lblRegGSNoFlowTimer.Name = "lblRegGSNoFlowTimer";
            this.lblRegGSNoFlowTimer.Size = new System.Drawing.Size(78, 13);
            this.lblRegGSNoFlowTimer.TabIndex = 94;
            this.lblRegGSNoFlowTimer.Text = "No Flow Timer:";
            // 
            // lblRegGSPresetType
            // 
            this.lblRegGSPresetType.AutoSize = true;
            this.lblRegGSPresetType.Location = new System.Drawing.Point(249, 27);
            this.lblRegGSPresetType.Name = "lblRegGSPresetType";
            this.lblRegGSPresetType.Size = new System.Drawing.Size(67, 13);
            this.lblRegGSPresetType.TabIndex = 96;
            this.lblRegGSPresetType.Text = "Preset Type:";
            // 
            // txtRegPDNoFlowTimer
            // 
            this.txtRegPDNoFlowTimer.AccessibleName = "No Flow Timer";
            this.txtRegPDNoFlowTimer.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDNoFlowTimer.Location = new System.Drawing.Point(316, 52);
            this.txtRegPDNoFlowTimer.MaxLength = 3;
            this.txtRegPDNoFlowTimer.Name = "txtRegPDNoFlowTimer";
            this.txtRegPDNoFlowTimer.Size = new System.Drawing.Size(45, 20);
            this.txtRegPDNoFlowTimer.TabIndex = 9;
            // 
            // btnRegPDCancel
            // 
            this.btnRegPDCancel.Location = new System.Drawing.Point(592, 417);
            this.btnRegPDCancel.Name = "btnRegPDCancel";
            this.btnRegPDCancel.Size = new System.Drawing.Size(84, 23);
            this.btnRegPDCancel.TabIndex = 12;
            this.btnRegPDCancel.Text = "Restore";
            this.btnRegPDCancel.UseVisualStyleBackColor = true;
            this.btnRegPDCancel.Click += new System.EventHandler(this.btnRegPDCancel_Click);
            // 
            // lblRegPDAuxiliaryOutput2
            // 
            this.lblRegPDAuxiliaryOutput2.AutoSize = true;
            this.lblRegPDAuxiliaryOutput2.Location = new System.Drawing.Point(6, 55);
            this.lblRegPDAuxiliaryOutput2.Name = "lblRegPDAuxiliaryOutput2";
            this.lblRegPDAuxiliaryOutput2.Size = new System.Drawing.Size(72, 13);
            this.lblRegPDAuxiliaryOutput2.TabIndex = 175;
            this.lblRegPDAuxiliaryOutput2.Text = "Aux Output 2:";
            // 
            // lblRegPDAuxiliaryOutput1
            // 
            this.lblRegPDAuxiliaryOutput1.AutoSize = true;
            this.lblRegPDAuxiliaryOutput1.Location = new System.Drawing.Point(6, 27);
            this.lblRegPDAuxiliaryOutput1.Name = "lblRegPDAuxiliaryOutput1";
            this.lblRegPDAuxiliaryOutput1.Size = new System.Drawing.Size(72, 13);
            this.lblRegPDAuxiliaryOutput1.TabIndex = 174;
            this.lblRegPDAuxiliaryOutput1.Text = "Aux Output 1:";
            // 
            // gbxRegPDPriceTax
            // 
            this.gbxRegPDPriceTax.Controls.Add(this.txtRegPDPercentTax);
            this.gbxRegPDPriceTax.Controls.Add(this.lblRegPDPercentTax);
            this.gbxRegPDPriceTax.Controls.Add(this.txtRegPDTaxPerUnit);
            this.gbxRegPDPriceTax.Controls.Add(this.lblRegPDTaxPerUnit);
            this.gbxRegPDPriceTax.Controls.Add(this.txtRegPDPricePerUnit);
            this.gbxRegPDPriceTax.Controls.Add(this.lblRegPDPricePerUnit);
            this.gbxRegPDPriceTax.Location = new System.Drawing.Point(3, 6);
            this.gbxRegPDPriceTax.Name = "gbxRegPDPriceTax";
            this.gbxRegPDPriceTax.Size = new System.Drawing.Size(408, 73);
            this.gbxRegPDPriceTax.TabIndex = 1;
            this.gbxRegPDPriceTax.TabStop = false;
            this.gbxRegPDPriceTax.Text = "Price - Tax";
            // 
            // txtRegPDPercentTax
            // 
            this.txtRegPDPercentTax.AccessibleName = "% Tax";
            this.txtRegPDPercentTax.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDPercentTax.Location = new System.Drawing.Point(63, 48);
            this.txtRegPDPercentTax.MaxLength = 5;
            this.txtRegPDPercentTax.Name = "txtRegPDPercentTax";
            this.txtRegPDPercentTax.Size = new System.Drawing.Size(45, 20);
            this.txtRegPDPercentTax.TabIndex = 2;
            // 
            // lblRegPDPercentTax
            // 
            this.lblRegPDPercentTax.AutoSize = true;
            this.lblRegPDPercentTax.Location = new System.Drawing.Point(22, 51);
            this.lblRegPDPercentTax.Name = "lblRegPDPercentTax";
            this.lblRegPDPercentTax.Size = new System.Drawing.Size(39, 13);
            this.lblRegPDPercentTax.TabIndex = 182;
            this.lblRegPDPercentTax.Text = "% Tax:";
            // 
            // txtRegPDTaxPerUnit
            // 
            this.txtRegPDTaxPerUnit.AccessibleName = "Tax/Unit";
            this.txtRegPDTaxPerUnit.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDTaxPerUnit.Location = new System.Drawing.Point(310, 21);
            this.txtRegPDTaxPerUnit.MaxLength = 5;
            this.txtRegPDTaxPerUnit.Name = "txtRegPDTaxPerUnit";
            this.txtRegPDTaxPerUnit.Size = new System.Drawing.Size(45, 20);
            this.txtRegPDTaxPerUnit.TabIndex = 1;
            // 
            // lblRegPDTaxPerUnit
            // 
            this.lblRegPDTaxPerUnit.AutoSize = true;
            this.lblRegPDTaxPerUnit.Location = new System.Drawing.Point(258, 24);
            this.lblRegPDTaxPerUnit.Name = "lblRegPDTaxPerUnit";
            this.lblRegPDTaxPerUnit.Size = new System.Drawing.Size(52, 13);
            this.lblRegPDTaxPerUnit.TabIndex = 180;
            this.lblRegPDTaxPerUnit.Text = "Tax/Unit:";
            // 
            // txtRegPDPricePerUnit
            // 
            this.txtRegPDPricePerUnit.AccessibleName = "Price/Unit";
            this.txtRegPDPricePerUnit.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDPricePerUnit.Location = new System.Drawing.Point(63, 21);
            this.txtRegPDPricePerUnit.MaxLength = 5;
            this.txtRegPDPricePerUnit.Name = "txtRegPDPricePerUnit";
            this.txtRegPDPricePerUnit.Size = new System.Drawing.Size(45, 20);
            this.txtRegPDPricePerUnit.TabIndex = 0;
            // 
            // lblRegPDPricePerUnit
            // 
            this.lblRegPDPricePerUnit.AutoSize = true;
            this.lblRegPDPricePerUnit.Location = new System.Drawing.Point(3, 24);
            this.lblRegPDPricePerUnit.Name = "lblRegPDPricePerUnit";
            this.lblRegPDPricePerUnit.Size = new System.Drawing.Size(58, 13);
            this.lblRegPDPricePerUnit.TabIndex = 178;
            this.lblRegPDPricePerUnit.Text = "Price/Unit:";
            // 
            // gbxRegPDPresetDelivery
            // 
            this.gbxRegPDPresetDelivery.Controls.Add(this.txtRegPDNetPreset);
            this.gbxRegPDPresetDelivery.Controls.Add(this.lblRegPDNetPreset);
            this.gbxRegPDPresetDelivery.Controls.Add(this.txtRegPDGrossPreset);
            this.gbxRegPDPresetDelivery.Controls.Add(this.lblRegPDGrossPreset);
            this.gbxRegPDPresetDelivery.Controls.Add(this.txtRegPDPricePreset);
            this.gbxRegPDPresetDelivery.Controls.Add(this.lblRegPDPricePreset);
            this.gbxRegPDPresetDelivery.Controls.Add(this.txtRegPDNetDelivery);
            this.gbxRegPDPresetDelivery.Controls.Add(this.lblRegPDDelivery3);
            this.gbxRegPDPresetDelivery.Controls.Add(this.txtRegPDGrossDelivery);
            this.gbxRegPDPresetDelivery.Controls.Add(this.lblRegPDDelivery2);
            this.gbxRegPDPresetDelivery.Controls.Add(this.txtRegPDDeliveryPrice);
            this.gbxRegPDPresetDelivery.Controls.Add(this.lblRegPDDelivery1);
            this.gbxRegPDPresetDelivery.Location = new System.Drawing.Point(3, 85);
            this.gbxRegPDPresetDelivery.Name = "gbxRegPDPresetDelivery";
            this.gbxRegPDPresetDelivery.Size = new System.Drawing.Size(408, 104);
            this.gbxRegPDPresetDelivery.TabIndex = 2;
            this.gbxRegPDPresetDelivery.TabStop = false;
            this.gbxRegPDPresetDelivery.Text = "Preset Delivery";
            // 
            // txtRegPDNetPreset
            // 
            this.txtRegPDNetPreset.AccessibleName = "Net Preset";
            this.txtRegPDNetPreset.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDNetPreset.Location = new System.Drawing.Point(310, 73);
            this.txtRegPDNetPreset.MaxLength = 7;
            this.txtRegPDNetPreset.Name = "txtRegPDNetPreset";
            this.txtRegPDNetPreset.Size = new System.Drawing.Size(54, 20);
            this.txtRegPDNetPreset.TabIndex = 5;
            this.txtRegPDNetPreset.Leave += new System.EventHandler(this.txtRegPDNetPreset_Leave);
            // 
            // lblRegPDNetPreset
            // 
            this.lblRegPDNetPreset.AutoSize = true;
            this.lblRegPDNetPreset.Location = new System.Drawing.Point(250, 76);
            this.lblRegPDNetPreset.Name = "lblRegPDNetPreset";
            this.lblRegPDNetPreset.Size = new System.Drawing.Size(60, 13);
            this.lblRegPDNetPreset.TabIndex = 194;
            this.lblRegPDNetPreset.Text = "Net Preset:";
            // 
            // txtRegPDGrossPreset
            // 
            this.txtRegPDGrossPreset.AccessibleName = "Gross Preset";
            this.txtRegPDGrossPreset.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDGrossPreset.Location = new System.Drawing.Point(310, 46);
            this.txtRegPDGrossPreset.MaxLength = 7;
            this.txtRegPDGrossPreset.Name = "txtRegPDGrossPreset";
            this.txtRegPDGrossPreset.Size = new System.Drawing.Size(54, 20);
            this.txtRegPDGrossPreset.TabIndex = 3;
            this.txtRegPDGrossPreset.Leave += new System.EventHandler(this.txtRegPDGrossPreset_Leave);
            // 
            // lblRegPDGrossPreset
            // 
            this.lblRegPDGrossPreset.AutoSize = true;
            this.lblRegPDGrossPreset.Location = new System.Drawing.Point(240, 49);
            this.lblRegPDGrossPreset.Name = "lblRegPDGrossPreset";
            this.lblRegPDGrossPreset.Size = new System.Drawing.Size(70, 13);
            this.lblRegPDGrossPreset.TabIndex = 192;
            this.lblRegPDGrossPreset.Text = "Gross Preset:";
            // 
            // txtRegPDPricePreset
            // 
            this.txtRegPDPricePreset.AccessibleName = "Price Preset";
            this.txtRegPDPricePreset.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDPricePreset.Location = new System.Drawing.Point(310, 20);
            this.txtRegPDPricePreset.MaxLength = 7;
            this.txtRegPDPricePreset.Name = "txtRegPDPricePreset";
            this.txtRegPDPricePreset.Size = new System.Drawing.Size(54, 20);
            this.txtRegPDPricePreset.TabIndex = 1;
            this.txtRegPDPricePreset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.txtRegPDPricePreset.Leave += new System.EventHandler(this.txtRegPDPricePreset_Leave);
            // 
            // lblRegPDPricePreset
            // 
            this.lblRegPDPricePreset.AutoSize = true;
            this.lblRegPDPricePreset.Location = new System.Drawing.Point(243, 23);
            this.lblRegPDPricePreset.Name = "lblRegPDPricePreset";
            this.lblRegPDPricePreset.Size = new System.Drawing.Size(67, 13);
            this.lblRegPDPricePreset.TabIndex = 190;
            this.lblRegPDPricePreset.Text = "Price Preset:";
            // 
            // txtRegPDNetDelivery
            // 
            this.txtRegPDNetDelivery.AccessibleName = "Net";
            this.txtRegPDNetDelivery.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDNetDelivery.Location = new System.Drawing.Point(63, 74);
            this.txtRegPDNetDelivery.MaxLength = 3;
            this.txtRegPDNetDelivery.Name = "txtRegPDNetDelivery";
            this.txtRegPDNetDelivery.ReadOnly = true;
            this.txtRegPDNetDelivery.Size = new System.Drawing.Size(45, 20);
            this.txtRegPDNetDelivery.TabIndex = 4;
            this.txtRegPDNetDelivery.TabStop = false;
            // 
            // lblRegPDDelivery3
            // 
            this.lblRegPDDelivery3.AutoSize = true;
            this.lblRegPDDelivery3.Location = new System.Drawing.Point(34, 77);
            this.lblRegPDDelivery3.Name = "lblRegPDDelivery3";
            this.lblRegPDDelivery3.Size = new System.Drawing.Size(27, 13);
            this.lblRegPDDelivery3.TabIndex = 188;
            this.lblRegPDDelivery3.Text = "Net:";
            // 
            // txtRegPDGrossDelivery
            // 
            this.txtRegPDGrossDelivery.AccessibleName = "Gross";
            this.txtRegPDGrossDelivery.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDGrossDelivery.Location = new System.Drawing.Point(63, 47);
            this.txtRegPDGrossDelivery.MaxLength = 3;
            this.txtRegPDGrossDelivery.Name = "txtRegPDGrossDelivery";
            this.txtRegPDGrossDelivery.ReadOnly = true;
            this.txtRegPDGrossDelivery.Size = new System.Drawing.Size(45, 20);
            this.txtRegPDGrossDelivery.TabIndex = 2;
            this.txtRegPDGrossDelivery.TabStop = false;
            // 
            // lblRegPDDelivery2
            // 
            this.lblRegPDDelivery2.AutoSize = true;
            this.lblRegPDDelivery2.Location = new System.Drawing.Point(24, 50);
            this.lblRegPDDelivery2.Name = "lblRegPDDelivery2";
            this.lblRegPDDelivery2.Size = new System.Drawing.Size(37, 13);
            this.lblRegPDDelivery2.TabIndex = 186;
            this.lblRegPDDelivery2.Text = "Gross:";
            // 
            // txtRegPDDeliveryPrice
            // 
            this.txtRegPDDeliveryPrice.AccessibleName = "Subtotal";
            this.txtRegPDDeliveryPrice.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDDeliveryPrice.Location = new System.Drawing.Point(63, 20);
            this.txtRegPDDeliveryPrice.MaxLength = 3;
            this.txtRegPDDeliveryPrice.Name = "txtRegPDDeliveryPrice";
            this.txtRegPDDeliveryPrice.ReadOnly = true;
            this.txtRegPDDeliveryPrice.Size = new System.Drawing.Size(45, 20);
            this.txtRegPDDeliveryPrice.TabIndex = 0;
            this.txtRegPDDeliveryPrice.TabStop = false;
            // 
            // lblRegPDDelivery1
            // 
            this.lblRegPDDelivery1.AutoSize = true;
            this.lblRegPDDelivery1.Location = new System.Drawing.Point(12, 23);
            this.lblRegPDDelivery1.Name = "lblRegPDDelivery1";
            this.lblRegPDDelivery1.Size = new System.Drawing.Size(49, 13);
            this.lblRegPDDelivery1.TabIndex = 184;
            this.lblRegPDDelivery1.Text = "Subtotal:";
            // 
            // gbxRegPDShiftInformation
            // 
            this.gbxRegPDShiftInformation.Controls.Add(this.cboRegPDClearShift);
            this.gbxRegPDShiftInformation.Controls.Add(this.lblRegPDClearShift);
            this.gbxRegPDShiftInformation.Controls.Add(this.txtRegPDShiftGross);
            this.gbxRegPDShiftInformation.Controls.Add(this.lblRegPDShiftGross);
            this.gbxRegPDShiftInformation.Controls.Add(this.txtRegPDShiftNet);
            this.gbxRegPDShiftInformation.Controls.Add(this.lblRegPDShiftNet);
            this.gbxRegPDShiftInformation.Controls.Add(this.txtRegPDDeliveries);
            this.gbxRegPDShiftInformation.Controls.Add(this.lblRegPDDeliveries);
            this.gbxRegPDShiftInformation.Controls.Add(this.txtRegPDShiftStart);
            this.gbxRegPDShiftInformation.Controls.Add(this.lblRegPDShiftStart);
            this.gbxRegPDShiftInformation.Location = new System.Drawing.Point(3, 195);
            this.gbxRegPDShiftInformation.Name = "gbxRegPDShiftInformation";
            this.gbxRegPDShiftInformation.Size = new System.Drawing.Size(408, 101);
            this.gbxRegPDShiftInformation.TabIndex = 3;
            this.gbxRegPDShiftInformation.TabStop = false;
            this.gbxRegPDShiftInformation.Text = "Shift Information";
            // 
            // cboRegPDClearShift
            // 
            this.cboRegPDClearShift.AccessibleName = "Clear Shift?";
            this.cboRegPDClearShift.AddItemSeparator = ';';
            this.cboRegPDClearShift.AllowColMove = false;
            this.cboRegPDClearShift.AllowSort = false;
            this.cboRegPDClearShift.AlternatingRows = true;
            this.cboRegPDClearShift.AutoSize = false;
            this.cboRegPDClearShift.Caption = "";
            this.cboRegPDClearShift.CaptionHeight = 17;
            this.cboRegPDClearShift.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegPDClearShift.ColumnCaptionHeight = 17;
            this.cboRegPDClearShift.ColumnFooterHeight = 17;
            this.cboRegPDClearShift.ColumnHeaders = false;
            this.cboRegPDClearShift.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegPDClearShift.ContentHeight = 15;
            this.cboRegPDClearShift.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegPDClearShift.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegPDClearShift.DefColWidth = 20;
            this.cboRegPDClearShift.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegPDClearShift.EditorFont = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDClearShift.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegPDClearShift.EditorHeight = 15;
            this.cboRegPDClearShift.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDClearShift.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegPDClearShift.Images"))));
            this.cboRegPDClearShift.ItemHeight = 15;
            this.cboRegPDClearShift.Location = new System.Drawing.Point(310, 73);
            this.cboRegPDClearShift.MatchEntryTimeout = ((long)(2000));
            this.cboRegPDClearShift.MaxDropDownItems = ((short)(10));
            this.cboRegPDClearShift.MaxLength = 32767;
            this.cboRegPDClearShift.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegPDClearShift.Name = "cboRegPDClearShift";
            this.cboRegPDClearShift.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegPDClearShift.Size = new System.Drawing.Size(54, 21);
            this.cboRegPDClearShift.TabIndex = 4;
            this.cboRegPDClearShift.PropBag = resources.GetString("cboRegPDClearShift.PropBag");
            // 
            // lblRegPDClearShift
            // 
            this.lblRegPDClearShift.AutoSize = true;
            this.lblRegPDClearShift.Location = new System.Drawing.Point(249, 76);
            this.lblRegPDClearShift.Name = "lblRegPDClearShift";
            this.lblRegPDClearShift.Size = new System.Drawing.Size(61, 13);
            this.lblRegPDClearShift.TabIndex = 206;
            this.lblRegPDClearShift.Text = "Clear Shift?";
            // 
            // txtRegPDShiftGross
            // 
            this.txtRegPDShiftGross.AccessibleName = "Shift Gross";
            this.txtRegPDShiftGross.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDShiftGross.Location = new System.Drawing.Point(310, 46);
            this.txtRegPDShiftGross.MaxLength = 3;
            this.txtRegPDShiftGross.Name = "txtRegPDShiftGross";
            this.txtRegPDShiftGross.ReadOnly = true;
            this.txtRegPDShiftGross.Size = new System.Drawing.Size(45, 20);
            this.txtRegPDShiftGross.TabIndex = 2;
            this.txtRegPDShiftGross.TabStop = false;
            // 
            // lblRegPDShiftGross
            // 
            this.lblRegPDShiftGross.AutoSize = true;
            this.lblRegPDShiftGross.Location = new System.Drawing.Point(249, 49);
            this.lblRegPDShiftGross.Name = "lblRegPDShiftGross";
            this.lblRegPDShiftGross.Size = new System.Drawing.Size(61, 13);
            this.lblRegPDShiftGross.TabIndex = 204;
            this.lblRegPDShiftGross.Text = "Shift Gross:";
            // 
            // txtRegPDShiftNet
            // 
            this.txtRegPDShiftNet.AccessibleName = "Shift Net";
            this.txtRegPDShiftNet.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDShiftNet.Location = new System.Drawing.Point(62, 73);
            this.txtRegPDShiftNet.MaxLength = 3;
            this.txtRegPDShiftNet.Name = "txtRegPDShiftNet";
            this.txtRegPDShiftNet.ReadOnly = true;
            this.txtRegPDShiftNet.Size = new System.Drawing.Size(45, 20);
            this.txtRegPDShiftNet.TabIndex = 3;
            this.txtRegPDShiftNet.TabStop = false;
            // 
            // lblRegPDShiftNet
            // 
            this.lblRegPDShiftNet.AutoSize = true;
            this.lblRegPDShiftNet.Location = new System.Drawing.Point(9, 76);
            this.lblRegPDShiftNet.Name = "lblRegPDShiftNet";
            this.lblRegPDShiftNet.Size = new System.Drawing.Size(51, 13);
            this.lblRegPDShiftNet.TabIndex = 200;
            this.lblRegPDShiftNet.Text = "Shift Net:";
            // 
            // txtRegPDDeliveries
            // 
            this.txtRegPDDeliveries.AccessibleName = "Deliveries";
            this.txtRegPDDeliveries.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDDeliveries.Location = new System.Drawing.Point(62, 46);
            this.txtRegPDDeliveries.MaxLength = 3;
            this.txtRegPDDeliveries.Name = "txtRegPDDeliveries";
            this.txtRegPDDeliveries.ReadOnly = true;
            this.txtRegPDDeliveries.Size = new System.Drawing.Size(45, 20);
            this.txtRegPDDeliveries.TabIndex = 1;
            this.txtRegPDDeliveries.TabStop = false;
            // 
            // lblRegPDDeliveries
            // 
            this.lblRegPDDeliveries.AutoSize = true;
            this.lblRegPDDeliveries.Location = new System.Drawing.Point(4, 49);
            this.lblRegPDDeliveries.Name = "lblRegPDDeliveries";
            this.lblRegPDDeliveries.Size = new System.Drawing.Size(56, 13);
            this.lblRegPDDeliveries.TabIndex = 198;
            this.lblRegPDDeliveries.Text = "Deliveries:";
            // 
            // txtRegPDShiftStart
            // 
            this.txtRegPDShiftStart.AccessibleName = "Shift Start";
            this.txtRegPDShiftStart.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDShiftStart.Location = new System.Drawing.Point(62, 19);
            this.txtRegPDShiftStart.MaxLength = 3;
            this.txtRegPDShiftStart.Name = "txtRegPDShiftStart";
            this.txtRegPDShiftStart.ReadOnly = true;
            this.txtRegPDShiftStart.Size = new System.Drawing.Size(166, 20);
            this.txtRegPDShiftStart.TabIndex = 0;
            this.txtRegPDShiftStart.TabStop = false;
            // 
            // lblRegPDShiftStart
            // 
            this.lblRegPDShiftStart.AutoSize = true;
            this.lblRegPDShiftStart.Location = new System.Drawing.Point(4, 22);
            this.lblRegPDShiftStart.Name = "lblRegPDShiftStart";
            this.lblRegPDShiftStart.Size = new System.Drawing.Size(56, 13);
            this.lblRegPDShiftStart.TabIndex = 196;
            this.lblRegPDShiftStart.Text = "Shift Start:";
            // 
            // lblRegPDProduct
            // 
            this.lblRegPDProduct.AutoSize = true;
            this.lblRegPDProduct.Location = new System.Drawing.Point(37, 30);
            this.lblRegPDProduct.Name = "lblRegPDProduct";
            this.lblRegPDProduct.Size = new System.Drawing.Size(59, 13);
            this.lblRegPDProduct.TabIndex = 188;
            this.lblRegPDProduct.Text = "Calibration:";
            // 
            // txtRegPDCode
            // 
            this.txtRegPDCode.AccessibleName = "Code";
            this.txtRegPDCode.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDCode.Location = new System.Drawing.Point(102, 55);
            this.txtRegPDCode.MaxLength = 5;
            this.txtRegPDCode.Name = "txtRegPDCode";
            this.txtRegPDCode.Size = new System.Drawing.Size(45, 20);
            this.txtRegPDCode.TabIndex = 5;
            // 
            // lblRegPDCode
            // 
            this.lblRegPDCode.AutoSize = true;
            this.lblRegPDCode.Location = new System.Drawing.Point(61, 58);
            this.lblRegPDCode.Name = "lblRegPDCode";
            this.lblRegPDCode.Size = new System.Drawing.Size(35, 13);
            this.lblRegPDCode.TabIndex = 190;
            this.lblRegPDCode.Text = "Code:";
            // 
            // txtRegPDName
            // 
            this.txtRegPDName.AccessibleName = "Name";
            this.txtRegPDName.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDName.Location = new System.Drawing.Point(102, 82);
            this.txtRegPDName.MaxLength = 15;
            this.txtRegPDName.Name = "txtRegPDName";
            this.txtRegPDName.Size = new System.Drawing.Size(91, 20);
            this.txtRegPDName.TabIndex = 6;
            // 
            // lblRegPDName
            // 
            this.lblRegPDName.AutoSize = true;
            this.lblRegPDName.Location = new System.Drawing.Point(58, 85);
            this.lblRegPDName.Name = "lblRegPDName";
            this.lblRegPDName.Size = new System.Drawing.Size(38, 13);
            this.lblRegPDName.TabIndex = 192;
            this.lblRegPDName.Text = "Name:";
            // 
            // lblRegPDType
            // 
            this.lblRegPDType.AutoSize = true;
            this.lblRegPDType.Location = new System.Drawing.Point(62, 116);
            this.lblRegPDType.Name = "lblRegPDType";
            this.lblRegPDType.Size = new System.Drawing.Size(34, 13);
            this.lblRegPDType.TabIndex = 194;
            this.lblRegPDType.Text = "Type:";
            // 
            // cboRegPDProduct
            // 
            this.cboRegPDProduct.AccessibleName = "Calibration";
            this.cboRegPDProduct.AddItemSeparator = ';';
            this.cboRegPDProduct.AllowColMove = false;
            this.cboRegPDProduct.AllowSort = false;
            this.cboRegPDProduct.AlternatingRows = true;
            this.cboRegPDProduct.AutoSize = false;
            this.cboRegPDProduct.Caption = "";
            this.cboRegPDProduct.CaptionHeight = 17;
            this.cboRegPDProduct.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegPDProduct.ColumnCaptionHeight = 17;
            this.cboRegPDProduct.ColumnFooterHeight = 17;
            this.cboRegPDProduct.ColumnHeaders = false;
            this.cboRegPDProduct.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegPDProduct.ContentHeight = 15;
            this.cboRegPDProduct.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegPDProduct.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegPDProduct.DefColWidth = 20;
            this.cboRegPDProduct.DropdownPosition = C1.Win.C1List.DropdownPositionEnum.RightDown;
            this.cboRegPDProduct.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegPDProduct.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDProduct.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegPDProduct.EditorHeight = 15;
            this.cboRegPDProduct.Enabled = false;
            this.cboRegPDProduct.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDProduct.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegPDProduct.Images"))));
            this.cboRegPDProduct.ItemHeight = 15;
            this.cboRegPDProduct.Location = new System.Drawing.Point(102, 28);
            this.cboRegPDProduct.MatchEntryTimeout = ((long)(2000));
            this.cboRegPDProduct.MaxDropDownItems = ((short)(20));
            this.cboRegPDProduct.MaxLength = 32767;
            this.cboRegPDProduct.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegPDProduct.Name = "cboRegPDProduct";
            this.cboRegPDProduct.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegPDProduct.Size = new System.Drawing.Size(45, 21);
            this.cboRegPDProduct.TabIndex = 4;
            this.cboRegPDProduct.SelChange += new System.ComponentModel.CancelEventHandler(this.cboRegPDProduct_SelChange);
            this.cboRegPDProduct.BeforeOpen += new System.ComponentModel.CancelEventHandler(this.cboRegPDProduct_BeforeOpen);
            this.cboRegPDProduct.PropBag = resources.GetString("cboRegPDProduct.PropBag");
            // 
            // btnPOSPDApplyToLCR
            // 
            this.btnPOSPDApplyToLCR.Location = new System.Drawing.Point(682, 417);
            this.btnPOSPDApplyToLCR.Name = "btnPOSPDApplyToLCR";
            this.btnPOSPDApplyToLCR.Size = new System.Drawing.Size(84, 23);
            this.btnPOSPDApplyToLCR.TabIndex = 13;
            this.btnPOSPDApplyToLCR.Text = "Apply To LCR";
            this.ttpPresetAndDelivery.SetToolTip(this.btnPOSPDApplyToLCR, "Save field values on this window to LCR");
            this.btnPOSPDApplyToLCR.UseVisualStyleBackColor = true;
            this.btnPOSPDApplyToLCR.Click += new System.EventHandler(this.btnPOSPDApplyToLCR_Click);
            // 
            // cboRegPDAuxiliaryOutput2
            // 
            this.cboRegPDAuxiliaryOutput2.AccessibleName = "Aux Output 2";
            this.cboRegPDAuxiliaryOutput2.AddItemSeparator = ';';
            this.cboRegPDAuxiliaryOutput2.AllowColMove = false;
            this.cboRegPDAuxiliaryOutput2.AllowSort = false;
            this.cboRegPDAuxiliaryOutput2.AlternatingRows = true;
            this.cboRegPDAuxiliaryOutput2.AutoSize = false;
            this.cboRegPDAuxiliaryOutput2.Caption = "";
            this.cboRegPDAuxiliaryOutput2.CaptionHeight = 17;
            this.cboRegPDAuxiliaryOutput2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegPDAuxiliaryOutput2.ColumnCaptionHeight = 17;
            this.cboRegPDAuxiliaryOutput2.ColumnFooterHeight = 17;
            this.cboRegPDAuxiliaryOutput2.ColumnHeaders = false;
            this.cboRegPDAuxiliaryOutput2.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegPDAuxiliaryOutput2.ContentHeight = 15;
            this.cboRegPDAuxiliaryOutput2.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegPDAuxiliaryOutput2.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegPDAuxiliaryOutput2.DefColWidth = 20;
            this.cboRegPDAuxiliaryOutput2.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegPDAuxiliaryOutput2.EditorFont = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDAuxiliaryOutput2.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegPDAuxiliaryOutput2.EditorHeight = 15;
            this.cboRegPDAuxiliaryOutput2.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDAuxiliaryOutput2.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegPDAuxiliaryOutput2.Images"))));
            this.cboRegPDAuxiliaryOutput2.ItemHeight = 15;
            this.cboRegPDAuxiliaryOutput2.Location = new System.Drawing.Point(78, 52);
            this.cboRegPDAuxiliaryOutput2.MatchEntryTimeout = ((long)(2000));
            this.cboRegPDAuxiliaryOutput2.MaxDropDownItems = ((short)(10));
            this.cboRegPDAuxiliaryOutput2.MaxLength = 32767;
            this.cboRegPDAuxiliaryOutput2.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegPDAuxiliaryOutput2.Name = "cboRegPDAuxiliaryOutput2";
            this.cboRegPDAuxiliaryOutput2.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegPDAuxiliaryOutput2.Size = new System.Drawing.Size(159, 21);
            this.cboRegPDAuxiliaryOutput2.TabIndex = 11;
            this.cboRegPDAuxiliaryOutput2.PropBag = resources.GetString("cboRegPDAuxiliaryOutput2.PropBag");
            // 
            // cboRegPDAuxiliaryOutput1
            // 
            this.cboRegPDAuxiliaryOutput1.AccessibleName = "Aux Output 1";
            this.cboRegPDAuxiliaryOutput1.AddItemSeparator = ';';
            this.cboRegPDAuxiliaryOutput1.AllowColMove = false;
            this.cboRegPDAuxiliaryOutput1.AllowSort = false;
            this.cboRegPDAuxiliaryOutput1.AlternatingRows = true;
            this.cboRegPDAuxiliaryOutput1.AutoSize = false;
            this.cboRegPDAuxiliaryOutput1.Caption = "";
            this.cboRegPDAuxiliaryOutput1.CaptionHeight = 17;
            this.cboRegPDAuxiliaryOutput1.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegPDAuxiliaryOutput1.ColumnCaptionHeight = 17;
            this.cboRegPDAuxiliaryOutput1.ColumnFooterHeight = 17;
            this.cboRegPDAuxiliaryOutput1.ColumnHeaders = false;
            this.cboRegPDAuxiliaryOutput1.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegPDAuxiliaryOutput1.ContentHeight = 15;
            this.cboRegPDAuxiliaryOutput1.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegPDAuxiliaryOutput1.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegPDAuxiliaryOutput1.DefColWidth = 20;
            this.cboRegPDAuxiliaryOutput1.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegPDAuxiliaryOutput1.EditorFont = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDAuxiliaryOutput1.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegPDAuxiliaryOutput1.EditorHeight = 15;
            this.cboRegPDAuxiliaryOutput1.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDAuxiliaryOutput1.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegPDAuxiliaryOutput1.Images"))));
            this.cboRegPDAuxiliaryOutput1.ItemHeight = 15;
            this.cboRegPDAuxiliaryOutput1.Location = new System.Drawing.Point(78, 25);
            this.cboRegPDAuxiliaryOutput1.MatchEntryTimeout = ((long)(2000));
            this.cboRegPDAuxiliaryOutput1.MaxDropDownItems = ((short)(10));
            this.cboRegPDAuxiliaryOutput1.MaxLength = 32767;
            this.cboRegPDAuxiliaryOutput1.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegPDAuxiliaryOutput1.Name = "cboRegPDAuxiliaryOutput1";
            this.cboRegPDAuxiliaryOutput1.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegPDAuxiliaryOutput1.Size = new System.Drawing.Size(159, 21);
            this.cboRegPDAuxiliaryOutput1.TabIndex = 10;
            this.cboRegPDAuxiliaryOutput1.PropBag = resources.GetString("cboRegPDAuxiliaryOutput1.PropBag");
            // 
            // cboRegGSPresetType
            // 
            this.cboRegGSPresetType.AccessibleName = "Preset Type";
            this.cboRegGSPresetType.AddItemSeparator = ';';
            this.cboRegGSPresetType.AllowColMove = false;
            this.cboRegGSPresetType.AllowSort = false;
            this.cboRegGSPresetType.AlternatingRows = true;
            this.cboRegGSPresetType.Caption = "";
            this.cboRegGSPresetType.CaptionHeight = 17;
            this.cboRegGSPresetType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegGSPresetType.ColumnCaptionHeight = 17;
            this.cboRegGSPresetType.ColumnFooterHeight = 17;
            this.cboRegGSPresetType.ColumnHeaders = false;
            this.cboRegGSPresetType.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegGSPresetType.ContentHeight = 15;
            this.cboRegGSPresetType.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegGSPresetType.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegGSPresetType.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegGSPresetType.EditorFont = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegGSPresetType.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegGSPresetType.EditorHeight = 15;
            this.cboRegGSPresetType.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegGSPresetType.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegGSPresetType.Images"))));
            this.cboRegGSPresetType.ItemHeight = 15;
            this.cboRegGSPresetType.Location = new System.Drawing.Point(316, 25);
            this.cboRegGSPresetType.MatchEntryTimeout = ((long)(2000));
            this.cboRegGSPresetType.MaxDropDownItems = ((short)(10));
            this.cboRegGSPresetType.MaxLength = 32767;
            this.cboRegGSPresetType.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegGSPresetType.Name = "cboRegGSPresetType";
            this.cboRegGSPresetType.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegGSPresetType.Size = new System.Drawing.Size(92, 21);
            this.cboRegGSPresetType.TabIndex = 8;
            this.cboRegGSPresetType.PropBag = resources.GetString("cboRegGSPresetType.PropBag");
            // 
            // cboRegPDType
            // 
            this.cboRegPDType.AccessibleName = "Type";
            this.cboRegPDType.AddItemSeparator = ';';
            this.cboRegPDType.AllowColMove = false;
            this.cboRegPDType.AllowSort = false;
            this.cboRegPDType.AlternatingRows = true;
            this.cboRegPDType.Caption = "";
            this.cboRegPDType.CaptionHeight = 17;
            this.cboRegPDType.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegPDType.ColumnCaptionHeight = 17;
            this.cboRegPDType.ColumnFooterHeight = 17;
            this.cboRegPDType.ColumnHeaders = false;
            this.cboRegPDType.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegPDType.ContentHeight = 15;
            this.cboRegPDType.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegPDType.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegPDType.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegPDType.EditorFont = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDType.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegPDType.EditorHeight = 15;
            this.cboRegPDType.Enabled = false;
            this.cboRegPDType.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDType.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegPDType.Images"))));
            this.cboRegPDType.ItemHeight = 15;
            this.cboRegPDType.Location = new System.Drawing.Point(102, 108);
            this.cboRegPDType.MatchEntryTimeout = ((long)(2000));
            this.cboRegPDType.MaxDropDownItems = ((short)(10));
            this.cboRegPDType.MaxLength = 32767;
            this.cboRegPDType.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegPDType.Name = "cboRegPDType";
            this.cboRegPDType.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegPDType.Size = new System.Drawing.Size(102, 21);
            this.cboRegPDType.TabIndex = 7;
            this.cboRegPDType.PropBag = resources.GetString("cboRegPDType.PropBag");
            // 
            // txtRegPDAux1FlowRateToggle
            // 
            this.txtRegPDAux1FlowRateToggle.AccessibleName = "Aux 1 Flow Rate Toggle";
            this.txtRegPDAux1FlowRateToggle.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDAux1FlowRateToggle.Location = new System.Drawing.Point(110, 79);
            this.txtRegPDAux1FlowRateToggle.MaxLength = 6;
            this.txtRegPDAux1FlowRateToggle.Name = "txtRegPDAux1FlowRateToggle";
            this.txtRegPDAux1FlowRateToggle.ReadOnly = true;
            this.txtRegPDAux1FlowRateToggle.Size = new System.Drawing.Size(63, 20);
            this.txtRegPDAux1FlowRateToggle.TabIndex = 210;
            // 
            // lblRegPDFlowRateToggle
            // 
            this.lblRegPDFlowRateToggle.AutoSize = true;
            this.lblRegPDFlowRateToggle.Location = new System.Drawing.Point(6, 82);
            this.lblRegPDFlowRateToggle.Name = "lblRegPDFlowRateToggle";
            this.lblRegPDFlowRateToggle.Size = new System.Drawing.Size(98, 13);
            this.lblRegPDFlowRateToggle.TabIndex = 211;
            this.lblRegPDFlowRateToggle.Text = "Aux 1 Flow Toggle:";
            // 
            // gbxRegPDMiscInformation
            // 
            this.gbxRegPDMiscInformation.Controls.Add(this.txtRegPDAux2FlowRateToggle);
            this.gbxRegPDMiscInformation.Controls.Add(this.lblRegPDAux2FlowRateToggle);
            this.gbxRegPDMiscInformation.Controls.Add(this.lblRegGSPresetType);
            this.gbxRegPDMiscInformation.Controls.Add(this.txtRegPDNoFlowTimer);
            this.gbxRegPDMiscInformation.Controls.Add(this.lblRegGSNoFlowTimer);
            this.gbxRegPDMiscInformation.Controls.Add(this.txtRegPDAux1FlowRateToggle);
            this.gbxRegPDMiscInformation.Controls.Add(this.lblRegPDFlowRateToggle);
            this.gbxRegPDMiscInformation.Controls.Add(this.cboRegPDAuxiliaryOutput2);
            this.gbxRegPDMiscInformation.Controls.Add(this.cboRegPDAuxiliaryOutput1);
            this.gbxRegPDMiscInformation.Controls.Add(this.cboRegGSPresetType);
            this.gbxRegPDMiscInformation.Controls.Add(this.lblRegPDAuxiliaryOutput1);
            this.gbxRegPDMiscInformation.Controls.Add(this.lblRegPDAuxiliaryOutput2);
            this.gbxRegPDMiscInformation.Location = new System.Drawing.Point(3, 302);
            this.gbxRegPDMiscInformation.Name = "gbxRegPDMiscInformation";
            this.gbxRegPDMiscInformation.Size = new System.Drawing.Size(408, 105);
            this.gbxRegPDMiscInformation.TabIndex = 212;
            this.gbxRegPDMiscInformation.TabStop = false;
            this.gbxRegPDMiscInformation.Text = "Misc Information";
            // 
            // txtRegPDAux2FlowRateToggle
            // 
            this.txtRegPDAux2FlowRateToggle.AccessibleName = "Aux 2 Flow Rate Toggle";
            this.txtRegPDAux2FlowRateToggle.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDAux2FlowRateToggle.Location = new System.Drawing.Point(316, 79);
            this.txtRegPDAux2FlowRateToggle.MaxLength = 6;
            this.txtRegPDAux2FlowRateToggle.Name = "txtRegPDAux2FlowRateToggle";
            this.txtRegPDAux2FlowRateToggle.ReadOnly = true;
            this.txtRegPDAux2FlowRateToggle.Size = new System.Drawing.Size(63, 20);
            this.txtRegPDAux2FlowRateToggle.TabIndex = 213;
            // 
            // lblRegPDAux2FlowRateToggle
            // 
            this.lblRegPDAux2FlowRateToggle.AutoSize = true;
            this.lblRegPDAux2FlowRateToggle.Location = new System.Drawing.Point(218, 82);
            this.lblRegPDAux2FlowRateToggle.Name = "lblRegPDAux2FlowRateToggle";
            this.lblRegPDAux2FlowRateToggle.Size = new System.Drawing.Size(98, 13);
            this.lblRegPDAux2FlowRateToggle.TabIndex = 212;
            this.lblRegPDAux2FlowRateToggle.Text = "Aux 2 Flow Toggle:";
            // 
            // gbxRegPDCalibInformation
            // 
            this.gbxRegPDCalibInformation.Controls.Add(this.cboRegPDUnitOfMeasure2);
            this.gbxRegPDCalibInformation.Controls.Add(this.label1);
            this.gbxRegPDCalibInformation.Controls.Add(this.lblRegPDProduct);
            this.gbxRegPDCalibInformation.Controls.Add(this.cboRegPDProduct);
            this.gbxRegPDCalibInformation.Controls.Add(this.cboRegPDType);
            this.gbxRegPDCalibInformation.Controls.Add(this.lblRegPDCode);
            this.gbxRegPDCalibInformation.Controls.Add(this.txtRegPDCode);
            this.gbxRegPDCalibInformation.Controls.Add(this.lblRegPDName);
            this.gbxRegPDCalibInformation.Controls.Add(this.txtRegPDName);
            this.gbxRegPDCalibInformation.Controls.Add(this.lblRegPDType);
            this.gbxRegPDCalibInformation.Location = new System.Drawing.Point(417, 105);
            this.gbxRegPDCalibInformation.Name = "gbxRegPDCalibInformation";
            this.gbxRegPDCalibInformation.Size = new System.Drawing.Size(334, 170);
            this.gbxRegPDCalibInformation.TabIndex = 213;
            this.gbxRegPDCalibInformation.TabStop = false;
            this.gbxRegPDCalibInformation.Text = "Calibration Information";
            // 
            // cboRegPDUnitOfMeasure2
            // 
            this.cboRegPDUnitOfMeasure2.AccessibleName = "Unit of Measure";
            this.cboRegPDUnitOfMeasure2.AddItemSeparator = ';';
            this.cboRegPDUnitOfMeasure2.AllowColMove = false;
            this.cboRegPDUnitOfMeasure2.AllowSort = false;
            this.cboRegPDUnitOfMeasure2.AlternatingRows = true;
            this.cboRegPDUnitOfMeasure2.AutoSize = false;
            this.cboRegPDUnitOfMeasure2.Caption = "";
            this.cboRegPDUnitOfMeasure2.CaptionHeight = 17;
            this.cboRegPDUnitOfMeasure2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegPDUnitOfMeasure2.ColumnCaptionHeight = 17;
            this.cboRegPDUnitOfMeasure2.ColumnFooterHeight = 17;
            this.cboRegPDUnitOfMeasure2.ColumnHeaders = false;
            this.cboRegPDUnitOfMeasure2.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegPDUnitOfMeasure2.ContentHeight = 15;
            this.cboRegPDUnitOfMeasure2.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegPDUnitOfMeasure2.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegPDUnitOfMeasure2.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegPDUnitOfMeasure2.EditorFont = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDUnitOfMeasure2.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegPDUnitOfMeasure2.EditorHeight = 15;
            this.cboRegPDUnitOfMeasure2.Enabled = false;
            this.cboRegPDUnitOfMeasure2.ExtendRightColumn = true;
            this.cboRegPDUnitOfMeasure2.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDUnitOfMeasure2.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegPDUnitOfMeasure2.Images"))));
            this.cboRegPDUnitOfMeasure2.ItemHeight = 15;
            this.cboRegPDUnitOfMeasure2.Location = new System.Drawing.Point(102, 136);
            this.cboRegPDUnitOfMeasure2.MatchEntryTimeout = ((long)(2000));
            this.cboRegPDUnitOfMeasure2.MaxDropDownItems = ((short)(10));
            this.cboRegPDUnitOfMeasure2.MaxLength = 32767;
            this.cboRegPDUnitOfMeasure2.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegPDUnitOfMeasure2.Name = "cboRegPDUnitOfMeasure2";
            this.cboRegPDUnitOfMeasure2.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegPDUnitOfMeasure2.Size = new System.Drawing.Size(79, 21);
            this.cboRegPDUnitOfMeasure2.TabIndex = 195;
            this.cboRegPDUnitOfMeasure2.PropBag = resources.GetString("cboRegPDUnitOfMeasure2.PropBag");
            // 
            // label1
            // 
            this.label1.AutoSize = true;
            this.label1.Location = new System.Drawing.Point(11, 139);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(85, 13);
            this.label1.TabIndex = 196;
            this.label1.Text = "Unit of Measure:";
            // 
            // gbxRegPDProdInformation
            // 
            this.gbxRegPDProdInformation.Controls.Add(this.cboRegPDUnitOfMeasure);
            this.gbxRegPDProdInformation.Controls.Add(this.lblRegPDUnitOfMeasure);
            this.gbxRegPDProdInformation.Controls.Add(this.cboRegPDCalibrationNumber);
            this.gbxRegPDProdInformation.Controls.Add(this.cboRegPDTaxCategoryNumber);
            this.gbxRegPDProdInformation.Controls.Add(this.cboRegPDCashDiscountNumber);
            this.gbxRegPDProdInformation.Controls.Add(this.cboRegPDVolumeDiscountNumber);
            this.gbxRegPDProdInformation.Controls.Add(this.cboRegPDProductNumber);
            this.gbxRegPDProdInformation.Controls.Add(this.txtRegPDPricePerUnit2);
            this.gbxRegPDProdInformation.Controls.Add(this.txtRegPDVolumeDiscountName);
            this.gbxRegPDProdInformation.Controls.Add(this.txtRegPDCashDiscountName);
            this.gbxRegPDProdInformation.Controls.Add(this.txtRegPDTaxCategoryName);
            this.gbxRegPDProdInformation.Controls.Add(this.txtRegPDCalibrationName);
            this.gbxRegPDProdInformation.Controls.Add(this.txtRegPDProductName);
            this.gbxRegPDProdInformation.Controls.Add(this.txtRegPDProductCode);
            this.gbxRegPDProdInformation.Controls.Add(this.lblRegPDProductCode);
            this.gbxRegPDProdInformation.Controls.Add(this.lblRegPDVolumeDiscountNumber);
            this.gbxRegPDProdInformation.Controls.Add(this.lblRegPDVolumeDiscountName);
            this.gbxRegPDProdInformation.Controls.Add(this.lblRegPDProductName);
            this.gbxRegPDProdInformation.Controls.Add(this.lblRegPDCalibrationNumber);
            this.gbxRegPDProdInformation.Controls.Add(this.lblRegPDCalibrationName);
            this.gbxRegPDProdInformation.Controls.Add(this.lblRegPDTaxCategoryNumber);
            this.gbxRegPDProdInformation.Controls.Add(this.lblRegPDTaxCategoryName);
            this.gbxRegPDProdInformation.Controls.Add(this.lblRegPDCashDiscountNumber);
            this.gbxRegPDProdInformation.Controls.Add(this.lblRegPDCashDiscountName);
            this.gbxRegPDProdInformation.Controls.Add(this.lblRegPDPricePerUnit2);
            this.gbxRegPDProdInformation.Controls.Add(this.lblRegPDProductNumber);
            this.gbxRegPDProdInformation.Location = new System.Drawing.Point(417, 30);
            this.gbxRegPDProdInformation.Name = "gbxRegPDProdInformation";
            this.gbxRegPDProdInformation.Size = new System.Drawing.Size(349, 359);
            this.gbxRegPDProdInformation.TabIndex = 214;
            this.gbxRegPDProdInformation.TabStop = false;
            this.gbxRegPDProdInformation.Text = "Product Information";
            // 
            // cboRegPDUnitOfMeasure
            // 
            this.cboRegPDUnitOfMeasure.AccessibleName = "Unit of Measure";
            this.cboRegPDUnitOfMeasure.AddItemSeparator = ';';
            this.cboRegPDUnitOfMeasure.AllowColMove = false;
            this.cboRegPDUnitOfMeasure.AllowSort = false;
            this.cboRegPDUnitOfMeasure.AlternatingRows = true;
            this.cboRegPDUnitOfMeasure.AutoSize = false;
            this.cboRegPDUnitOfMeasure.Caption = "";
            this.cboRegPDUnitOfMeasure.CaptionHeight = 17;
            this.cboRegPDUnitOfMeasure.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegPDUnitOfMeasure.ColumnCaptionHeight = 17;
            this.cboRegPDUnitOfMeasure.ColumnFooterHeight = 17;
            this.cboRegPDUnitOfMeasure.ColumnHeaders = false;
            this.cboRegPDUnitOfMeasure.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegPDUnitOfMeasure.ContentHeight = 15;
            this.cboRegPDUnitOfMeasure.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegPDUnitOfMeasure.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegPDUnitOfMeasure.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegPDUnitOfMeasure.EditorFont = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDUnitOfMeasure.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegPDUnitOfMeasure.EditorHeight = 15;
            this.cboRegPDUnitOfMeasure.Enabled = false;
            this.cboRegPDUnitOfMeasure.ExtendRightColumn = true;
            this.cboRegPDUnitOfMeasure.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDUnitOfMeasure.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegPDUnitOfMeasure.Images"))));
            this.cboRegPDUnitOfMeasure.ItemHeight = 15;
            this.cboRegPDUnitOfMeasure.Location = new System.Drawing.Point(142, 331);
            this.cboRegPDUnitOfMeasure.MatchEntryTimeout = ((long)(2000));
            this.cboRegPDUnitOfMeasure.MaxDropDownItems = ((short)(10));
            this.cboRegPDUnitOfMeasure.MaxLength = 32767;
            this.cboRegPDUnitOfMeasure.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegPDUnitOfMeasure.Name = "cboRegPDUnitOfMeasure";
            this.cboRegPDUnitOfMeasure.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegPDUnitOfMeasure.Size = new System.Drawing.Size(79, 21);
            this.cboRegPDUnitOfMeasure.TabIndex = 38;
            this.cboRegPDUnitOfMeasure.PropBag = resources.GetString("cboRegPDUnitOfMeasure.PropBag");
            // 
            // lblRegPDUnitOfMeasure
            // 
            this.lblRegPDUnitOfMeasure.AutoSize = true;
            this.lblRegPDUnitOfMeasure.Location = new System.Drawing.Point(54, 332);
            this.lblRegPDUnitOfMeasure.Name = "lblRegPDUnitOfMeasure";
            this.lblRegPDUnitOfMeasure.Size = new System.Drawing.Size(85, 13);
            this.lblRegPDUnitOfMeasure.TabIndex = 39;
            this.lblRegPDUnitOfMeasure.Text = "Unit of Measure:";
            // 
            // cboRegPDCalibrationNumber
            // 
            this.cboRegPDCalibrationNumber.AccessibleName = "Calibration Number";
            this.cboRegPDCalibrationNumber.AddItemSeparator = ';';
            this.cboRegPDCalibrationNumber.AlternatingRows = true;
            this.cboRegPDCalibrationNumber.AutoSize = false;
            this.cboRegPDCalibrationNumber.Caption = "";
            this.cboRegPDCalibrationNumber.CaptionHeight = 17;
            this.cboRegPDCalibrationNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegPDCalibrationNumber.ColumnCaptionHeight = 17;
            this.cboRegPDCalibrationNumber.ColumnFooterHeight = 17;
            this.cboRegPDCalibrationNumber.ColumnHeaders = false;
            this.cboRegPDCalibrationNumber.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegPDCalibrationNumber.ContentHeight = 15;
            this.cboRegPDCalibrationNumber.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegPDCalibrationNumber.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegPDCalibrationNumber.DefColWidth = 20;
            this.cboRegPDCalibrationNumber.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegPDCalibrationNumber.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDCalibrationNumber.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegPDCalibrationNumber.EditorHeight = 15;
            this.cboRegPDCalibrationNumber.Enabled = false;
            this.cboRegPDCalibrationNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDCalibrationNumber.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegPDCalibrationNumber.Images"))));
            this.cboRegPDCalibrationNumber.ItemHeight = 15;
            this.cboRegPDCalibrationNumber.Location = new System.Drawing.Point(142, 96);
            this.cboRegPDCalibrationNumber.MatchEntryTimeout = ((long)(2000));
            this.cboRegPDCalibrationNumber.MaxDropDownItems = ((short)(10));
            this.cboRegPDCalibrationNumber.MaxLength = 32767;
            this.cboRegPDCalibrationNumber.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegPDCalibrationNumber.Name = "cboRegPDCalibrationNumber";
            this.cboRegPDCalibrationNumber.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegPDCalibrationNumber.Size = new System.Drawing.Size(47, 21);
            this.cboRegPDCalibrationNumber.TabIndex = 20;
            this.cboRegPDCalibrationNumber.PropBag = resources.GetString("cboRegPDCalibrationNumber.PropBag");
            // 
            // cboRegPDTaxCategoryNumber
            // 
            this.cboRegPDTaxCategoryNumber.AccessibleName = "Tax Category Number";
            this.cboRegPDTaxCategoryNumber.AddItemSeparator = ';';
            this.cboRegPDTaxCategoryNumber.AlternatingRows = true;
            this.cboRegPDTaxCategoryNumber.AutoSize = false;
            this.cboRegPDTaxCategoryNumber.Caption = "";
            this.cboRegPDTaxCategoryNumber.CaptionHeight = 17;
            this.cboRegPDTaxCategoryNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegPDTaxCategoryNumber.ColumnCaptionHeight = 17;
            this.cboRegPDTaxCategoryNumber.ColumnFooterHeight = 17;
            this.cboRegPDTaxCategoryNumber.ColumnHeaders = false;
            this.cboRegPDTaxCategoryNumber.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegPDTaxCategoryNumber.ContentHeight = 15;
            this.cboRegPDTaxCategoryNumber.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegPDTaxCategoryNumber.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegPDTaxCategoryNumber.DefColWidth = 20;
            this.cboRegPDTaxCategoryNumber.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegPDTaxCategoryNumber.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDTaxCategoryNumber.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegPDTaxCategoryNumber.EditorHeight = 15;
            this.cboRegPDTaxCategoryNumber.Enabled = false;
            this.cboRegPDTaxCategoryNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDTaxCategoryNumber.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegPDTaxCategoryNumber.Images"))));
            this.cboRegPDTaxCategoryNumber.ItemHeight = 15;
            this.cboRegPDTaxCategoryNumber.Location = new System.Drawing.Point(142, 148);
            this.cboRegPDTaxCategoryNumber.MatchEntryTimeout = ((long)(2000));
            this.cboRegPDTaxCategoryNumber.MaxDropDownItems = ((short)(10));
            this.cboRegPDTaxCategoryNumber.MaxLength = 32767;
            this.cboRegPDTaxCategoryNumber.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegPDTaxCategoryNumber.Name = "cboRegPDTaxCategoryNumber";
            this.cboRegPDTaxCategoryNumber.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegPDTaxCategoryNumber.Size = new System.Drawing.Size(47, 21);
            this.cboRegPDTaxCategoryNumber.TabIndex = 25;
            this.cboRegPDTaxCategoryNumber.PropBag = resources.GetString("cboRegPDTaxCategoryNumber.PropBag");
            // 
            // cboRegPDCashDiscountNumber
            // 
            this.cboRegPDCashDiscountNumber.AccessibleName = "Cash Discount Number";
            this.cboRegPDCashDiscountNumber.AddItemSeparator = ';';
            this.cboRegPDCashDiscountNumber.AlternatingRows = true;
            this.cboRegPDCashDiscountNumber.AutoSize = false;
            this.cboRegPDCashDiscountNumber.Caption = "";
            this.cboRegPDCashDiscountNumber.CaptionHeight = 17;
            this.cboRegPDCashDiscountNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegPDCashDiscountNumber.ColumnCaptionHeight = 17;
            this.cboRegPDCashDiscountNumber.ColumnFooterHeight = 17;
            this.cboRegPDCashDiscountNumber.ColumnHeaders = false;
            this.cboRegPDCashDiscountNumber.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegPDCashDiscountNumber.ContentHeight = 15;
            this.cboRegPDCashDiscountNumber.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegPDCashDiscountNumber.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegPDCashDiscountNumber.DefColWidth = 20;
            this.cboRegPDCashDiscountNumber.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegPDCashDiscountNumber.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDCashDiscountNumber.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegPDCashDiscountNumber.EditorHeight = 15;
            this.cboRegPDCashDiscountNumber.Enabled = false;
            this.cboRegPDCashDiscountNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDCashDiscountNumber.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegPDCashDiscountNumber.Images"))));
            this.cboRegPDCashDiscountNumber.ItemHeight = 15;
            this.cboRegPDCashDiscountNumber.Location = new System.Drawing.Point(142, 201);
            this.cboRegPDCashDiscountNumber.MatchEntryTimeout = ((long)(2000));
            this.cboRegPDCashDiscountNumber.MaxDropDownItems = ((short)(10));
            this.cboRegPDCashDiscountNumber.MaxLength = 32767;
            this.cboRegPDCashDiscountNumber.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegPDCashDiscountNumber.Name = "cboRegPDCashDiscountNumber";
            this.cboRegPDCashDiscountNumber.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegPDCashDiscountNumber.Size = new System.Drawing.Size(47, 21);
            this.cboRegPDCashDiscountNumber.TabIndex = 29;
            this.cboRegPDCashDiscountNumber.PropBag = resources.GetString("cboRegPDCashDiscountNumber.PropBag");
            // 
            // cboRegPDVolumeDiscountNumber
            // 
            this.cboRegPDVolumeDiscountNumber.AccessibleName = "Volume Discount Number";
            this.cboRegPDVolumeDiscountNumber.AddItemSeparator = ';';
            this.cboRegPDVolumeDiscountNumber.AlternatingRows = true;
            this.cboRegPDVolumeDiscountNumber.AutoSize = false;
            this.cboRegPDVolumeDiscountNumber.Caption = "";
            this.cboRegPDVolumeDiscountNumber.CaptionHeight = 17;
            this.cboRegPDVolumeDiscountNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegPDVolumeDiscountNumber.ColumnCaptionHeight = 17;
            this.cboRegPDVolumeDiscountNumber.ColumnFooterHeight = 17;
            this.cboRegPDVolumeDiscountNumber.ColumnHeaders = false;
            this.cboRegPDVolumeDiscountNumber.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegPDVolumeDiscountNumber.ContentHeight = 15;
            this.cboRegPDVolumeDiscountNumber.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegPDVolumeDiscountNumber.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegPDVolumeDiscountNumber.DefColWidth = 20;
            this.cboRegPDVolumeDiscountNumber.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegPDVolumeDiscountNumber.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDVolumeDiscountNumber.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegPDVolumeDiscountNumber.EditorHeight = 15;
            this.cboRegPDVolumeDiscountNumber.Enabled = false;
            this.cboRegPDVolumeDiscountNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDVolumeDiscountNumber.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegPDVolumeDiscountNumber.Images"))));
            this.cboRegPDVolumeDiscountNumber.ItemHeight = 15;
            this.cboRegPDVolumeDiscountNumber.Location = new System.Drawing.Point(142, 252);
            this.cboRegPDVolumeDiscountNumber.MatchEntryTimeout = ((long)(2000));
            this.cboRegPDVolumeDiscountNumber.MaxDropDownItems = ((short)(10));
            this.cboRegPDVolumeDiscountNumber.MaxLength = 32767;
            this.cboRegPDVolumeDiscountNumber.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegPDVolumeDiscountNumber.Name = "cboRegPDVolumeDiscountNumber";
            this.cboRegPDVolumeDiscountNumber.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegPDVolumeDiscountNumber.Size = new System.Drawing.Size(47, 21);
            this.cboRegPDVolumeDiscountNumber.TabIndex = 32;
            this.cboRegPDVolumeDiscountNumber.PropBag = resources.GetString("cboRegPDVolumeDiscountNumber.PropBag");
            // 
            // cboRegPDProductNumber
            // 
            this.cboRegPDProductNumber.AccessibleName = "Product Number";
            this.cboRegPDProductNumber.AddItemSeparator = ';';
            this.cboRegPDProductNumber.AllowColMove = false;
            this.cboRegPDProductNumber.AlternatingRows = true;
            this.cboRegPDProductNumber.AutoSize = false;
            this.cboRegPDProductNumber.Caption = "";
            this.cboRegPDProductNumber.CaptionHeight = 17;
            this.cboRegPDProductNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
            this.cboRegPDProductNumber.ColumnCaptionHeight = 17;
            this.cboRegPDProductNumber.ColumnFooterHeight = 17;
            this.cboRegPDProductNumber.ColumnHeaders = false;
            this.cboRegPDProductNumber.ColumnWidth = 100;
            this.cboRegPDProductNumber.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
            this.cboRegPDProductNumber.ContentHeight = 15;
            this.cboRegPDProductNumber.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
            this.cboRegPDProductNumber.DeadAreaBackColor = System.Drawing.Color.Empty;
            this.cboRegPDProductNumber.DefColWidth = 20;
            this.cboRegPDProductNumber.DropdownPosition = C1.Win.C1List.DropdownPositionEnum.LeftDown;
            this.cboRegPDProductNumber.EditorBackColor = System.Drawing.SystemColors.Window;
            this.cboRegPDProductNumber.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDProductNumber.EditorForeColor = System.Drawing.SystemColors.WindowText;
            this.cboRegPDProductNumber.EditorHeight = 15;
            this.cboRegPDProductNumber.Enabled = false;
            this.cboRegPDProductNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.cboRegPDProductNumber.Images.Add(((System.Drawing.Image)(resources.GetObject("cboRegPDProductNumber.Images"))));
            this.cboRegPDProductNumber.ItemHeight = 15;
            this.cboRegPDProductNumber.Location = new System.Drawing.Point(142, 18);
            this.cboRegPDProductNumber.MatchEntryTimeout = ((long)(2000));
            this.cboRegPDProductNumber.MaxDropDownItems = ((short)(10));
            this.cboRegPDProductNumber.MaxLength = 32767;
            this.cboRegPDProductNumber.MouseCursor = System.Windows.Forms.Cursors.Default;
            this.cboRegPDProductNumber.Name = "cboRegPDProductNumber";
            this.cboRegPDProductNumber.RowSubDividerColor = System.Drawing.Color.DarkGray;
            this.cboRegPDProductNumber.Size = new System.Drawing.Size(54, 21);
            this.cboRegPDProductNumber.TabIndex = 14;
            this.cboRegPDProductNumber.PropBag = resources.GetString("cboRegPDProductNumber.PropBag");
            // 
            // txtRegPDPricePerUnit2
            // 
            this.txtRegPDPricePerUnit2.AccessibleName = "Price/Unit";
            this.txtRegPDPricePerUnit2.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDPricePerUnit2.Location = new System.Drawing.Point(142, 305);
            this.txtRegPDPricePerUnit2.MaxLength = 10;
            this.txtRegPDPricePerUnit2.Name = "txtRegPDPricePerUnit2";
            this.txtRegPDPricePerUnit2.Size = new System.Drawing.Size(70, 20);
            this.txtRegPDPricePerUnit2.TabIndex = 36;
            // 
            // txtRegPDVolumeDiscountName
            // 
            this.txtRegPDVolumeDiscountName.AccessibleName = "Volume Discount Name";
            this.txtRegPDVolumeDiscountName.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDVolumeDiscountName.Location = new System.Drawing.Point(142, 279);
            this.txtRegPDVolumeDiscountName.Name = "txtRegPDVolumeDiscountName";
            this.txtRegPDVolumeDiscountName.ReadOnly = true;
            this.txtRegPDVolumeDiscountName.Size = new System.Drawing.Size(197, 20);
            this.txtRegPDVolumeDiscountName.TabIndex = 34;
            this.txtRegPDVolumeDiscountName.TabStop = false;
            // 
            // txtRegPDCashDiscountName
            // 
            this.txtRegPDCashDiscountName.AccessibleName = "Cash Discount Name";
            this.txtRegPDCashDiscountName.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDCashDiscountName.Location = new System.Drawing.Point(142, 227);
            this.txtRegPDCashDiscountName.Name = "txtRegPDCashDiscountName";
            this.txtRegPDCashDiscountName.ReadOnly = true;
            this.txtRegPDCashDiscountName.Size = new System.Drawing.Size(197, 20);
            this.txtRegPDCashDiscountName.TabIndex = 30;
            this.txtRegPDCashDiscountName.TabStop = false;
            // 
            // txtRegPDTaxCategoryName
            // 
            this.txtRegPDTaxCategoryName.AccessibleName = "Tax Category Name";
            this.txtRegPDTaxCategoryName.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDTaxCategoryName.Location = new System.Drawing.Point(142, 175);
            this.txtRegPDTaxCategoryName.Name = "txtRegPDTaxCategoryName";
            this.txtRegPDTaxCategoryName.ReadOnly = true;
            this.txtRegPDTaxCategoryName.Size = new System.Drawing.Size(197, 20);
            this.txtRegPDTaxCategoryName.TabIndex = 27;
            this.txtRegPDTaxCategoryName.TabStop = false;
            // 
            // txtRegPDCalibrationName
            // 
            this.txtRegPDCalibrationName.AccessibleName = "Calibration Name";
            this.txtRegPDCalibrationName.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDCalibrationName.Location = new System.Drawing.Point(142, 123);
            this.txtRegPDCalibrationName.Name = "txtRegPDCalibrationName";
            this.txtRegPDCalibrationName.ReadOnly = true;
            this.txtRegPDCalibrationName.Size = new System.Drawing.Size(197, 20);
            this.txtRegPDCalibrationName.TabIndex = 22;
            this.txtRegPDCalibrationName.TabStop = false;
            // 
            // txtRegPDProductName
            // 
            this.txtRegPDProductName.AccessibleName = "Product Name";
            this.txtRegPDProductName.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDProductName.Location = new System.Drawing.Point(142, 71);
            this.txtRegPDProductName.MaxLength = 25;
            this.txtRegPDProductName.Name = "txtRegPDProductName";
            this.txtRegPDProductName.Size = new System.Drawing.Size(197, 20);
            this.txtRegPDProductName.TabIndex = 19;
            // 
            // txtRegPDProductCode
            // 
            this.txtRegPDProductCode.AccessibleName = "Product Code";
            this.txtRegPDProductCode.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(0)));
            this.txtRegPDProductCode.Location = new System.Drawing.Point(142, 45);
            this.txtRegPDProductCode.MaxLength = 3;
            this.txtRegPDProductCode.Name = "txtRegPDProductCode";
            this.txtRegPDProductCode.Size = new System.Drawing.Size(70, 20);
            this.txtRegPDProductCode.TabIndex = 17;
            // 
            // lblRegPDProductCode
            // 
            this.lblRegPDProductCode.AutoSize = true;
            this.lblRegPDProductCode.Location = new System.Drawing.Point(64, 48);
            this.lblRegPDProductCode.Name = "lblRegPDProductCode";
            this.lblRegPDProductCode.Size = new System.Drawing.Size(75, 13);
            this.lblRegPDProductCode.TabIndex = 37;
            this.lblRegPDProductCode.Text = "Product Code:";
            // 
            // lblRegPDVolumeDiscountNumber
            // 
            this.lblRegPDVolumeDiscountNumber.AutoSize = true;
            this.lblRegPDVolumeDiscountNumber.Location = new System.Drawing.Point(9, 255);
            this.lblRegPDVolumeDiscountNumber.Name = "lblRegPDVolumeDiscountNumber";
            this.lblRegPDVolumeDiscountNumber.Size = new System.Drawing.Size(130, 13);
            this.lblRegPDVolumeDiscountNumber.TabIndex = 35;
            this.lblRegPDVolumeDiscountNumber.Text = "Volume Discount Number:";
            // 
            // lblRegPDVolumeDiscountName
            // 
            this.lblRegPDVolumeDiscountName.AutoSize = true;
            this.lblRegPDVolumeDiscountName.Location = new System.Drawing.Point(18, 282);
            this.lblRegPDVolumeDiscountName.Name = "lblRegPDVolumeDiscountName";
            this.lblRegPDVolumeDiscountName.Size = new System.Drawing.Size(121, 13);
            this.lblRegPDVolumeDiscountName.TabIndex = 33;
            this.lblRegPDVolumeDiscountName.Text = "Volume Discount Name:";
            // 
            // lblRegPDProductName
            // 
            this.lblRegPDProductName.AutoSize = true;
            this.lblRegPDProductName.Location = new System.Drawing.Point(61, 74);
            this.lblRegPDProductName.Name = "lblRegPDProductName";
            this.lblRegPDProductName.Size = new System.Drawing.Size(78, 13);
            this.lblRegPDProductName.TabIndex = 31;
            this.lblRegPDProductName.Text = "Product Name:";
            // 
            // lblRegPDCalibrationNumber
            // 
            this.lblRegPDCalibrationNumber.AutoSize = true;
            this.lblRegPDCalibrationNumber.Location = new System.Drawing.Point(40, 100);
            this.lblRegPDCalibrationNumber.Name = "lblRegPDCalibrationNumber";
            this.lblRegPDCalibrationNumber.Size = new System.Drawing.Size(99, 13);
            this.lblRegPDCalibrationNumber.TabIndex = 28;
            this.lblRegPDCalibrationNumber.Text = "Calibration Number:";
            // 
            // lblRegPDCalibrationName
            // 
            this.lblRegPDCalibrationName.AutoSize = true;
            this.lblRegPDCalibrationName.Location = new System.Drawing.Point(49, 126);
            this.lblRegPDCalibrationName.Name = "lblRegPDCalibrationName";
            this.lblRegPDCalibrationName.Size = new System.Drawing.Size(90, 13);
            this.lblRegPDCalibrationName.TabIndex = 26;
            this.lblRegPDCalibrationName.Text = "Calibration Name:";
            // 
            // lblRegPDTaxCategoryNumber
            // 
            this.lblRegPDTaxCategoryNumber.AutoSize = true;
            this.lblRegPDTaxCategoryNumber.Location = new System.Drawing.Point(26, 152);
            this.lblRegPDTaxCategoryNumber.Name = "lblRegPDTaxCategoryNumber";
            this.lblRegPDTaxCategoryNumber.Size = new System.Drawing.Size(113, 13);
            this.lblRegPDTaxCategoryNumber.TabIndex = 24;
            this.lblRegPDTaxCategoryNumber.Text = "Tax Category Number:";
            // 
            // lblRegPDTaxCategoryName
            // 
            this.lblRegPDTaxCategoryName.AutoSize = true;
            this.lblRegPDTaxCategoryName.Location = new System.Drawing.Point(35, 178);
            this.lblRegPDTaxCategoryName.Name = "lblRegPDTaxCategoryName";
            this.lblRegPDTaxCategoryName.Size = new System.Drawing.Size(104, 13);
            this.lblRegPDTaxCategoryName.TabIndex = 23;
            this.lblRegPDTaxCategoryName.Text = "Tax Category Name:";
            // 
            // lblRegPDCashDiscountNumber
            // 
            this.lblRegPDCashDiscountNumber.AutoSize = true;
            this.lblRegPDCashDiscountNumber.Location = new System.Drawing.Point(20, 205);
            this.lblRegPDCashDiscountNumber.Name = "lblRegPDCashDiscountNumber";
            this.lblRegPDCashDiscountNumber.Size = new System.Drawing.Size(119, 13);
            this.lblRegPDCashDiscountNumber.TabIndex = 21;
            this.lblRegPDCashDiscountNumber.Text = "Cash Discount Number:";
            // 
            // lblRegPDCashDiscountName
            // 
            this.lblRegPDCashDiscountName.AutoSize = true;
            this.lblRegPDCashDiscountName.Location = new System.Drawing.Point(29, 230);
            this.lblRegPDCashDiscountName.Name = "lblRegPDCashDiscountName";
            this.lblRegPDCashDiscountName.Size = new System.Drawing.Size(110, 13);
            this.lblRegPDCashDiscountName.TabIndex = 18;
            this.lblRegPDCashDiscountName.Text = "Cash Discount Name:";
            // 
            // lblRegPDPricePerUnit2
            // 
            this.lblRegPDPricePerUnit2.AutoSize = true;
            this.lblRegPDPricePerUnit2.Location = new System.Drawing.Point(81, 308);
            this.lblRegPDPricePerUnit2.Name = "lblRegPDPricePerUnit2";
            this.lblRegPDPricePerUnit2.Size = new System.Drawing.Size(58, 13);
            this.lblRegPDPricePerUnit2.TabIndex = 16;
            this.lblRegPDPricePerUnit2.Text = "Price/Unit:";
            // 
            // lblRegPDProductNumber
            // 
            this.lblRegPDProductNumber.AutoSize = true;
            this.lblRegPDProductNumber.Location = new System.Drawing.Point(52, 21);
            this.lblRegPDProductNumber.Name = "lblRegPDProductNumber";
            this.lblRegPDProductNumber.Size = new System.Drawing.Size(87, 13);
            this.lblRegPDProductNumber.TabIndex = 15;
            this.lblRegPDProductNumber.Text = "Product Number:";
            // 
            // uclPresetAndDelivery
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.gbxRegPDProdInformation);
            this.Controls.Add(this.gbxRegPDCalibInformation);
            this.Controls.Add(this.gbxRegPDMiscInformation);
            this.Controls.Add(this.btnPOSPDApplyToLCR);
            this.Controls.Add(this.gbxRegPDShiftInformation);
            this.Controls.Add(this.gbxRegPDPresetDelivery);
            this.Controls.Add(this.gbxRegPDPriceTax);
            this.Controls.Add(this.btnRegPDCancel);
            this.Name = "uclPresetAndDelivery";
            this.Size = new System.Drawing.Size(769, 443);
            this.gbxRegPDPriceTax.ResumeLayout(false);
            this.gbxRegPDPriceTax.PerformLayout();
            this.gbxRegPDPresetDelivery.ResumeLayout(false);
            this.gbxRegPDPresetDelivery.PerformLayout();
            this.gbxRegPDShiftInformation.ResumeLayout(false);
            this.gbxRegPDShiftInformation.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDClearShift)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDProduct)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDAuxiliaryOutput2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDAuxiliaryOutput1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegGSPresetType)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDType)).EndInit();
            this.gbxRegPDMiscInformation.ResumeLayout(false);
            this.gbxRegPDMiscInformation.PerformLayout();
            this.gbxRegPDCalibInformation.ResumeLayout(false);
            this.gbxRegPDCalibInformation.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDUnitOfMeasure2)).EndInit();
            this.gbxRegPDProdInformation.ResumeLayout(false);
            this.gbxRegPDProdInformation.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDUnitOfMeasure)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDCalibrationNumber)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDTaxCategoryNumber)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDCashDiscountNumber)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDVolumeDiscountNumber)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.cboRegPDProductNumber)).EndInit();
            this.ResumeLayout(false);

        }

		#endregion




	}
	#endregion
}
