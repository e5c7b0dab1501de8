/*
 * Handles the main form's menu, toolbar, button, key, timer and tab events for an LCR device. The
 * device link is the static SystemFrameworkCS.clsVariablesCS._clsLCRComm object, which every
 * handler reads or changes. btnLCRConnect_Click connects to one node on the UI thread.
 * btnSearch_Click checks a node range and starts a background thread on LCRSearch.
 * frmMain_SearchProgress takes an object array holding a status string, moves itself onto the UI
 * thread when needed, and restores the controls the search locked. The flag _blnSearchCanceled is
 * shared by the Stop path and the search results. Tab handlers disconnect when the flash page is
 * entered or left, and reactivate registration pages, rebuilding the live refresh field set.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

using SLF;
using LCRComm;
using NLog;
using System.Threading;
using System.Collections.Generic;

namespace EZCommand
{
    public partial class frmMain : System.Windows.Forms.Form
	{

		/// <summary>
		/// Copies the menu check state into RefreshEnabled and stores it as the text True or False.
		/// The toolbar icon and tooltip then show the action the next click will take. Icons load
		/// from a path relative to the working directory. If a load throws, the exception is
		/// logged, but the flag and stored setting have already changed.
		/// </summary>
		private void mimToolsRefreshEnabled_Click(object sender, System.EventArgs e)
		{
			_log.Debug("START: mimToolsRefreshEnabled_Click");
			try
			{
				SystemFrameworkCS.clsVariablesCS._clsLCRComm.RefreshEnabled = mimToolsRefreshEnabled.Checked;
				if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.RefreshEnabled)
				{
					SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "Configuration", "RefreshEnabled", "True");
                    tbrMain.Items["tsbRefreshEnable"].Image = Image.FromFile(@"Graphics/gears_stop.ico");
                    tbrMain.Items["tsbRefreshEnable"].ToolTipText = "Stop Live Refresh";
				}
				else
				{
                    SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "Configuration", "RefreshEnabled", "False");
                    tbrMain.Items["tsbRefreshEnable"].Image = Image.FromFile(@"Graphics/gears_run.ico");
                    tbrMain.Items["tsbRefreshEnable"].ToolTipText = "Start Live Refresh";
				}
			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: mimToolsRefreshEnabled_Click");
			}
		}

		private void mimHelpContents_Click(object sender, System.EventArgs e)
		{
			try
			{
				// Opens the compiled help file, found by relative name, at its table of contents.
				Help.ShowHelp(this, "EZCommandHelp.chm", HelpNavigator.TableOfContents);
				_log.Debug("START: mimHelpContents_Click");
			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: mimHelpContents_Click");
			}
		}

        private void mimHelpIndex_Click(object sender, System.EventArgs e)
        {
			try
			{
				// Same help file, opened on its keyword index.
				Help.ShowHelp(this, "EZCommandHelp.chm", HelpNavigator.KeywordIndex);
				_log.Debug("START: mimHelpIndex_Click");
			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: mimHelpIndex_Click");
			}
        }

        private void mimHelpSearch_Click(object sender, System.EventArgs e)
		{
			try
			{
				// HelpNavigator.Find with an empty parameter opens the help viewer's search page.
				Help.ShowHelp(this, "EZCommandHelp.chm", HelpNavigator.Find, "");
				_log.Debug("START: mimHelpSearch_Click");
			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: mimHelpSearch_Click");
			}
		}

        private void mimHelpAbout_Click(object sender, System.EventArgs e)
        {
			_log.Debug("START: mimHelpAbout_Click");
			try
			{
                // ShowDialog does not dispose the form when it closes, so it is disposed
                // explicitly after the dialog returns.
                SystemFrameworkCS.frmAbout frmAbout = new SystemFrameworkCS.frmAbout();
				frmAbout.ShowDialog();
                frmAbout.Dispose();
                frmAbout = null;
			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: mimHelpAbout_Click");
			}
        }

		#region ToolStrip Button Events
        private void btnLCRConnect_Click(object sender, System.EventArgs e)
		{
			_log.Debug("START: btnLCRConnect_Click");
			try
			{
				// The button caption acts as the connection state, including the mnemonic
				// ampersand. This text must match what frmMain_SearchProgress sets, or the button
				// will always take one branch.
				if (btnLCRConnect.Text == "Co&nnect")
				{
					// Validate node number
					if (txtLCRNode.Text.Trim() == "")
					{
						MessageBox.Show("Please enter a node number to connect to.");
						return;
					}

					// The connect attempt runs on the UI thread. DoEvents lets the cursor and
					// status label repaint before SerialTestConnect blocks the handler.
					this.Cursor = Cursors.WaitCursor;
					lblStatus.Text = "Connecting to LCR on node " + txtLCRNode.Text;
					lblStatus.BackColor = SystemFrameworkCS.clsVariablesCS._clsLCRComm._clrWarningColor;
					Application.DoEvents();

					if (!SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected)
					{
						SerialTestConnect(txtLCRNode.Text);
					}

					// Checked again after the attempt, because SerialTestConnect returns nothing
					// here. IsConnected is the only sign of failure, and it leads to the reset
					// call.
					if (!SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected)
					{
						SerialDisconnect(0, false);
					}

				}
				else
				{
					// After disconnecting, the current tab's selection handler runs again so the
					// page reflects the new state. For registration pages, this passes
					// IsConnected, now false, to EnableApplyToLCR.
					SerialDisconnect(0, true);

					switch (tabMain.SelectedTab.Name)
					{
						case TAB_MAIN_REGISTRATION:
							tabRegistration_Selected(null, null);
							break;
						case TAB_MAIN_POS_SETTINGS:
							tabPOSSettings_Selected(null, null);
							break;
					}

				}

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: btnLCRConnect_Click");
				// Runs in finally, so the early return for an empty node and any caught exception
				// still restore the cursor.
				this.Cursor = Cursors.Default;
			}

        }
		private void btnSearch_Click(object sender, System.EventArgs e)
		{
			int intFrom = 0;
			int intTo = 0;

			_log.Debug("START: btnSearch_Click");
			try
			{
				// The same button toggles between Search and Stop by its caption. Stop only sets
				// the shared cancel flag and unlocks the UI; the search thread is neither joined
				// nor aborted here.
				if (btnSearch.Text == "Sto&p")
				{
					lblStatus.Text = "Stopping Search...";
					_blnSearchCanceled = true;

					btnLCRConnect.Enabled = true;
					EnableDisable(false);
					btnSearch.Text = "Searc&h";
					tabMain.Enabled = true;
					tbrMain.Enabled = true;
					mnuMain.Enabled = true;
					return;
				}


				// An empty box leaves 0, which fails the range check below. Non-numeric or
				// overflowing text makes int.Parse throw; that is logged and no message box
				// appears.
				if (txtLCRNodeFrom.Text.Trim() != "")
				{
					intFrom = int.Parse(txtLCRNodeFrom.Text);
				}

				if (txtLCRNodeTo.Text.Trim() != "")
				{
					intTo = int.Parse(txtLCRNodeTo.Text);
				}

				// The checks run in order. From 10 and To 5 passes both range checks and is
				// rejected by the third. An empty From reports the start-value message.
				if (intFrom < 1 || intFrom > 250)
				{
                    MessageBox.Show("Node search start value must be between 1 and 250", "EZCommand");
					return;
				}

				if (intTo < 1 || intTo > 250)
				{
                    MessageBox.Show("Node search end value must be between 1 and 250", "EZCommand");
					return;
				}

				if (intTo < intFrom)
				{
                    MessageBox.Show("Node search start value must be less than node search end value", "EZCommand");
					return;
				}

				// Locks the menus, toolbar, tabs and connect button while the search runs. Each
				// result case in frmMain_SearchProgress, except LCR_PROGRESS, unlocks them again.
				btnLCRConnect.Enabled = false;
				btnSearch.Text = "Sto&p";
				tabMain.Enabled = false;
				tbrMain.Enabled = false;
				mnuMain.Enabled = false;

				lblStatus.BackColor = SystemFrameworkCS.clsVariablesCS._clsLCRComm._clrWarningColor;
				lblStatus.Text = "Searching for LCR...";
				// Cleared before the thread starts, because Stop and the found or error results
				// leave it true.
				_blnSearchCanceled = false;

				// A background thread does not keep the process alive on exit. The start argument
				// packs the boxed From and To ints in that order, for LCRSearch to unpack.
				_thdLCRSearch = new System.Threading.Thread(LCRSearch);
				_thdLCRSearch.IsBackground = true;
				_thdLCRSearch.Start(new object[] { intFrom, intTo });

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: btnSearch_Click");
			}
        }
        #endregion

		#region Troubleshooting Button Events

        private void btnRun_Click(object sender, System.EventArgs e)
        {
            _log.Debug("START: btnRun_Click");
            try
            {
                // Sends a single command code through the shared link; no result is checked here.
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCPSendCommandCode(LCRComm.clsLCPAPI.LCP_COMMANDS.LCP_CMD_Run);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnRun_Click");
            }
        }

		private void btnStop_Click(object sender, System.EventArgs e)
		{
			_log.Debug("START: btnStop_Click");
			try
			{
                // Same pattern as Run, with the stop command code.
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCPSendCommandCode(LCRComm.clsLCPAPI.LCP_COMMANDS.LCP_CMD_Stop);
			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: btnStop_Click");
			}
		}

		private void btnPrint_Click(object sender, System.EventArgs e)
		{
			_log.Debug("START: btnPrint_Click");
			try
			{
                // Same pattern as Run, with the print command code.
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCPSendCommandCode(LCRComm.clsLCPAPI.LCP_COMMANDS.LCP_CMD_Print);
			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: btnPrint_Click");
			}
		}

		private void btnSPrint_Click(object sender, System.EventArgs e)
		{
			_log.Debug("START: btnSPrint_Click");
			try
			{
				// Shift print needs to set the diagnostics register to 0
                if (!SystemFrameworkCS.clsVariablesCS._clsLCRComm.LCPSetField(LCRComm.clsLCPAPI.LCR_FIELDS.LCP_FIELD_Diag_Reg, "0"))
				{
					// A false result from LCPSetField is reported through the status helper, with
					// true as the last argument; success uses false there.
					ucl_UpdateStatus("Shift Print command failed", false, false, true);
					return;
				}

				ucl_UpdateStatus("Shift Print command sent successfully", false, false, false);
			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: btnSPrint_Click");
			}
		}
        #endregion

		#region Events

        private void txtLCRNode_KeyDown(object sender, System.Windows.Forms.KeyEventArgs e)
		{
			_log.Debug("START: txtLCRNode_KeyDown");
			try
			{
				char chrNode = 'a';
				// The starting value is always overwritten by the converted key.
				chrNode = SystemFrameworkCS.clsFunctions.ConvertKeys(e);

				// Only navigation keys and numeric characters reach the text box; anything else is
				// swallowed, so typed input stays digits.
				if (!SystemFrameworkCS.clsFunctions.CheckNavigationKeys(e) && !SystemFrameworkCS.clsFunctions.CheckValidCharacters(chrNode, SystemFrameworkCS.Constants.DATA_TYPE.DT_NUMERIC))
				{
					e.SuppressKeyPress = true;
				}

				// Enter behaves like clicking the connect button, which toggles: it disconnects
				// when already connected.
				if (e.KeyCode == Keys.Return)
				{
					btnLCRConnect_Click(sender, e);
				}

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: txtLCRNode_KeyDown");
			}
        }

		private void txtLCRNodeRange_KeyDown(object sender, System.Windows.Forms.KeyEventArgs e)
		{
			_log.Debug("START: txtLCRNodeRange_KeyDown");
			try
			{
				// Enter in either range box calls the search handler, which also stops a search
				// that is running because it toggles on its caption.
				if (e.KeyCode == Keys.Return)
				{
					btnSearch_Click(sender, e);
				}

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: txtLCRNodeRange_KeyDown");
			}
		}

		private void txtLCRNode_TextChanged(object sender, EventArgs e)
		{
			_log.Debug("START: txtLCRNode_TextChanged");
			try
			{
				// Validation runs on every edit, so each keystroke is parsed. Pasted non-digits or
				// a huge number make int.Parse throw, which is only logged.
				if (txtLCRNode.Text.Trim() != "")
				{
					int intNode = int.Parse(txtLCRNode.Text);

					// Typing 300 shows the message and restores SpecifiedNode. A leading 0 fails
					// at once. Setting Text raises TextChanged again, so the restored value passes
					// through this handler.
					if (intNode < 1 | intNode > 250)
					{
                        MessageBox.Show("Node number must be between 1 and 250", "EZCommand");
                        txtLCRNode.Text = SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode.ToString();
						return;
					}

					// Valid values are stored both in the link's SpecifiedNode and in the
					// persisted LCRNode setting.
					SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode = System.Convert.ToByte(txtLCRNode.Text);
					SystemFrameworkCS.clsFunctions.SavePeristantSetting("EZCommand", "Configuration", "LCRNode", txtLCRNode.Text);
				}
				else
				{
					// Flash software tab is selected
					if (tabMain.SelectedTab.Name == TAB_MAIN_FLASH_SOFTWARE)
					{
						MessageBox.Show("Please enter a node number for flashing.");
						return;
					}
				}
			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: txtLCRNode_TextChanged");
			}
		}
		
		#endregion

		#region Form Events

		private bool l_frmCommSettings_EventSerialTest(LCRComm.LCRComm serTest, string strNode)
		{
			return false;
		}

		private void frmMain_SearchProgress(object objState)
		{
			_log.Debug("START: frmMain_SearchProgress");
			try
			{
				// Called off the UI thread, it re-invokes itself synchronously. The calling thread
				// waits until the UI has applied the result.
				if (this.InvokeRequired)
				{
					_dlgSearchSynchronize synSearch = new _dlgSearchSynchronize(frmMain_SearchProgress);
					this.Invoke(synSearch, new object[] { objState });
					return;
				}

				// objState must be an object array with the status string first; any other shape
				// throws and is logged.
				switch ((string)((object[])objState)[0])
				{
					case LCR_FOUND:
						// Sets the same cancel flag the Stop path sets, then unlocks the UI and
						// enables the Disconnect caption.
						_blnSearchCanceled = true;
						lblStatus.Text = "Connected to " + SystemFrameworkCS.clsVariablesCS._clsLCRComm.Version.Trim() + " on node " + SystemFrameworkCS.clsVariablesCS._clsLCRComm.Node;
						lblStatus.BackColor = SystemFrameworkCS.clsVariablesCS._clsLCRComm._clrGoodColor;
                        sllStatus.Text = SystemFrameworkCS.clsVariablesCS._clsLCRComm.Version.Trim() + " Connected (Node " + SystemFrameworkCS.clsVariablesCS._clsLCRComm.Node + ")";
						sllStatus.ForeColor = Color.Black;
						btnLCRConnect.Text = "Disco&nnect";
						btnLCRConnect.Enabled = true;
						btnSearch.Text = "Searc&h";
						tabMain.Enabled = true;
						tbrMain.Enabled = true;
						mnuMain.Enabled = true;
						EnableDisable(true);

						if (tabMain.SelectedTab.Name == TAB_MAIN_REGISTRATION)
						{
							tabRegistration_Selected(null, null);
						}
						else if (tabMain.SelectedTab.Name == TAB_MAIN_POS_SETTINGS)
						{
							tabPOSSettings_Selected(null, null);
						}


						// The POS page is inserted or removed to match POSInstalled, and fewer
						// than three pages means it is absent. With Registration and Flash
						// present, Flash is removed, POS added, and Flash re-added, giving
						// Registration, POS, Flash, so Flash stays last.
						if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.POSInstalled)
						{
							mimFileUpdateLCRPOS.Visible = true;
                            savePOSConfigurationToolStripMenuItem.Visible = true;
							if (tabMain.TabCount < 3)
							{
								TabPage tbpFlashSoftware = tabMain.TabPages[TAB_MAIN_FLASH_SOFTWARE];
								tabMain.TabPages.Remove(tabMain.TabPages[TAB_MAIN_FLASH_SOFTWARE]);

								tabMain.TabPages.Add(_tpgPOS);
								tabMain.TabPages.Add(tbpFlashSoftware);
							}
						}
						else
						{
							mimFileUpdateLCRPOS.Visible = false;
                            savePOSConfigurationToolStripMenuItem.Visible = false;
							if (tabMain.TabCount >= 3)
							{
								// The removed POS page is kept in _tpgPOS so a later connection to
								// a POS unit can add it back.
								_tpgPOS = tabMain.TabPages[TAB_MAIN_POS_SETTINGS];
								tabMain.TabPages.Remove(tabMain.TabPages[TAB_MAIN_POS_SETTINGS]);
							}
						}

						break;

					case LCR_FOUND_UNKNOWN:
						// Same status display as LCR_FOUND, but it skips the tab refresh and the
						// POS menu and page changes.
						_blnSearchCanceled = true;

						lblStatus.Text = "Connected to " + SystemFrameworkCS.clsVariablesCS._clsLCRComm.Version.Trim() + " on node " + SystemFrameworkCS.clsVariablesCS._clsLCRComm.Node;
						lblStatus.BackColor = SystemFrameworkCS.clsVariablesCS._clsLCRComm._clrGoodColor;
                        sllStatus.Text = SystemFrameworkCS.clsVariablesCS._clsLCRComm.Version.Trim() + " Connected (Node " + SystemFrameworkCS.clsVariablesCS._clsLCRComm.Node + ")";
						sllStatus.ForeColor = Color.Black;
						btnLCRConnect.Text = "Disco&nnect";
						btnLCRConnect.Enabled = true;
						btnSearch.Text = "Searc&h";
						tabMain.Enabled = true;
						tbrMain.Enabled = true;
						mnuMain.Enabled = true;
						EnableDisable(true);

						break;
					case LCR_NOT_FOUND:
						// The UI is unlocked but the status label is left as it was, and the
						// cancel flag is not touched.
						btnLCRConnect.Enabled = true;
						EnableDisable(false);
						btnSearch.Text = "Searc&h";
						tabMain.Enabled = true;
						tbrMain.Enabled = true;
						mnuMain.Enabled = true;
						EnableDisable(false);

						break;
					case LCR_PROGRESS:
						// The status label is reset only once the search is cancelled; the status
						// strip shows no connection on every progress report.
						if (_blnSearchCanceled)
						{
							lblStatus.Text = "No LCR connected";
							lblStatus.BackColor = this.BackColor;
						}
						sllStatus.Text = "No LCR Connected";
						sllStatus.ForeColor = Color.Black;
						break;
					case LCR_ERROR:
						_blnSearchCanceled = true;

						// Product and version come from the link object as the device reported
						// them, shown in the error colour.
						lblStatus.Text = "Connection Error: LCR" + SystemFrameworkCS.clsVariablesCS._clsLCRComm.Product.Trim() + ", V" + SystemFrameworkCS.clsVariablesCS._clsLCRComm.Version.Trim() + " on node " + SystemFrameworkCS.clsVariablesCS._clsLCRComm.Node;
						lblStatus.BackColor = SystemFrameworkCS.clsVariablesCS._clsLCRComm._clrErrorColor;
                        sllStatus.Text = "Error: LCR" + SystemFrameworkCS.clsVariablesCS._clsLCRComm.Product.Trim() + ", V" + SystemFrameworkCS.clsVariablesCS._clsLCRComm.Version.Trim();
						sllStatus.ForeColor = Color.Black;
						btnLCRConnect.Enabled = true;
						EnableDisable(false);
						btnSearch.Text = "Searc&h";
						tabMain.Enabled = true;
						tbrMain.Enabled = true;
						mnuMain.Enabled = true;
						EnableDisable(false);
						break;

					case LCR_ERROR_SEARCH:
						// Unlike LCR_ERROR, this case leaves _blnSearchCanceled unchanged.
						lblStatus.Text = "Failed to connect to LCR";
						lblStatus.BackColor = SystemFrameworkCS.clsVariablesCS._clsLCRComm._clrErrorColor;
                        sllStatus.Text = "Failed to connect to LCR";
						sllStatus.ForeColor = Color.Black;
						btnLCRConnect.Enabled = true;
						EnableDisable(false);
						btnSearch.Text = "Searc&h";
						tabMain.Enabled = true;
						tbrMain.Enabled = true;
						mnuMain.Enabled = true;
						EnableDisable(false);
						break;
				}
			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: frmMain_SearchProgress");
			}
		}

		#region Exit
		private void CurrentDomain_UnhandledException(object sender, UnhandledExceptionEventArgs e)
		{
			_log.Debug("START: CurrentDomain_UnhandledException");
			try
			{
			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: CurrentDomain_UnhandledException");
			}
		}
		#endregion Exit
		#endregion

		#region Functions		
		/// <summary>
		/// This runs from a timer callback and hands the label update to the UI thread.
		/// </summary>
		public void DateTimeTimer(object objState)
		{
			//Date and Time Timer Handler
			try
			{
                // Timer callbacks arrive on a pool thread. BeginInvoke posts the update without
                // blocking the timer thread, then returns.
                if (this.InvokeRequired)
                {
                    this.BeginInvoke(new TimerCallback(DateTimeTimer), new object[] { objState });
                    return;
                }
                // The format gives a two-digit day, abbreviated month name, four-digit year and
                // 24-hour time.
                sllTime.Text = DateTime.Now.ToString("dd MMM yyyy HH:mm:ss");
			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
		}
		#endregion

		#region Tab Events

		private void tabMain_Selected(object sender, System.Windows.Forms.TabControlEventArgs e)
		{
			_log.Debug("START: tabMain_Selected");
			try
			{
				// Reactivates registration or POS pages on selection. Entering the flash page
				// drops any connection and disables the connect and search controls.
				switch (tabMain.SelectedTab.Name)
				{
					case TAB_MAIN_REGISTRATION:
						tabRegistration_Selected(null, null);
						break;
					case TAB_MAIN_POS_SETTINGS:
						tabPOSSettings_Selected(null, null);
						break;
					case TAB_MAIN_FLASH_SOFTWARE:
						if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected)
						{
							if (txtLCRNode.Text.Trim() != "")
							{
								// The box holds digits only, but Convert.ToByte throws for values
								// above 255; that is caught and logged, so the controls below stay
								// enabled.
								SerialDisconnect(System.Convert.ToByte(System.Convert.ToInt32(txtLCRNode.Text)), true);
							}
							else
							{
								SerialDisconnect(0, true);
							}
						}

						btnLCRConnect.Enabled = false;
						btnSearch.Enabled = false;
						txtLCRNodeFrom.Enabled = false;
						txtLCRNodeTo.Enabled = false;
						break;
				}

				// Refills an empty node box from SpecifiedNode. This raises
				// txtLCRNode_TextChanged, which saves the value again.
				if (txtLCRNode.Text.Trim() == "")
				{
					txtLCRNode.Text = SystemFrameworkCS.clsVariablesCS._clsLCRComm.SpecifiedNode.ToString();
				}
			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: tabMain_Selected");
			}
		}

		private void tabMain_Deselecting(object sender, System.Windows.Forms.TabControlCancelEventArgs e)
		{
			_log.Debug("START: tabMain_Deselecting");
			try
			{
				// Deselecting fires before the new page's Selected event, so leaving the flash
				// page disconnects and re-enables the controls that page disabled. e.Cancel is
				// never set, so tab changes always go ahead.
				switch (e.TabPage.Name)
				{
					case TAB_MAIN_FLASH_SOFTWARE:
						if (SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected)
						{
							SerialDisconnect(0, true);
						}

                        btnLCRConnect.Enabled = true;
						btnSearch.Enabled = true;
						txtLCRNodeFrom.Enabled = true;
						txtLCRNodeTo.Enabled = true;
						lblStatus.Text = "";
						lblStatus.BackColor = this.BackColor;
						break;
				}

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: tabMain_Deselecting");
			}
		}
		#endregion

		#region Registration Tab Events

		private void tabRegistration_Selected(object sender, System.Windows.Forms.TabControlEventArgs e)
		{
			_log.Debug("START: tabRegistration_Selected");
			try
			{
                // Cleared first, so the live refresh has no field set while the page below is
                // reset and reactivated.
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.RefreshSet = null;
				// Each page runs the same four steps: clear field errors, Activate, enable apply
				// by connection state, and apply field security. Only the delivery display and
				// ticket pages receive the configuration path. An unknown name skips all of this,
				// but a refresh set is still built below.
				switch (tabRegistration.SelectedTab.Name)
				{
					case TAB_REGISTRATION_PRESET_AND_DELIVERY:
                        clsVariables._clsFields.ClearFieldErrors(uclPresetAndDelivery1.Controls);
                        uclPresetAndDelivery1.Activate();
						uclPresetAndDelivery1.EnableApplyToLCR(SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected);
						clsVariables._clsFields.CheckFieldSecurity(uclPresetAndDelivery1.Controls);
						break;
					case TAB_REGISTRATION_GENERAL_SETUP:
                        clsVariables._clsFields.ClearFieldErrors(uclGeneralSetup1.Controls);
						uclGeneralSetup1.Activate();
						uclGeneralSetup1.EnableApplyToLCR(SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected);
						clsVariables._clsFields.CheckFieldSecurity(uclGeneralSetup1.Controls);
						break;
					case TAB_REGISTRATION_SYSTEM_SETUP:
                        clsVariables._clsFields.ClearFieldErrors(uclSystemSetup1.Controls);
						uclSystemSetup1.Activate();
						uclSystemSetup1.EnableApplyToLCR(SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected);
						clsVariables._clsFields.CheckFieldSecurity(uclSystemSetup1.Controls);
						break;
                    case TAB_REGISTRATION_CALIBRATION_SETUP:
                        clsVariables._clsFields.ClearFieldErrors(uclCalibrationSetup1.Controls);
                        uclCalibrationSetup1.Activate();
                        uclCalibrationSetup1.EnableApplyToLCR(SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected);
                        clsVariables._clsFields.CheckFieldSecurity(uclCalibrationSetup1.Controls);
                        break;
                    case TAB_REGISTRATION_DELIVERY_DISPLAY:
                        clsVariables._clsFields.ClearFieldErrors(uclDeliveryDisplay1.Controls);
						uclDeliveryDisplay1.Activate(_strConfigurationPath);
						uclDeliveryDisplay1.EnableApplyToLCR(SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected);
						clsVariables._clsFields.CheckFieldSecurity(uclDeliveryDisplay1.Controls);
						break;
					case TAB_REGISTRATION_TICKET:
                        clsVariables._clsFields.ClearFieldErrors(uclTicket1.Controls);
						uclTicket1.Activate(_strConfigurationPath);
						uclTicket1.EnableApplyToLCR(SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected);
						clsVariables._clsFields.CheckFieldSecurity(uclTicket1.Controls);
						break;
					case TAB_REGISTRATION_DIAGNOSTICS:
						clsVariables._clsFields.ClearFieldErrors(uclDiagnostics1.Controls);
						uclDiagnostics1.Activate();
						uclDiagnostics1.EnableApplyToLCR(SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected);
						clsVariables._clsFields.CheckFieldSecurity(uclDiagnostics1.Controls);
						break;
					case TAB_REGISTRATION_SECURITY:
                        clsVariables._clsFields.ClearFieldErrors(uclSecurity1.Controls);
						uclSecurity1.Activate();
						uclSecurity1.EnableApplyToLCR(SystemFrameworkCS.clsVariablesCS._clsLCRComm.IsConnected);
						clsVariables._clsFields.CheckFieldSecurity(uclSecurity1.Controls);
						break;
				}
				// The live refresh reads the fields the page now shows.
				SystemFrameworkCS.clsVariablesCS._clsLCRComm.RefreshSet = clsVariables._clsFields.FindRefreshFieldIDs(tabRegistration.SelectedTab.Controls);

			}
			catch (Exception ex)
			{
				_log.ErrorException(ex.Message, ex);
			}
			finally
			{
				_log.Debug("END: tabRegistration_Selected");
			}
		}
        #endregion

    }
}
