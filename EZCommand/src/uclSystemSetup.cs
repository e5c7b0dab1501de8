/*
 * A setup page that shows one device's system settings and sends changes to it. When a device is
 * connected, Activate reads the fields from the device and Save writes them back. When no device
 * is connected, Activate fills the fields from the loaded configuration instead. Results go to the
 * host through UpdateStatus, CommunicationFailed, ConfigurationClear and NodeChange. Each is
 * invoked without a null check, so the host must subscribe before use, or the call throws and is
 * only logged. The first Activate loads field configuration and wires field events, and later
 * calls skip that.
 */
using System;
using System.Windows.Forms;

using SystemFrameworkCS;
using LCRComm;

using NLog;

namespace EZCommand
{
	public partial class uclSystemSetup : System.Windows.Forms.UserControl, ifcUserControl
	{
		/// <summary>
		/// Stays false until the first Activate. PopulateConfigFields also checks it but never sets
		/// it, so only Activate ends the one-time loading.
		/// </summary>
		private bool _blnVisited;
		/// <summary>
		/// Starts true and is never assigned anywhere in this class. It only gates the progress and
		/// success messages in RetrieveDataFromLCR; the failure path raises CommunicationFailed
		/// either way.
		/// </summary>
		private bool _blnRetrieveDisplay = true;

		public event dlgNodeChange NodeChange;
		public delegate void dlgNodeChange(int intNode);
		public event SystemFrameworkCS.dlgStatus UpdateStatus;
		public event SystemFrameworkCS.dlgCommunicationFailed CommunicationFailed;
		public event SystemFrameworkCS.dlgClear ConfigurationClear;
		#region Class Support Code
		private NLog.Logger _log = NLog.LogManager.GetCurrentClassLogger();

