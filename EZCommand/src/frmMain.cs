/*
 * The main window of the program: it hosts the registration, POS settings and flash software tab
 * pages, a menu and a toolbar, and sends user commands to the shared configuration object in
 * clsVariables and the LCR comm object in clsVariablesCS. Toolbar buttons forward to the matching
 * menu handlers. File commands that replace the configuration first pass a dirty configuration
 * through ConfigurationCheckDirtySave, then redraw the visible page with UpdateCurrentPage and
 * report through ucl_UpdateStatus. Closing first runs the open inner tab's Deselecting check, and
 * only then disconnects and disposes the comm object and loader controls. Most handlers log START
 * and END and catch exceptions into the log instead of letting them reach the caller.
 */
using NLog;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.IO;
using System.Threading;
using System.Windows.Forms;

using C1.Win.C1Input;
using SystemFrameworkCS;

namespace EZCommand
{
	public partial class frmMain : Form
	{
		private const string LCRII = "LCRII";
		private const string LCR600 = "LCR600";
		private const string LCR_FOUND = "LCR_FOUND";
		private const string LCR_FOUND_UNKNOWN = "LCR_FOUND_UNKNOWN";
		private const string LCR_NOT_FOUND = "LCR_NOT_FOUND";
		private const string LCR_PROGRESS = "LCR_PROGRESS";
		private const string LCR_ERROR = "LCR_ERROR";
		private const string LCR_ERROR_SEARCH = "LCR_ERROR_SEARCH";
		/// <summary>
		/// Tab page names; the closing handler compares tabMain.SelectedTab.Name with the same text
		/// as the first two of these.
		/// </summary>
		private const string TAB_MAIN_REGISTRATION = "tbpRegistration";
		private const string TAB_MAIN_POS_SETTINGS = "tbpPOSSettings";
		private const string TAB_MAIN_FLASH_SOFTWARE = "tbpFlashSoftware";
		private const string TAB_REGISTRATION_PRESET_AND_DELIVERY = "tbpPresetAndDelivery";
		private const string TAB_REGISTRATION_GENERAL_SETUP = "tbpGeneralSetup";
		private const string TAB_REGISTRATION_SYSTEM_SETUP = "tbpSystemSetup";
		private const string TAB_REGISTRATION_CALIBRATION_SETUP = "tbpCalibrationSetup";
		private const string TAB_REGISTRATION_DELIVERY_DISPLAY = "tbpDeliveryDisplay";
		private const string TAB_REGISTRATION_TICKET = "tbpTicket";
		private const string TAB_REGISTRATION_DIAGNOSTICS = "tbpDiagnostics";
		private const string TAB_REGISTRATION_SECURITY = "tbpSecurity";
		private const string TAB_POS_ALL_PRODUCT_SETTINGS = "tbpAllProductSettings";
		private const string TAB_POS_PRODUCT_SETUP = "tbpProductSetup";
		private const string TAB_POS_TAX = "tbpTax";
		private const string TAB_POS_VOLUME_DISCOUNT = "tbpVolumeDiscount";
		private const string TAB_POS_CASH_DISCOUNT = "tbpCashDiscount";
		private const string TAB_POS_MISCELLANEOUS_CHARGES = "tbpMiscellaneousCharges";
		private const string TAB_POS_PRICE_UPDATE = "tbpPriceUpdate";
		private const string TAB_FLASH_LCR_PLUS_PLUS = "tbpFlashLCRPlusPlus";
		private const string TAB_FLASH_LCR = "tbpFlashLCR";
		private const string TAB_FLASH_LCR600 = "tbpFlashLCR600";
		private const int CALIB_FIELD_COUNT = 18;
		private const int LINEAR_FIELD_COUNT = 20;
		private const int NON_POS_FIELD_COUNT = 56;
		private const int POS_FIELD_COUNT = 1700;

		/// <summary>
		/// Raised to true once a close goes ahead past the page checks.
		/// </summary>
		private bool _blnSearchCanceled;
		private System.Threading.Timer _tmrDateTime;
		private bool _blnCommunicationFailedInvoke;
		private Thread _thdLCRSearch;
		/// <summary>
		/// Worker whose run can be cancelled from the progress window through
		/// _frmProgress_EventUserCancel.
		/// </summary>
		private BackgroundWorker _bwWriteConfigurationToDisk;
		private TabPage _tpgPOS;
		private frmProgress _frmProgress;
		private bool _blnCancel;
		/// <summary>
		/// True while a live refresh pumps messages; a close arriving then is cancelled and
		/// recorded in _blnCloseAsked instead of being carried out.
		/// </summary>
		private bool _blnRefreshEvents;
		private bool _blnCloseAsked;
		/// <summary>
		/// Backing delegates for the SearchProgress and EnableDisableCalibration events; the
		/// explicit add and remove accessors combine subscribers into these fields, so the
		/// delegates can be invoked through the fields.
		/// </summary>
		private _dlgSearchSynchronize searchSynchronizeHandler;
		private _dlgEnableDisableCalibrationSynchronize enableDisableCalibrationHandler;

		private IContainer components;
		private StatusStrip sbrMain;
		private TabControl tabMain;
		private TabPage tbpRegistration;
		private TabPage tbpPOSSettings;
		private MenuStrip mnuMain;
		private ToolStrip tbrMain;
		private MenuStrip mnuContext;
		private ToolStripStatusLabel sllStatus;
		private ToolStripStatusLabel sllTime;
		private ToolStripButton tsbNew;
		private ToolStripButton tsbOpen;
		private ToolStripButton tsbSave;
		private ToolStripSeparator toolStripSeparator;
		private ToolStripButton tsbCut;
		private ToolStripButton tsbCopy;
		private ToolStripButton tsbPaste;
		private ToolStripSeparator toolStripSeparator1;
		private ToolStripButton tsbHelp;
		private TabPage tbpFlashSoftware;
		private TabControl tabRegistration;
		private TabPage tbpGeneralSetup;
		private TabPage tbpSystemSetup;
		private TabControl tabPOSSettings;
		private TabPage tbpAllProductSettings;
		private TabPage tbpProductSetup;
		private TabPage tbpCalibrationSetup;
		private TabPage tbpDeliveryDisplay;
		private TabPage tbpDiagnostics;
		private TabPage tbpSecurity;
		private TabPage tbpTax;
		private TabPage tbpVolumeDiscount;
		private TabPage tbpCashDiscount;
		private TabPage tbpMiscellaneousCharges;
		private TabPage tbpPriceUpdate;
		private ToolStripMenuItem mimFile;
		private ToolStripMenuItem mimFileNew;
		private ToolStripMenuItem mimFileOpen;
		private ToolStripSeparator toolStripSeparator2;
		private ToolStripMenuItem mimFileSave;
		private ToolStripMenuItem mimFileSaveAs;
		private ToolStripSeparator toolStripSeparator3;
		private ToolStripSeparator toolStripSeparator4;
		private ToolStripMenuItem mimFileExit;
		private ToolStripMenuItem mimEdit;
		private ToolStripMenuItem mimEditUndo;
		private ToolStripSeparator toolStripSeparator5;
		private ToolStripMenuItem mimEditCut;
		private ToolStripMenuItem mimEditCopy;
		private ToolStripMenuItem mimEditPaste;
		private ToolStripSeparator toolStripSeparator6;
		private ToolStripMenuItem mimEditSelectAll;
		private ToolStripMenuItem mimTools;
		private ToolStripMenuItem mimToolsCustomize;
		private ToolStripMenuItem mimToolsOptions;
		private ToolStripMenuItem mimHelp;
		private ToolStripMenuItem mimHelpContents;
		private ToolStripMenuItem mimHelpIndex;
		private ToolStripMenuItem mimHelpSearch;
		private ToolStripSeparator toolStripSeparator7;
		private ToolStripMenuItem mimHelpAbout;
		private ToolStripStatusLabel sllConfigurationFile;
		private Panel pnlBanner;
		private PictureBox pbxLCRSwitch;
		private GroupBox gbxStatus;
		private GroupBox gbxCommandIssue;
		private GroupBox gbxLCRConnect;
		private Label lblConnectToLCRNode;
		private Label lblFindLCRNode;
		private Button btnRun;
		private Button btnStop;
		private Button btnSPrint;
		private Button btnPrint;
		private Button btnSearch;
		private Button btnLCRConnect;
		private Label lblNodeTo;
		private TextBox txtLCRNodeTo;
		private TextBox txtLCRNodeFrom;
		private TextBox txtLCRNode;
		private OpenFileDialog ofdMain;
		private ToolStripMenuItem mimFileDisconnectLCR;
		private ToolStripSeparator toolStripMenuItem1;
		private ToolStripMenuItem mimToolsConfigureCommPort;
		private uclGeneralSetup uclGeneralSetup1;
		private uclSystemSetup uclSystemSetup1;
		private uclDiagnostics uclDiagnostics1;
		private uclSecurity uclSecurity1;
		private uclDeliveryDisplay uclDeliveryDisplay1;
		private uclPOSTax uclPOSTax1;
		private uclPOSVolumeDiscount uclPOSVolumeDiscount1;
		private uclPOSCashDiscount uclPOSCashDiscount1;
		private uclPOSMiscellaneousCharges uclPOSMiscellaneousCharges1;
		private uclPOSPriceUpdate uclPOSPriceUpdate1;
		private uclPOSProductSetupDetail uclPOSProductSetupDetail1;
		private TabPage tbpTicket;
		private uclTicket uclTicket1;
		private ToolStripMenuItem mimFileUpdateLCRAll;
		private ToolStripMenuItem mimFileUpdateLCRPOS;
		private uclPOSAllProductSettings uclPOSAllProductSettings1;
		private ToolStripButton tsbConfigureCommPort;
		private ToolStripSeparator toolStripSeparator8;
		private uclCalibrationSetup uclCalibrationSetup1;
		private TabPage tbpPresetAndDelivery;
		private uclPresetAndDelivery uclPresetAndDelivery1;
		private TabControl tabFlashSoftware;
		private TabPage tbpFlashLCRPlusPlus;
		private TabPage tbpFlashLCR;
		private NewLoader.uclNewLoader uclLCRLoader1;
		private OldLoader.uclOldLoader uclOldLoader1;
		private ToolStripMenuItem mimToolsRefreshEnabled;
		private ToolStripButton tsbRefreshEnable;
		private TabPage tbpFlashLCR600;
		private NewLoader.uclNewLoader uclNewLoader1;
		private TextBox lblStatus;
		private ToolStripMenuItem savePOSConfigurationToolStripMenuItem;
		private HelpProvider CNetHelpProvider;
		private ToolStripMenuItem closeCurrentConfigurationToolStripMenuItem;