		public uclSystemSetup()
		{
			try
			{
				_log.Debug("START: uclSystemSetup");
				// This call is required by the Windows.Forms Designer
				InitializeComponent();
				// Wired here rather than in the designer. The handler lets only navigation keys
				// and numeric characters reach the node address box.
				txtNewNode.KeyDown += new KeyEventHandler(txtNewNode_KeyDown);
			}
			catch (Exception exc)
			{
				// Exceptions during construction are logged and swallowed, so the control can
				// still be returned with some children uncreated.
				_log.ErrorException(exc.Message, exc);
			}
			finally
			{
				_log.Debug("END: uclSystemSetup");
			}
		}
		~uclSystemSetup()
		{
		}
		public new void Dispose()
		{
			base.Dispose();
		}
		#endregion
		#region Events
		private void btnRegSSSendTemperature_Click(object sender, System.EventArgs e)
		{
			string strError = "";

			try
			{
				_log.Debug("START: btnRegSSSendTemperature_Click");
				// Sends the temperature text as typed. Any failure text from the device layer
				// comes back in strError for the status message.
				if (clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_FIELD_SS_TEMP_VALUE, txtRegSSTemperature.Text, out strError) == false)
				{
					// The failure and success calls differ only in the last flag, which is true
					// here.
					UpdateStatus("Temperature set failed, error = " + strError, false, false, true);
				}
				else
				{
					UpdateStatus("Temperature set succeeded", false, false, false);
				}
				// The offset is read back from the device after every attempt, whether the set
				// succeeded or failed.
				txtRegSSTemperatureOffset.Text = clsVariablesCS._clsLCRComm.LCPGetField(clsLCPAPI.LCR_FIELDS.LCR_FIELD_SS_TEMP_OFFSET);
			}
			catch (Exception exc)
			{
				_log.ErrorException(exc.Message, exc);
			}
			finally
			{
				_log.Debug("END: btnRegSSSendTemperature_Click");
			}

		}
		private void btnEncryptFiles_Click(object sender, System.EventArgs e)
		{
			try
			{
				_log.Debug("START: btnEncryptFiles_Click");
				// Asks the shared field configuration object to encrypt the configuration files;
				// an exception is logged only.
				clsVariables._clsFields.EncryptConfigurationFiles();
			}
			catch (Exception exc)
			{
				_log.ErrorException(exc.Message, exc);
			}
			finally
			{
				_log.Debug("END: btnEncryptFiles_Click");
			}
		}
		private void btnRegSSCancel_Click(object sender, System.EventArgs e)
		{
			try
			{
				_log.Debug("START: btnRegSSCancel_Click");
				// Does nothing unless the button holds focus, so a Click raised while focus is
				// elsewhere is ignored.
				if (btnRegSSCancel.Focused == true)
				{
					// Raises ConfigurationClear with blnUpdateForm true. The host performs the
					// restore, and the tooltip set in Activate names its source.
					Clear(true);
				}
			}
			catch (Exception exc)
			{
				_log.ErrorException(exc.Message, exc);
			}
			finally
			{
				_log.Debug("END: btnRegSSCancel_Click");
			}

		}
		private void btnPOSSSApplyToLCR_Click(object sender, System.EventArgs e)
		{
			try
			{
				_log.Debug("START: btnPOSSSApplyToLCR_Click");
				if (btnPOSSSApplyToLCR.Focused == true)
				{
					Save();
				}
			}
			catch (Exception exc)
			{
				_log.ErrorException(exc.Message, exc);
			}
			finally
			{
				_log.Debug("END: btnPOSSSApplyToLCR_Click");
			}

		}
		private void btnNewNode_Click(object sender, System.EventArgs e)
		{
			int intNewNode = 0;

			try
			{
				_log.Debug("START: btnNewNode_Click");
				if (clsVariablesCS._clsLCRComm.IsConnected == false)
				{
					MessageBox.Show("No LCR connected.", "EZCommand");
					return;
				}
				// Parse throws on empty or non-numeric text. The catch only logs this, so the user
				// sees no message. MaxLength 3 plus the digit filter allow up to 999 in the box.
				intNewNode = Int32.Parse(txtNewNode.Text);
				// Accepts 1 to 250 inclusive, for example 300 is rejected here. This range also
				// keeps the byte cast below lossless.
				if ((intNewNode < 1) || (intNewNode > 250))
				{
					MessageBox.Show("Node address must be between " + 1 + " and " + 250, "EZCommand");
					return;
				}
				// NodeChange fires only when the device reports success; a refused change gives no
				// message.
				if (clsVariablesCS._clsLCRComm.LCPSetDeviceAddress((byte)intNewNode))
				{
					NodeChange(intNewNode);
				}
			}
			catch (Exception exc)
			{
				_log.ErrorException(exc.Message, exc);
			}
			finally
			{
				_log.Debug("END: btnNewNode_Click");
			}

		}
		private void txtNewNode_KeyDown(object sender, System.Windows.Forms.KeyEventArgs e)
		{
			char charEntered;
			Constants.DATA_TYPE enmDataType = Constants.DATA_TYPE.DT_NUMERIC;

			try
			{
				_log.Debug("START: txtLCRNode_KeyDown");
				// If not a navigation key and not a number key, suppress it.
				charEntered = clsFunctions.ConvertKeys(e);
				// A key is suppressed only when it is neither a navigation key nor a valid numeric
				// character.
				if ((clsFunctions.CheckNavigationKeys(e) == false) && (clsFunctions.CheckValidCharacters(charEntered, enmDataType) == false))
				{
					// Suppress the keypress.
					e.SuppressKeyPress = true;
				}
			}
			catch (Exception exc)
			{
				_log.ErrorException(exc.Message, exc);
			}
			finally
			{
				_log.Debug("END: txtNewNode_KeyDown");
			}

		}
		private void cboRegSSDecimal_TextChanged(object sender, System.EventArgs e)
		{
			try
			{
				_log.Debug("START: cboRegSSDecimal_TextChanged");
				// Indexes 0, 1 and 2 map to the same number of decimal places. Any other index,
				// such as -1 with nothing selected, leaves DecimalPlaces unchanged.
				switch (cboRegSSDecimal.SelectedIndex)
				{
					case 0:
						clsVariablesCS._clsLCRComm.DecimalPlaces = 0;
						break;
					case 1:
						clsVariablesCS._clsLCRComm.DecimalPlaces = 1;
						break;
					case 2:
						clsVariablesCS._clsLCRComm.DecimalPlaces = 2;
						break;
				}
			}
			catch (Exception exc)
			{
				_log.ErrorException(exc.Message, exc);
			}
			finally
			{
				_log.Debug("END: cboRegSSDecimal_TextChanged");
			}
		}
		#endregion
		#region Public Methods
		public void PopulateConfigFields(System.Object sender, bool onlyPOS)
		{
			try
			{
				_log.Debug("START: PopulateConfigFields");
				// Loads field configuration only before the first Activate. Because the flag is
				// not set here, a later Activate loads it again.
				if (_blnVisited == false)
				{
					clsVariables._clsFields.LoadControlFieldConfiguration(Controls);
				}
				// sender and onlyPOS are passed through unchanged to the shared configuration.
				clsVariables._clsConfiguration.PopulateSystemConfigFields(Controls, sender, onlyPOS);
			}
			catch (Exception exc)
			{
				_log.ErrorException(exc.Message, exc);
			}
			finally
			{
				_log.Debug("END: PopulateConfigFields");
			}
		}
		public void Activate()
		{
			try
			{
				_log.Debug("START: Activate");
				// The first activation loads field configuration before wiring field events, then
				// sets the flag so later activations skip both steps.
				if (_blnVisited == false)
				{
					clsVariables._clsFields.LoadControlFieldConfiguration(Controls);
					clsVariables._clsConfiguration.FieldEventSetup(Controls);
					_blnVisited = true;
				}
				if (clsVariablesCS._clsLCRComm.IsConnected == true)
				{
					// The Restore tooltip names its source: the device when connected, otherwise
					// defaults or the configuration file.
					ttpSystemSetup.SetToolTip(btnRegSSCancel, "Restore field values from LCR");
					// The same nine label and field pairs are hidden or shown, 18 controls in all.
					// Both branches set visibility explicitly, so the result depends only on the
					// current connection, not on earlier ones.
					if (clsVariablesCS._clsLCRComm.HideLCR600Fields == true)
					{
						lblRegSSDefaultDeliveryScreen.Visible = false;
						cboRegSSDefaultDeliveryScreen.Visible = false;
						lblRegSSDPTransducerShutdown.Visible = false;
						txtRegSSDPTransducerShutdown.Visible = false;
						lblRegSSDBMNodeAddr.Visible = false;
						txtRegSSDBMNodeAddress.Visible = false;
						lblRegSSFSNodeAddr.Visible = false;
						txtRegSSFSNodeAddr.Visible = false;
						lblRegSSFSPort.Visible = false;
						cboRegSSFSPort.Visible = false;
						lblRegSSBaudRate.Visible = false;
						cboRegSSFSBaudRate.Visible = false;
						lblRegSSRetries.Visible = false;
						txtRegSSRetries.Visible = false;
						lblRegSSTimeout.Visible = false;
						txtRegSSTimeout.Visible = false;
						lblRegSSTxEnable.Visible = false;
						cboRegSSTxEnable.Visible = false;
					}
					else
					{
						lblRegSSDefaultDeliveryScreen.Visible = true;
						cboRegSSDefaultDeliveryScreen.Visible = true;
						lblRegSSDPTransducerShutdown.Visible = true;
						txtRegSSDPTransducerShutdown.Visible = true;
						lblRegSSDBMNodeAddr.Visible = true;
						txtRegSSDBMNodeAddress.Visible = true;
						lblRegSSFSNodeAddr.Visible = true;
						txtRegSSFSNodeAddr.Visible = true;
						lblRegSSFSPort.Visible = true;
						cboRegSSFSPort.Visible = true;
						lblRegSSBaudRate.Visible = true;
						cboRegSSFSBaudRate.Visible = true;
						lblRegSSRetries.Visible = true;
						txtRegSSRetries.Visible = true;
						lblRegSSTimeout.Visible = true;
						txtRegSSTimeout.Visible = true;
						lblRegSSTxEnable.Visible = true;
						cboRegSSTxEnable.Visible = true;
					}

					// The return value is ignored; failures are reported through the events inside
					// RetrieveDataFromLCR.
					RetrieveDataFromLCR(Controls);
				}
				else
				{
					// An empty FQN is treated as no configuration file loaded.
					if (clsVariables._clsConfiguration.FQN == "")
					{
						ttpSystemSetup.SetToolTip(btnRegSSCancel, "Restore defaults");
					}
					else
					{
						ttpSystemSetup.SetToolTip(btnRegSSCancel, "Restore field values from configuration file");
					}
					clsVariables._clsConfiguration.PopulateFieldData(Controls);
					clsVariables._clsConfiguration.PopulateFieldData(Controls);
				}
			}
			catch (Exception exc)
			{
				_log.ErrorException(exc.Message, exc);
			}
			finally
			{
				_log.Debug("END: Activate");
			}
		}
		public void Save()
		{
			try
			{
				_log.Debug("START: Save");
				// When disconnected, Save does nothing and shows no status.
				if (clsVariablesCS._clsLCRComm.IsConnected == true)
				{
					UpdateStatus("Writing System Setup fields to the LCR, please wait...", true, false, false);
					switch (clsVariablesCS._clsLCRComm.WriteDataToLCR(Controls))
					{
						// On a failed write it returns at once, skipping the decimal-place update
						// and the temperature re-read below.
						case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_FAIL:
							CommunicationFailed();
							return;
						case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED:
							UpdateStatus("Successfully wrote System Setup fields to the LCR", false, false, false);
							break;
						case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS:
							UpdateStatus("Red fields show errors writing System Setup fields to the LCR", false, false, false);
							break;
					}

					// Copies SelectedIndex directly, without the 0 to 2 mapping used in
					// cboRegSSDecimal_TextChanged.
					clsVariablesCS._clsLCRComm.DecimalPlaces = cboRegSSDecimal.SelectedIndex;

					// Clears any error highlight, then reloads the value from the device. A reply
					// containing NOT_USED or ERROR is shown as an empty box.
					clsVariablesCS._clsLCRComm.ClearErrorBackground(txtRegSSTemperatureOffset, false);
					txtRegSSTemperatureOffset.Text = clsVariablesCS._clsLCRComm.LCPGetField(clsLCPAPI.LCR_FIELDS.LCR_FIELD_SS_TEMP_OFFSET);
					if (txtRegSSTemperatureOffset.Text.Contains("NOT_USED") || txtRegSSTemperatureOffset.Text.Contains("ERROR"))
					{
						txtRegSSTemperatureOffset.Text = "";
					}
					clsVariablesCS._clsLCRComm.ClearErrorBackground(txtRegSSTemperature, false);
					txtRegSSTemperature.Text = clsVariablesCS._clsLCRComm.LCPGetField(clsLCPAPI.LCR_FIELDS.LCR_FIELD_SS_TEMP_VALUE);
					if (txtRegSSTemperature.Text.Contains("NOT_USED") || txtRegSSTemperature.Text.Contains("ERROR"))
					{
						txtRegSSTemperature.Text = "";
					}
				}
			}
			catch (Exception exc)
			{
				_log.ErrorException(exc.Message, exc);
			}
			finally
			{
				_log.Debug("END: Save");
			}
		}
		public void Clear(bool blnUpdateForm)
		{
			try
			{
				_log.Debug("START: Clear");
				// The whole restore is handled by the event subscriber; this control only forwards
				// itself and the flag.
				ConfigurationClear(this, blnUpdateForm);
			}
			catch (Exception exc)
			{
				_log.ErrorException(exc.Message, exc);
			}
			finally
			{
				_log.Debug("END: Clear");
			}
		}
		public bool IsDirty
		{
			get
			{
				// Reads the shared configuration's flag, so it reflects changes made on any page
				// using that configuration.
				return clsVariables._clsConfiguration.IsDirty;
			}
		}
		public void EnableApplyToLCR(bool blnEnable)
		{
			try
			{
				_log.Debug("START: EnableApplyToLCR");
				btnPOSSSApplyToLCR.Enabled = blnEnable;
			}
			catch (Exception exc)
			{
				_log.ErrorException(exc.Message, exc);
			}
			finally
			{
				_log.Debug("END: EnableApplyToLCR");
			}
		}
		/// <summary>
		/// Returns false only when disconnected or when an exception is caught. LR_FAIL still
		/// returns true after raising CommunicationFailed.
		/// </summary>
		public bool RetrieveDataFromLCR(System.Windows.Forms.Control.ControlCollection ccnControls)
		{
			LCRComm.LCRComm.LCR_READ_STATUS blnStatus;

			try
			{
				_log.Debug("START: RetrieveDataFromLCR");
				if (clsVariablesCS._clsLCRComm.IsConnected == false)
				{
					return false;
				}

				if (_blnRetrieveDisplay == true)
				{
					UpdateStatus("Retrieving System Setup fields from the LCR, please wait...", true, false, false);
				}
				blnStatus = clsVariablesCS._clsLCRComm.RetrieveDataFromLCR(ccnControls);
				switch (blnStatus)
				{
					case LCRComm.LCRComm.LCR_READ_STATUS.LR_FAIL:
						CommunicationFailed();
						break;
					case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED:
						if (_blnRetrieveDisplay == true)
						{
							UpdateStatus("Successfully retrieved System Setup fields from the LCR", false, false, false);
						}
						// Both kinds of success copy the read values into the shared configuration
						// with false as the second argument. A failed read leaves the
						// configuration untouched.
						clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
						break;
					case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED_WITH_ERRORS:
						if (_blnRetrieveDisplay == true)
						{
							UpdateStatus("Red fields show errors retrieving System Setup fields from the LCR", false, false, false);
						}
						clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
						break;
				}
				return true;
			}
			catch (Exception exc)
			{
				_log.ErrorException(exc.Message, exc);
				return false;
			}
			finally
			{
				_log.Debug("END: RetrieveDataFromLCR");
			}
		}
		#endregion
	}
}