		private event _dlgSearchSynchronize SearchProgress
		{
			add { searchSynchronizeHandler += value; }
			remove { searchSynchronizeHandler -= value; }
		}

		private event _dlgEnableDisableCalibrationSynchronize EnableDisableCalibration
		{
			add { enableDisableCalibrationHandler += value; }
			remove { enableDisableCalibrationHandler -= value; }
		}

		private string _strConfigurationPath = "";
		private string _strFQN = "";
		/// <summary>
		/// One NLog logger for the class; mimToolsOptions_Click turns its factory's logging off and
		/// on.
		/// </summary>
		private Logger _log = LogManager.GetCurrentClassLogger();

		public frmMain()
		{
			try
            {
                _log.Debug("START: frmMain");
				
                // Update paints the splash at once, since the message loop has not started yet and
                // a normal paint would wait for it.
                frmSplash S = new frmSplash();
                S.Show();
                S.Update();

				this.Cursor = Cursors.WaitCursor;

                // Subscribed before InitializeComponent, so exceptions that escape any catch
                // during startup still reach CurrentDomain_UnhandledException.
                AppDomain.CurrentDomain.UnhandledException += new UnhandledExceptionEventHandler(CurrentDomain_UnhandledException);

				// The DoEvents calls between the long startup steps let the splash window repaint.
				Application.DoEvents();
				InitializeComponent();
				Application.DoEvents();

				// A false result from InitializeForm requests Exit, but construction still goes on
				// to the tab selection and hiding the splash.
				if(!InitializeForm())
				{
					Application.Exit();
				}

				Application.DoEvents();
				// Runs the registration tab's selection handler once by hand, with null sender and
				// args, so that handler must accept nulls.
				tabRegistration_Selected(null, null);
				Application.DoEvents();

                S.Hide();
            }
			catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
				// Runs from finally, so the wait cursor is cleared even when startup throws.
				this.Cursor = Cursors.Default;
                _log.Debug("END: frmMain");
            }
        }

		/// <summary>
		/// Does no cleanup; release happens in Dispose and in the closing handler.
		/// </summary>
		~frmMain()
		{
		}

		/// <summary>
		/// Detaches the tab selection handler and disposes the shared fields and configuration
		/// objects before base.Dispose releases the controls; the search thread is aborted only if
		/// it was ever created.
		/// </summary>
		public void Dispose()
		{
			tabRegistration.Selected -= new TabControlEventHandler(tabRegistration_Selected);

			clsVariables._clsFields.Dispose();
			clsVariables._clsConfiguration.Dispose();

			if(_thdLCRSearch != null)
			{
				// Abort raises a ThreadAbortException inside the search thread.
				_thdLCRSearch.Abort();
			}

            base.Dispose();
		}

		/// <summary>
		/// Only requests cancellation: the worker sees CancellationPending and must stop itself.
		/// The check is needed because CancelAsync throws InvalidOperationException when the worker
		/// does not support cancellation.
		/// </summary>
		private void _frmProgress_EventUserCancel()
		{
			try
            {
                _log.Debug("START: _frmProgress_EventUserCancel");
				if(_bwWriteConfigurationToDisk.WorkerSupportsCancellation == true)
				{
					// Cancel the asynchronous operation.
					_bwWriteConfigurationToDisk.CancelAsync();
				}
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
            }
			finally
			{
                _log.Debug("END: _frmProgress_EventUserCancel");
			}
        }

		private void frmMain_FormClosing(object sender, FormClosingEventArgs e)
		{
			TabControlCancelEventArgs rTabControlCancelEventArgs = null;

			// A close that comes while a live refresh update runs its DoEvents is carried out once that
			// has returned (RefreshDoEvents).
			if (_blnRefreshEvents)
			{
				// Both flags are set in one step: the close is refused now and remembered for
				// later.
				_blnCloseAsked = e.Cancel = true;
				return;
			}

            try
            {
                _log.Debug("START: frmMain_FormClosing");

                // For a user control whose type name starts with "ucl", moving focus to its next
                // control makes the focused child's Leave and Validating events run before the
                // page check below reads the values.
                if (ActiveControl.GetType().Name.StartsWith("ucl") == true)
                {
                    ((UserControl)ActiveControl).SelectNextControl(((UserControl)ActiveControl).ActiveControl, true, true, true, true);
                }

				if(tabMain.SelectedTab.Name == "tbpRegistration")
				{
					// Builds Deselecting args as if the user were leaving the current registration
					// page and runs that page's own Deselecting handler; a Cancel set there vetoes
					// the whole close.
					rTabControlCancelEventArgs = new TabControlCancelEventArgs(tabRegistration.SelectedTab, tabRegistration.TabIndex, false, TabControlAction.Deselecting);
					tabRegistration_Deselecting(null, rTabControlCancelEventArgs);

					if(rTabControlCancelEventArgs.Cancel == true)
					{
						e.Cancel = true;
					}
				}
				else if(tabMain.SelectedTab.Name == "tbpPOSSettings")
				{
					// Same check for the POS settings pages. The flash software tab has no such
					// check, so a close from there goes straight on.
					rTabControlCancelEventArgs = new TabControlCancelEventArgs(tabPOSSettings.SelectedTab, tabPOSSettings.TabIndex, false, TabControlAction.Deselecting);
					tabPOSSettings_Deselecting(null, rTabControlCancelEventArgs);

					if(rTabControlCancelEventArgs.Cancel == true)
					{
						e.Cancel = true;
					}
				}

				// A close a page's check cancelled leaves the window in use: nothing below is stopped
				// or released, and no Exit is asked.
				if (e.Cancel) return;

				// is this is the last form in the collection and the form is not canceled then we need to stop all the threads running which the 
				// main form spawned...such is the case with the search lcr node thread.  Since this last form that is closing is in fact
				// the main form then we know we need to stop any other threads as well.
				_blnSearchCanceled = true;

				if(clsVariablesCS._clsLCRComm.IsConnected == true)
				{
					// disconnect all and select node to ALL (0)
					clsVariablesCS._clsLCRComm.LCRDisconnect(0);
					// Runs only while connected, after the disconnect.
					DisableApplyToLCR();
				}

				// The comm object and the three loader controls are disposed only when the close goes
				// ahead.
				clsVariablesCS._clsLCRComm.Dispose();
				uclOldLoader1.Dispose();
                uclNewLoader1.Dispose();
				uclLCRLoader1.Dispose();
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
            }
			finally
			{
                // Reset here as well, so the cursor is normal whether the close went ahead, was
                // vetoed or threw.
                this.Cursor = Cursors.Default;

				// Runs from finally, so Exit is requested even after an exception; not after a close a
				// page's check cancelled, nor when the close comes from Exit itself, which closes every form anyway.
				if (e.CloseReason != CloseReason.ApplicationExitCall && !e.Cancel) Application.Exit();

                _log.Debug("END: frmMain_FormClosing");
			}
        }
		
		#region toolstrip button

		/// <summary>
		/// Each toolbar handler below passes its own sender and args to the matching menu handler,
		/// so toolbar and menu share one behavior; each adds its own log lines and catch around the
		/// call.
		/// </summary>
		private void tsbNew_Click(object sender, EventArgs e)
		{
			try
			{
                _log.Debug("START: tsbNew_Click");

				mimFileNew_Click(sender, e);
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: tsbNew_Click");
			}
        }
				
		private void tsbOpen_Click(object sender, EventArgs e)
		{
			try
            {
                _log.Debug("START: tsbOpen_Click");

				mimFileOpen_Click(sender, e);
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: tsbOpen_Click");
			}
        }
		
		private void tsbSave_Click(object sender, EventArgs e)
		{
			try
            {
                _log.Debug("START: tsbSave_Click");

				mimFileSave_Click(sender, e);
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: tsbSave_Click");
			}
        }
		
		private void tsbCut_Click(object sender, EventArgs e)
		{
			try
            {
                _log.Debug("START: tsbCut_Click");

				mimEditCut_Click(sender, e);
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: tsbCut_Click");
			}
        }
		
		private void tsbCopy_Click(object sender, EventArgs e)
		{
			try
            {
                _log.Debug("START: tsbCopy_Click");

				mimEditCopy_Click(sender, e);
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: tsbCopy_Click");
			}
        }
		
		private void tsbPaste_Click(object sender, EventArgs e)
		{
			try
            {
                _log.Debug("START: tsbPaste_Click");
				mimEditPaste_Click(sender, e);
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: tsbPaste_Click");
			}
        }
		
		private void tsbConfigureCommPort_Click(object sender, EventArgs e)
		{
			try
            {
                _log.Debug("START: tsbConfigureCommPort_Click");
				mimToolsConfigureCommPort_Click(sender, e);
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: tsbConfigureCommPort_Click");
			}
        }
		
		private void tsbRefreshEnable_Click(object sender, EventArgs e)
		{
			try
			{
                _log.Debug("START: tsbRefreshEnable_Click");
				// The menu item holds the single checked state: the button flips it first and then
				// calls the menu handler with null sender and args.
				mimToolsRefreshEnabled.Checked = !mimToolsRefreshEnabled.Checked;
				mimToolsRefreshEnabled_Click(null, null);
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: tsbRefreshEnable_Click");
			}
        }

		private void tsbHelp_Click(object sender, EventArgs e)
		{
			try
			{
				_log.Debug("START: tsbHelp_Click");
				// The help button opens the help index.
				mimHelpIndex_Click(sender, e);
			}
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: tsbHelp_Click");
			}
        }
		#endregion

		#region MENU HANDLING
		#region  File 

		/// <summary>
		/// When the configuration is dirty and ConfigurationCheckDirtySave returns false, the
		/// current configuration stays as it is and nothing is reset.
		/// </summary>
		private void mimFileNew_Click(object sender, EventArgs e)
		{
			try
			{
                _log.Debug("START: mimFileNew_Click");

				if (clsVariables._clsConfiguration.IsDirty == true)
				{
					if (this.ConfigurationCheckDirtySave() == false)
					{
						return;
					}
				}

				// The reset configuration is then drawn into the page now on screen by
				// UpdateCurrentPage.
				clsVariables._clsConfiguration.InitializeConfiguration();
				UpdateCurrentPage();
				sllConfigurationFile.Text = "New Configuration File";
				// The last ucl_UpdateStatus argument is false for the success messages in this
				// file and true for the failure messages.
				ucl_UpdateStatus("New configuration creation successful.", false, false, false);
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
				_log.Debug("END: mimFileNew_Click");
			}
        }
						
		/// <summary>
		/// Same dirty guard as New; the prompt happens only after the current edits have been dealt
		/// with.
		/// </summary>
		private void mimFileOpen_Click(object sender, EventArgs e)
		{
			string strFQN = "";

			try
			{
				_log.Debug("START: mimFileOpen_Click");
								
				if(clsVariables._clsConfiguration.IsDirty == true)
				{
					if(this.ConfigurationCheckDirtySave() == false)
					{
						return;
					}
				}

				// An empty string from the prompt means no file was chosen, and the method then
				// does nothing more.
				strFQN = this.PromptForFilename(false);
				if(strFQN != "")
				{
					if(clsVariables._clsConfiguration.LoadFieldsFromDisk(strFQN) == true)
					{
						UpdateCurrentPage();
						// Only the file name goes to the status bar; for example, a path ending in
						// folder\name.ext shows as "name.ext".
						sllConfigurationFile.Text = new FileInfo(strFQN).Name;
						// The close item appears only once a file has been loaded, and
						// closeCurrentConfigurationToolStripMenuItem_Click hides it again.
						this.closeCurrentConfigurationToolStripMenuItem.Visible = true;
						ucl_UpdateStatus("Configuration file load from disk successful.", false, false, false);
					}
					else
					{
						ucl_UpdateStatus("Configuration file load from disk failed.", false, false, true);
					}
				}
            }
            catch(Exception eException)
			{
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: mimFileOpen_Click");
			}
        }
		
		private void mimFileSave_Click(object sender, EventArgs e)
		{
			try
            {
                _log.Debug("START: mimFileSave_Click");

				// Plain save passes false; the POS save menu item calls the same method with true.
				this.ConfigurationSave(false);
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
            }
			finally
			{
                _log.Debug("END: mimFileSave_Click");
			}
        }
		
		private void mimFileSaveAs_Click(object sender, EventArgs e)
		{
			try
            {
                _log.Debug("START: mimFileSaveAs_Click");

				this.ConfigurationSaveAs(false);
            }
            catch(Exception eException)
			{
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: mimFileSaveAs_Click");
			}
        }

		private void mimFilePrintPreview_Click(object sender, EventArgs e)
		{
			try
            {
                _log.Debug("START: mimFilePrintPreview_Click");
			}
			catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
            }
			finally
			{
                _log.Debug("END: mimFilePrintPreview_Click");
			}
        }

		private void mimFileUpdateLCRAll_Click(object sender, EventArgs e)
		{
			bool blnLCRConnected = false;

			try
			{
                _log.Debug("START: mimFileUpdateLCRAll_Click");

				// The third argument to WriteConfigurationToLCR is true exactly when no POS is
				// installed; for example, POSInstalled false gives WriteConfigurationToLCR(this,
				// false, true).
				if(clsVariablesCS._clsLCRComm.POSInstalled == false)
				{
					blnLCRConnected = true;
				}

				// The second argument false selects the full write, where the POS menu item passes
				// true.
				if(clsVariables._clsConfiguration.WriteConfigurationToLCR(this, false, blnLCRConnected) == false)
				{
					ucl_UpdateStatus("Configuration download to LCR failed.", false, false, true);
				}
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: mimFileUpdateLCRAll_Click");
			}
        }

		private void mimFileUpdateLCRPOS_Click(object sender, EventArgs e)
		{
			try
            {
                _log.Debug("START: mimFileUpdateLCRPOS_Click");

				// POS-only write: true for the second argument and false for the third, whatever
				// POSInstalled holds.
				clsVariables._clsConfiguration.WriteConfigurationToLCR(this, true, false);
            }
            catch(Exception eException)
			{
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: mimFileUpdateLCRPOS_Click");
			}
        }

		private void mimFileDisconnectLCR_Click(object sender, EventArgs e)
		{
			try
			{
				_log.Debug("START: mimFileDisconnectLCR_Click");
				// Node 0 stands for all nodes, as in the closing handler's disconnect.
				this.SerialDisconnect(0, true);
			}
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: mimFileDisconnectLCR_Click");
			}
        }

		private void mimFileExit_Click(object sender, EventArgs e)
		{
			try
            {
				_log.Debug("START: mimFileExit_Click");
                // Exit raises FormClosing on the main form with CloseReason.ApplicationExitCall,
                // so the page checks still run and can cancel, but the closing handler does not
                // call Exit a second time.
                Application.Exit();
			}
			catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
        }
        #endregion

        #region Configuration 
		private void savePOSConfigurationToolStripMenuItem_Click_1(object sender, EventArgs e)
		{
			try
			{
				_log.Debug("START: savePOSConfigurationToolStripMenuItem_Click_1");

				// Same save path as File Save, with true in place of false.
				this.ConfigurationSave(true);
			}
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
				_log.Debug("END: savePOSConfigurationToolStripMenuItem_Click_1");
			}
        }

		private void closeCurrentConfigurationToolStripMenuItem_Click(object sender, EventArgs e)
		{
			// Offline, a dirty configuration must first pass the save prompt, as for New and Open;
			// if the prompt returns false, the configuration stays loaded. While connected, the
			// edits went to the LCR, and closing the file is what the user is told to do.
			if (clsVariables._clsConfiguration.IsDirty == true && clsVariablesCS._clsLCRComm.IsConnected == false)
			{
				if (this.ConfigurationCheckDirtySave() == false)
				{
					return;
				}
			}

			// FQN is cleared before the reset, so a later plain save has no path from the closed
			// file.
			clsVariables._clsConfiguration.FQN = "";
			clsVariables._clsConfiguration.InitializeConfiguration();
			UpdateCurrentPage();
			// The cleared label and the hidden item put the window back in its no-file state until
			// the next Open.
			sllConfigurationFile.Text = "";
			this.closeCurrentConfigurationToolStripMenuItem.Visible = false;
			ucl_UpdateStatus("Close configuration file successful.", false, false, false);
		}
		#endregion
				
        #region Edit 
		
		/// <summary>
		/// Looks one level into a focused user control (type name containing "ucl") for a focused
		/// TextBox; otherwise acts only when the form's own focused control is a TextBox. Full type
		/// names are matched, so the namespace part counts toward "ucl" and "TextBox". Any other
		/// focused control makes this a no-op.
		/// </summary>
		private void mimEditUndo_Click(object sender, EventArgs e)
		{
			try
			{
                _log.Debug("START: mimEditUndo_Click");

				if(this.ActiveControl.GetType().ToString().Contains("ucl"))
				{
					UserControl rUserControl = (UserControl)this.ActiveControl;
					if(rUserControl.ActiveControl.GetType().ToString().Contains("TextBox"))
						((TextBox)rUserControl.ActiveControl).Undo();
				}
				else if(this.ActiveControl.GetType().ToString().Contains("TextBox"))
					((TextBox)this.ActiveControl).Undo();
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: mimEditUndo_Click");
			}
        }

		/// <summary>
		/// Same focus lookup as Undo, applied to Cut.
		/// </summary>
		private void mimEditCut_Click(object sender, EventArgs e)
		{
			try
			{
                _log.Debug("START: mimEditCut_Click");

				if(this.ActiveControl.GetType().ToString().Contains("ucl"))
				{
					UserControl rUserControl = (UserControl)this.ActiveControl;
					if(rUserControl.ActiveControl.GetType().ToString().Contains("TextBox"))
						((TextBox)rUserControl.ActiveControl).Cut();
				}
				else if(this.ActiveControl.GetType().ToString().Contains("TextBox"))
					((TextBox)this.ActiveControl).Cut();
			}
			catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: mimEditCut_Click");
			}
        }
		
		/// <summary>
		/// Same focus lookup as Undo, applied to Copy.
		/// </summary>
		private void mimEditCopy_Click(object sender, EventArgs e)
		{
			try
            {
                _log.Debug("START: mimEditCopy_Click");

				if(this.ActiveControl.GetType().ToString().Contains("ucl"))
				{
					UserControl rUserControl = (UserControl)this.ActiveControl;
					if(rUserControl.ActiveControl.GetType().ToString().Contains("TextBox"))
						((TextBox)rUserControl.ActiveControl).Copy();
				}
				else if(this.ActiveControl.GetType().ToString().Contains("TextBox"))
					((TextBox)this.ActiveControl).Copy();
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: mimEditCopy_Click");
			}
        }
		
		/// <summary>
		/// Same focus lookup as Undo, applied to Paste.
		/// </summary>
		private void mimEditPaste_Click(object sender, EventArgs e)
		{
			try
            {
                _log.Debug("START: mimEditPaste_Click");

				if(this.ActiveControl.GetType().ToString().Contains("ucl"))
				{
					UserControl rUserControl = (UserControl)this.ActiveControl;
					if(rUserControl.ActiveControl.GetType().ToString().Contains("TextBox"))
						((TextBox)rUserControl.ActiveControl).Paste();
				}
				else if(this.ActiveControl.GetType().ToString().Contains("TextBox"))
					((TextBox)this.ActiveControl).Paste();
            }
            catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: mimEditPaste_Click");
			}
        }
		
		private void mimEditSelectAll_Click(object sender, EventArgs e)
		{
			try
            {
                _log.Debug("START: mimEditSelectAll_Click");
			}
			catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: mimEditSelectAll_Click");
			}
        }
		#endregion

        #region Tools
		private void mimToolsCustomize_Click(object sender, EventArgs e)
		{
			try
			{
				_log.Debug("START: mimToolsCustomize_Click");
			}
			catch(Exception eException)
			{
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: mimToolsCustomize_Click");
			}
        }
		
		private void mimToolsOptions_Click(object sender, EventArgs e)
		{
			try
			{
                _log.Debug("START: mimToolsOptions_Click");

                // Reads the item's Checked state as it stands when the click arrives: unchecked
                // turns NLog logging off, checked turns it on.
                if (mimToolsOptions.Checked == false)
                {
                    _log.Factory.DisableLogging();
                    // The choice is also stored as the text "True" or "False" under EZCommand,
                    // Configuration, LoggingEnabled.
                    clsFunctions.SavePeristantSetting("EZCommand", "Configuration", "LoggingEnabled", "False");
                }
                else
                {
                    _log.Factory.EnableLogging();
					clsFunctions.SavePeristantSetting("EZCommand", "Configuration", "LoggingEnabled", "True");
                }
			}
			catch(Exception eException)
            {
                _log.ErrorException(eException.Message, eException);
			}
			finally
			{
                _log.Debug("END: mimToolsOptions_Click");
			}
        }

		private void mimToolsConfigureCommPort_Click(object sender, EventArgs e)
		{
			// All nodes (0) are disconnected before the setup window opens, so no LCR link is left
			// open while the port settings change.
			clsVariablesCS._clsLCRComm.LCRDisconnect(0);

			frmSetupCommunication frmSetupComm = new frmSetupCommunication();
			// Shown modeless and owned by the main form: this method returns at once, and the
			// setup window stays above the main window.
			frmSetupComm.Show(this);
        }
        #endregion
		
        #region Help 
		#endregion
		#endregion
	}
}
