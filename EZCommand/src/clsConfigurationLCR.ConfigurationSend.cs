/*
 * Pushes the edited configuration held in the DataSet _dstConfiguration to the connected LCR one
 * field at a time through LCPSetField, running as a BackgroundWorker DoWork handler. Sections go
 * in a fixed order: a few GENERAL fields first, then PRODUCT calibration data, then CALIBRATION
 * rows with their LINEARIZATIONPOINT children, then the POS tables when enabled, and finally every
 * GENERAL row. Grouped tables are written by first setting an index field on the device to select
 * a record, then writing that record's fields, and resetting the index afterwards. Failures are
 * collected as messages in _strErrorArray. Cancellation is checked both through the worker and
 * through the _blnCancel field, and the progress form is told when the operation ends, whatever
 * the outcome.
 */
using System;
using System.Data;
using System.ComponentModel;
using System.Windows.Forms;
using C1.Win.C1List;
using SystemFrameworkCS;
using EZCommand.Properties;
using LCRComm;

namespace EZCommand
{
	public partial class clsConfigurationLCR
	{

		/// <summary>
		/// Background worker download thread for configuration
		/// </summary>
		private void DoConfigurationSend(object sender, DoWorkEventArgs e)
		{
			// Holds the shared communication object for the whole download, so other code that
			// locks the same object cannot slip its own writes into the select-index-then-write
			// sequences below.
			lock (clsVariablesCS._clsLCRComm)
			{
				// Any exception ends the download at that point, for example Convert.ToInt32
				// failing on a non-numeric ID or Group value. The catch reports it only when the
				// user has not already cancelled.
				try
				{
                    _log.Debug("START: DoConfigurationSend");

					// intErrorArray is the next free slot in _strErrorArray and starts at 0 on
					// every run, so this run's messages are written from the first slot onward.
					// intCalibration and intLinearization hold the group currently selected on the
					// device, with -1 meaning none selected yet.
					int intCalibration, intLinearization, intErrorArray = 0;
					string strError = "", strSetting = "";
					object[] obj;
					LCRComm.clsLCPAPI.LCR_MACHINE_STATUS intLCRModel;

					// The caller passes an object array whose first two items are booleans. When
					// the first is true, only the password is written in the opening pass. When
					// the second is true, the whole POS section is skipped.
					obj = (object[])e.Argument;
					Boolean blnGeneralOnLCR = (bool)(obj[0]);
					Boolean blnGeneralOnPOS = (bool)(obj[1]);
					// The model is read once, by masking the device status byte with the
					// LCRSm_SWITCH bits. In the LCR sections a failed write is recorded, and a
					// failed index selection aborts, only when this value equals _APT1850MI_IDLE.
					// For any other value those failures pass silently.
					intLCRModel = (clsLCPAPI.LCR_MACHINE_STATUS)(SystemFrameworkCS.clsVariablesCS._clsLCRComm.DeviceStatus & (byte)clsLCPAPI.LCR_MACHINE_STATUS.LCRSm_SWITCH);
					// sender is the BackgroundWorker running this handler. Its progress and
					// cancellation members are used throughout, so the handler must be started by
					// a worker that supports both.
					BackgroundWorker worker = sender as BackgroundWorker;

					// Must write certain setting first for dependancies
					if (!blnGeneralOnLCR)
					{
						// GENERAL IDs are strings of the form field or field,extra, and
						// Split(',')[0] gives the field number; an ID of "0" yields field 0. Only
						// the machine ID and options rows pass this filter. Every other row is
						// skipped here and sent in the final pass.
						foreach (DataRow myRow in _dstConfiguration.Tables["GENERAL"].Rows)
						{
							if (Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]) != ((int)clsLCPAPI.LCR_FIELDS.LCR_MACHINEID_STRING_FIELD) &&
								Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]) != ((int)clsLCPAPI.LCR_FIELDS.LCR_OPTIONS_FIELD))
							{
								continue;
							}
							// Checked before each write, so a cancel request takes effect between
							// fields. Setting e.Cancel lets the worker's completion report the run
							// as cancelled.
							if (worker.CancellationPending)
							{
								e.Cancel = true;
								return;
							}
							// The row's Value is sent as text. LCPSetField returns false on
							// failure and fills strError with its error text, which goes into the
							// message below.
							if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]), myRow["Value"].ToString(), out strError))
							{
								if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
								{
									_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"].ToString().Split(',')[0])).ToString() + " to '" + myRow["Value"].ToString() + "'";
								}
							}
						}
					}
					else
					{
						// With the first argument true, the password row is the only one sent
						// ahead of the other sections.
						foreach (DataRow myRow in _dstConfiguration.Tables["GENERAL"].Rows)
						{
							if (Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]) == ((int)clsLCPAPI.LCR_FIELDS.LCR_PASSWORD_FIELD))
							{
								if (worker.CancellationPending)
								{
									e.Cancel = true;
									return;
								}
								if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]), myRow["Value"].ToString(), out strError))
								{
									if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
									{
										_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"].ToString().Split(',')[0])).ToString() + " to '" + myRow["Value"].ToString() + "'";
									}
								}
							}
						}
					}

					// CALIBRATION DATA

					// Select calibration data rows in Group order
					intCalibration = -1;
					// Select with an empty filter returns every row sorted by Group, which keeps
					// all rows of one calibration together. The select-on-change logic below
					// depends on this: unsorted rows would reselect the index each time the group
					// alternated.
					foreach (DataRow myRow in _dstConfiguration.Tables["PRODUCT"].Select("", "Group ASC"))
					{
						// A change of Group marks the first row of a new calibration. A skipped
						// group leaves intCalibration unchanged, so every row of that group
						// reaches this branch again and is skipped too. For example, with
						// ProductCount 2 and groups 1, 2 and 3, groups 1 and 2 are written and all
						// rows of group 3 are dropped.
						if (intCalibration != Convert.ToInt32(myRow["Group"]))
						{
							// Only configurator the number of calibrations present in LCR
							if (clsVariablesCS._clsLCRComm.ProductCount < Convert.ToInt32(myRow["Group"]))
							{
								continue;
							}

							intCalibration = Convert.ToInt32(myRow["Group"]);
							// Progress is reported and cancellation is checked before each index
							// selection, as well as before each field write.
							worker.ReportProgress(0);
							if (worker.CancellationPending)
							{
								e.Cancel = true;
								return;
							}
							// Groups are numbered from 1 in the table, but the device index is
							// written as Group minus 1. Group 1 therefore selects index "0" and
							// group 2 selects index "1".
							if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_PRODUCTINDEX_NUM_FIELD, (intCalibration - 1).ToString(), out strError))
							{
								if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
								{
									_strErrorArray[intErrorArray++] = "Could not set calibration number to '" + intCalibration.ToString() + "', error " + strError + ", aborting download.";
									return;
								}
							}
						}

						// Must make sure download wasn't canceled
						if (_blnCancel == true)
						{
							// Returning on _blnCancel leaves e.Cancel false, unlike the
							// CancellationPending exits, so the worker completes as if it had run
							// to the end. The finally block still runs.
							return;
						}

						// ReportProgress always passes 0, so each call only signals that another
						// step is about to run; it carries no percentage.
						worker.ReportProgress(0);
						if (worker.CancellationPending)
						{
							e.Cancel = true;
							return;
						}
						// Rows with an empty Value are not sent, so a blank cell leaves whatever
						// the device already holds for that field.
						if (myRow["Value"].ToString() != "")
						{
							// PRODUCT IDs are plain field numbers, unlike the comma-form GENERAL
							// IDs, and are cast straight to an LCR field.
							if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"]), myRow["Value"].ToString(), out strError))
							{
								if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
								{
									_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"])).ToString() + " to '" + myRow["Value"].ToString() + "' for calibration " + intCalibration.ToString();
								}
							}
						}
					}
					// Selects product index 0 once all calibrations are written, so the device is
					// left on the first calibration. On the idle model a failure here abandons the
					// rest of the download.
					if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_PRODUCTINDEX_NUM_FIELD, "0", out strError))
					{
						if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
						{
							_strErrorArray[intErrorArray++] = "Could not set calibration number to '" + intCalibration.ToString() + "', error " + strError + ", aborting download.";
							return;
						}
					}

					// LINEARIZATION POINT DATA
					if (!clsVariablesCS._clsLCRComm.IsConnected)
					{
						// Connectivity is checked between sections. A lost link both shows a
						// status message and records the same text as an error before the download
						// is abandoned.
						StatusDisplay("No LCR Connected, cannot download configuration", false, false, true);
						_strErrorArray[intErrorArray++] = "No LCR Connected, cannot download configuration";
						return;
					}
					intCalibration = -1;
					// Works like the PRODUCT loop, but on each new calibration group it also
					// writes that calibration's linearization points before sending the group's
					// first CALIBRATION row.
					foreach (DataRow myRow in _dstConfiguration.Tables["CALIBRATION"].Select("", "Group ASC"))
					{
						// The same ProductCount limit applies here: a group above it is passed
						// over together with all of its linearization points.
						if (intCalibration != Convert.ToInt32(myRow["Group"]))
						{
							// Only configurator the number of calibrations present in LCR
							if (clsVariablesCS._clsLCRComm.ProductCount < Convert.ToInt32(myRow["Group"]))
							{
								continue;
							}

							intCalibration = Convert.ToInt32(myRow["Group"]);
							worker.ReportProgress(0);
							if (worker.CancellationPending)
							{
								e.Cancel = true;
								return;
							}
							if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_PRODUCTINDEX_NUM_FIELD, (intCalibration - 1).ToString(), out strError))
							{
								if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
								{
									_strErrorArray[intErrorArray++] = "Could not set calibration number to '" + intCalibration.ToString() + "', error " + strError + ", aborting download.";
									return;
								}
							}

							intLinearization = -1;
							// Child rows are matched to the selected calibration by comparing
							// MasterGroup with the group number as text, then sorted by their own
							// Group. Each new child group selects the pocket index as Group minus
							// 1. This nested loop runs once per calibration, on its first row.
							foreach (DataRow myLinRow in _dstConfiguration.Tables["LINEARIZATIONPOINT"].Select("MasterGroup = '" + intCalibration.ToString() + "'", "Group ASC"))
							{
								if (intLinearization != Convert.ToInt32(myLinRow["Group"]))
								{
									intLinearization = Convert.ToInt32(myLinRow["Group"]);
									worker.ReportProgress(0);
									if (worker.CancellationPending)
									{
										e.Cancel = true;
										return;
									}
									if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_LINEARCORRECTIONPOCKET_INDEX_FIELD, (intLinearization - 1).ToString(), out strError))
									{
										if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
										{
											_strErrorArray[intErrorArray++] = "Could not set linearization point to '" + intLinearization.ToString() + "', error " + strError + ", aborting download.";
											return;
										}
									}
								}

								// Must make sure download wasn't canceled
								if (_blnCancel == true)
								{
									return;
								}

								worker.ReportProgress(0);
								if (worker.CancellationPending)
								{
									e.Cancel = true;
									return;
								}
								if (myLinRow["Value"].ToString() != "")
								{
									if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myLinRow["ID"]), myLinRow["Value"].ToString(), out strError))
									{
										if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
										{
											_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myLinRow["ID"])).ToString() + " to '" + myLinRow["Value"].ToString() + "' for linearization point " + intLinearization.ToString();
										}
									}
								}
							}
						}

						// Must make sure download wasn't canceled
						if (_blnCancel == true)
						{
							return;
						}

						worker.ReportProgress(0);
						if (worker.CancellationPending)
						{
							e.Cancel = true;
							return;
						}
						// This write belongs to the outer CALIBRATION row. It happens for every
						// row of the group, after the group's linearization points were sent along
						// with the first row.
						if (myRow["Value"].ToString() != "")
						{
							if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"]), myRow["Value"].ToString(), out strError))
							{
								if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
								{
									_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"])).ToString() + " to '" + myRow["Value"].ToString() + "' for calibration " + intCalibration.ToString();
								}
							}
						}
					}
					// Both index fields go back to 0 after the calibration section, leaving the
					// device on calibration 0 and pocket 0 before the POS and general sections.
					if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_PRODUCTINDEX_NUM_FIELD, "0", out strError))
					{
						if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
						{
							_strErrorArray[intErrorArray++] = "Could not set calibration number to '0', error " + strError + ", aborting download.";
							return;
						}
					}
					if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_LINEARCORRECTIONPOCKET_INDEX_FIELD, "0", out strError))
					{
						if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
						{
							_strErrorArray[intErrorArray++] = "Could not set linearization point to '0', error " + strError + ", aborting download.";
							return;
						}
					}

					// POS DATA
					if (!clsVariablesCS._clsLCRComm.IsConnected)
					{
						StatusDisplay("No LCR Connected, cannot download configuration", false, false, true);
						_strErrorArray[intErrorArray++] = "No LCR Connected, cannot download configuration";
						return;
					}
					// The POS section runs only when the second argument is false. Inside it,
					// failures are recorded whatever the model, and failed index selections always
					// abort.
					if (!blnGeneralOnPOS)
					{
						// General setting
						foreach (DataRow myRow in _dstConfiguration.Tables["POS"].Rows)
						{
							// Must make sure download wasn't canceled
							if (_blnCancel == true)
							{
								return;
							}
							worker.ReportProgress(0);
							if (worker.CancellationPending)
							{
								e.Cancel = true;
								return;
							}
							if (myRow["Value"].ToString() != "")
							{
								if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]), myRow["Value"].ToString(), out strError))
								{
									_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"].ToString().Split(',')[0])).ToString() + " to '" + myRow["Value"].ToString() + "'";
								}
							}
						}

						// Products
						intCalibration = -1;
						// POS products are selected by writing Group itself, not Group minus 1, so
						// group 1 is sent as "1".
						foreach (DataRow myRow in _dstConfiguration.Tables["POSPRODUCT"].Select("", "Group ASC"))
						{
							// No ProductCount limit applies to POS products: every group in the
							// table is selected and written.
							if (intCalibration != Convert.ToInt32(myRow["Group"]))
							{
								intCalibration = Convert.ToInt32(myRow["Group"]);
								worker.ReportProgress(0);
								if (worker.CancellationPending)
								{
									e.Cancel = true;
									return;
								}
								if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_POS_PRODUCT_INDEX_FIELD, intCalibration.ToString(), out strError))
								{
									_strErrorArray[intErrorArray++] = "Could not set POS product number to '" + intCalibration.ToString() + "', error " + strError + ", aborting download.";
									return;
								}
							}

							// Must make sure download wasn't canceled
							if (_blnCancel == true)
							{
								return;
							}

							worker.ReportProgress(0);
							if (worker.CancellationPending)
							{
								e.Cancel = true;
								return;
							}
							// The product clean-name field is never sent from this table, even
							// when it holds a value.
							if (Convert.ToInt32(myRow["ID"]) != ((int)clsLCPAPI.LCR_FIELDS.LCR_POS_PRODUCT_CLEANAME_FIELD))
							{
								if (myRow["Value"].ToString() != "")
								{
									if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"]), myRow["Value"].ToString(), out strError))
									{
										_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"])).ToString() + " to '" + myRow["Value"].ToString() + "' for POS product " + intCalibration.ToString();
									}
								}
							}
						}
						// After the product loop, the POS product index is set to "1", the first
						// product under this numbering.
						if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_POS_PRODUCT_INDEX_FIELD, "1", out strError))
						{
							_strErrorArray[intErrorArray++] = "Could not set POS product number to '1', error " + strError + ", aborting download.";
							return;
						}

						// POS Cash Discount
						// Select POS cash discount data rows in Group order
						if (!clsVariablesCS._clsLCRComm.IsConnected)
						{
							StatusDisplay("No LCR Connected, cannot download configuration", false, false, true);
							_strErrorArray[intErrorArray++] = "No LCR Connected, cannot download configuration";
							return;
						}
						intCalibration = -1;
						// Cash discounts go back to Group-minus-1 indexing. Each discount's
						// intervals come from POSCASHINTERVAL, filtered by MasterGroup the same
						// way as the linearization points.
						foreach (DataRow myRow in _dstConfiguration.Tables["POSCASH"].Select("", "Group ASC"))
						{
							if (intCalibration != Convert.ToInt32(myRow["Group"]))
							{
								intCalibration = Convert.ToInt32(myRow["Group"]);
								worker.ReportProgress(0);
								if (worker.CancellationPending)
								{
									e.Cancel = true;
									return;
								}
								if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_POS_DISCOUNT_CASH_INDEX_FIELD, (intCalibration - 1).ToString(), out strError))
								{
									_strErrorArray[intErrorArray++] = "Could not set POS cash discount number to '" + intCalibration.ToString() + "', error " + strError + ", aborting download.";
									return;
								}

								intLinearization = -1;
								foreach (DataRow myIntRow in _dstConfiguration.Tables["POSCASHINTERVAL"].Select("MasterGroup = '" + intCalibration.ToString() + "'", "Group ASC"))
								{
									if (intLinearization != Convert.ToInt32(myIntRow["Group"]))
									{
										intLinearization = Convert.ToInt32(myIntRow["Group"]);
										worker.ReportProgress(0);
										if (worker.CancellationPending)
										{
											e.Cancel = true;
											return;
										}
										// A failure selecting an interval is recorded but does not
										// abort, so that interval's fields are still written to
										// whichever interval the device already has selected.
										if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_POS_DISCOUNT_CASH_INTERVAL_INDEX_FIELD, (intLinearization - 1).ToString(), out strError))
										{
											_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)clsLCPAPI.LCR_FIELDS.LCR_POS_DISCOUNT_CASH_INTERVAL_INDEX_FIELD).ToString() + " to '" + myRow["Value"].ToString() + "' for POS cash discount number " + intCalibration.ToString();
										}
									}

									// Must make sure download wasn't canceled
									if (_blnCancel == true)
									{
										return;
									}

									worker.ReportProgress(0);
									if (worker.CancellationPending)
									{
										e.Cancel = true;
										return;
									}
									if (myIntRow["Value"].ToString() != "")
									{
										if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myIntRow["ID"]), myIntRow["Value"].ToString(), out strError))
										{
											_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myIntRow["ID"])).ToString() + " to '" + myIntRow["Value"].ToString() + "' in POS cash discount interval " + intLinearization.ToString() + " for POS cash discount number " + intCalibration.ToString();
										}
									}
								}
							}

							// Must make sure download wasn't canceled
							if (_blnCancel == true)
							{
								return;
							}

							worker.ReportProgress(0);
							if (worker.CancellationPending)
							{
								e.Cancel = true;
								return;
							}
							if (myRow["Value"].ToString() != "")
							{
								if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"]), myRow["Value"].ToString(), out strError))
								{
									_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"])).ToString() + " to '" + myRow["Value"].ToString() + "' for POS cash discount number " + intCalibration.ToString();
								}
							}
						}

						if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_POS_DISCOUNT_CASH_INDEX_FIELD, "0", out strError))
						{
							_strErrorArray[intErrorArray++] = "Could not set POS cash discount number to '0', error " + strError + ", aborting download.";
							return;
						}

						// POS Tax
						// Select POS tax data rows in Group order
						if (!clsVariablesCS._clsLCRComm.IsConnected)
						{
							StatusDisplay("No LCR Connected, cannot download configuration", false, false, true);
							_strErrorArray[intErrorArray++] = "No LCR Connected, cannot download configuration";
							return;
						}
						intCalibration = -1;
						foreach (DataRow myRow in _dstConfiguration.Tables["POSTAX"].Select("", "Group ASC"))
						{
							if (intCalibration != Convert.ToInt32(myRow["Group"]))
							{
								intCalibration = Convert.ToInt32(myRow["Group"]);
								worker.ReportProgress(0);
								if (worker.CancellationPending)
								{
									e.Cancel = true;
									return;
								}
								if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_POS_TAX_INDEX_FIELD, (intCalibration - 1).ToString(), out strError))
								{
									_strErrorArray[intErrorArray++] = "Could not set POS tax number to '" + intCalibration.ToString() + "', error " + strError + ", aborting download.";
									return;
								}

								// Inside the tax loop, strError holds the currently selected tax
								// ID group as text, with "" meaning none yet. Error text from the
								// writes in this loop therefore goes into strSetting, because
								// storing it in strError would change the tracker and force a
								// reselection on the next row.
								strError = "";
								foreach (DataRow myIntRow in _dstConfiguration.Tables["POSTAXID"].Select("MasterGroup = '" + intCalibration.ToString() + "'", "Group ASC"))
								{
									if (strError != myIntRow["Group"].ToString())
									{
										strError = myIntRow["Group"].ToString();
										worker.ReportProgress(0);
										if (worker.CancellationPending)
										{
											e.Cancel = true;
											return;
										}
										// The tax ID index is written as the Group text itself,
										// with no minus 1, unlike the other indexed POS sections.
										if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_POS_TAX_TAXINDEX_UINT8_FIELD, strError, out strSetting))
										{
											_strErrorArray[intErrorArray++] = "Error occurred (" + strSetting + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"])).ToString() + " to '" + myRow["Value"].ToString() + "' for POS tax number " + intCalibration.ToString();
										}
									}

									// Must make sure download wasn't canceled
									if (_blnCancel == true)
									{
										return;
									}

									worker.ReportProgress(0);
									if (worker.CancellationPending)
									{
										e.Cancel = true;
										return;
									}
									if (myIntRow["Value"].ToString() != "")
									{
										if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myIntRow["ID"]), myIntRow["Value"].ToString(), out strSetting))
										{
											_strErrorArray[intErrorArray++] = "Error occurred (" + strSetting + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myIntRow["ID"])).ToString() + " to '" + myIntRow["Value"].ToString() + "' in POS tax ID " + strError + " for POS tax number " + intCalibration.ToString();
										}
									}
								}
							}

							// Must make sure download wasn't canceled
							if (_blnCancel == true)
							{
								return;
							}

							worker.ReportProgress(0);
							if (worker.CancellationPending)
							{
								e.Cancel = true;
								return;
							}
							if (myRow["Value"].ToString() != "")
							{
								if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"]), myRow["Value"].ToString(), out strError))
								{
									_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"])).ToString() + " to '" + myRow["Value"].ToString() + "' for POS tax number " + intCalibration.ToString();
								}
							}
						}

						// Tax index 0 is selected after the loop, matching the reset done after
						// the cash discount section.
						if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_POS_TAX_INDEX_FIELD, "0", out strError))
						{
							_strErrorArray[intErrorArray++] = "Could not set POS tax number to '0', error " + strError + ", aborting download.";
							return;
						}

						// POS Volume Discount
						// Select POS volume discount data rows in Group order
						if (!clsVariablesCS._clsLCRComm.IsConnected)
						{
							StatusDisplay("No LCR Connected, cannot download configuration", false, false, true);
							_strErrorArray[intErrorArray++] = "No LCR Connected, cannot download configuration";
							return;
						}
						intCalibration = -1;
						// Volume discounts follow the cash discount pattern, using the volume
						// discount index and POSVOLUMEINTERVAL for their intervals, both selected
						// as Group minus 1.
						foreach (DataRow myRow in _dstConfiguration.Tables["POSVOLUME"].Select("", "Group ASC"))
						{
							if (intCalibration != Convert.ToInt32(myRow["Group"]))
							{
								intCalibration = Convert.ToInt32(myRow["Group"]);
								worker.ReportProgress(0);
								if (worker.CancellationPending)
								{
									e.Cancel = true;
									return;
								}
								if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_POS_DISCOUNT_VOLUME_INDEX_UINT8_FIELD, (intCalibration - 1).ToString(), out strError))
								{
									_strErrorArray[intErrorArray++] = "Could not set POS volume discount number to '" + intCalibration.ToString() + "', error " + strError + ", aborting download.";
									return;
								}

								intLinearization = -1;
								foreach (DataRow myIntRow in _dstConfiguration.Tables["POSVOLUMEINTERVAL"].Select("MasterGroup = '" + intCalibration.ToString() + "'", "Group ASC"))
								{
									if (intLinearization != Convert.ToInt32(myIntRow["Group"]))
									{
										intLinearization = Convert.ToInt32(myIntRow["Group"]);
										worker.ReportProgress(0);
										if (worker.CancellationPending)
										{
											e.Cancel = true;
											return;
										}
										if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_POS_DISCOUNT_VOLUME_INTERVAL_UINT8_FIELD, (intLinearization - 1).ToString(), out strError))
										{
											_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"])).ToString() + " to '" + myRow["Value"].ToString() + "' for POS volume discount number " + intCalibration.ToString();
										}
									}

									// Must make sure download wasn't canceled
									if (_blnCancel == true)
									{
										return;
									}

									worker.ReportProgress(0);
									if (worker.CancellationPending)
									{
										e.Cancel = true;
										return;
									}
									if (myIntRow["Value"].ToString() != "")
									{
										if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myIntRow["ID"]), myIntRow["Value"].ToString(), out strError))
										{
											_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myIntRow["ID"])).ToString() + " to '" + myIntRow["Value"].ToString() + "' in POS volume discount interval " + intLinearization.ToString() + " for POS volume discount number " + intCalibration.ToString();
										}
									}
								}
							}

							// Must make sure download wasn't canceled
							if (_blnCancel == true)
							{
								return;
							}

							worker.ReportProgress(0);
							if (worker.CancellationPending)
							{
								e.Cancel = true;
								return;
							}
							if (myRow["Value"].ToString() != "")
							{
								if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"]), myRow["Value"].ToString(), out strError))
								{
									_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"])).ToString() + " to '" + myRow["Value"].ToString() + "' for POS volume discount number " + intCalibration.ToString();
								}
							}
						}
						if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_POS_DISCOUNT_VOLUME_INDEX_UINT8_FIELD, "0", out strError))
						{
							_strErrorArray[intErrorArray++] = "Could not set POS volume discount number to '0', error " + strError + ", aborting download.";
							return;
						}

						if (!clsVariablesCS._clsLCRComm.IsConnected)
						{
							StatusDisplay("No LCR Connected, cannot download configuration", false, false, true);
							_strErrorArray[intErrorArray++] = "No LCR Connected, cannot download configuration";
							return;
						}
						intCalibration = -1;
						// Miscellaneous charges have no child table. Each group selects the charge
						// index as Group minus 1, and then that group's rows are written.
						foreach (DataRow myRow in _dstConfiguration.Tables["POSMISC"].Select("", "Group ASC"))
						{
							if (intCalibration != Convert.ToInt32(myRow["Group"]))
							{
								intCalibration = Convert.ToInt32(myRow["Group"]);
								worker.ReportProgress(0);
								if (worker.CancellationPending)
								{
									e.Cancel = true;
									return;
								}
								if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_CHARGE_POINT_MISC_INDEX_FIELD, (intCalibration - 1).ToString(), out strError))
								{
									_strErrorArray[intErrorArray++] = "Could not set POS miscellaneous charge number to '" + intCalibration.ToString() + "', error " + strError + ", aborting download.";
									return;
								}
							}

							// Must make sure download wasn't canceled
							if (_blnCancel == true)
							{
								return;
							}

							worker.ReportProgress(0);
							if (worker.CancellationPending)
							{
								e.Cancel = true;
								return;
							}
							if (myRow["Value"].ToString() != "")
							{
								if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"]), myRow["Value"].ToString(), out strError))
								{
									_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"])).ToString() + " to '" + myRow["Value"].ToString() + "' for POS miscellaneous charge number " + intCalibration.ToString();
								}
							}
						}
						// The charge index goes back to 0. This is followed by the POS product
						// index set back to "1" before the general settings.
						if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_CHARGE_POINT_MISC_INDEX_FIELD, "0", out strError))
						{
							_strErrorArray[intErrorArray++] = "Could not set POS miscellaneous charge number to '0', error " + strError + ", aborting download.";
							return;
						}


						// Must make sure write to POSProductIndex to 1 before change to POS GENERAL SETTING
						if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_POS_PRODUCT_INDEX_FIELD, "1", out strError))
						{
							_strErrorArray[intErrorArray++] = "Could not set POS product number to '1', error " + strError + ", aborting download.";
							return;
						}
					}

					// GENERAL SETTINGS
					if (!clsVariablesCS._clsLCRComm.IsConnected)
					{
						// This last connection check guards the final pass, which runs whether or
						// not the POS section was sent.
						StatusDisplay("No LCR Connected, cannot download configuration", false, false, true);
						_strErrorArray[intErrorArray++] = "No LCR Connected, cannot download configuration";
						return;
					}

					// Must write certain setting first for dependancies
					foreach (DataRow myRow in _dstConfiguration.Tables["GENERAL"].Rows)
					{
						// Unlike the opening pass, this loop visits every GENERAL row, including
						// the machine ID, options and password rows already sent. For the air
						// delay row, the text after the comma in its ID is written to the
						// auto-quantity air delay field, so that ID must contain a comma. The row
						// then continues, and its own Value is still written to the air delay
						// field below.
						if (Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]) == ((int)clsLCPAPI.LCR_FIELDS.LCR_AIR_DELAY_FLOAT_FIELD))
						{
							worker.ReportProgress(0);
							if (worker.CancellationPending)
							{
								e.Cancel = true;
								return;
							}
							if (!clsVariablesCS._clsLCRComm.LCPSetField(clsLCPAPI.LCR_FIELDS.LCR_AUTO_QUANTITY_AIR_DELAY_FLOAT_FIELD, myRow["ID"].ToString().Split(',')[1], out strError))
							{
								if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
								{
									_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"].ToString().Split(',')[0])).ToString() + " to '" + myRow["Value"].ToString() + "'";
								}
							}
						}

						// A header line is written with its line selected in field 29, the part of the ID after the comma.
						if (Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]) == ((int)clsLCPAPI.LCR_FIELDS.HEADER))
						{
							// The result of this selection write is not checked. The header row
							// then continues to the normal write of its Value below.
							clsVariablesCS._clsLCRComm.LCPSetField((clsLCPAPI.LCR_FIELDS)29, myRow["ID"].ToString().Split(',')[1], out strError);
						}

						// Must make sure download wasn't canceled
						if (_blnCancel == true)
						{
							return;
						}

						worker.ReportProgress(0);
						if (worker.CancellationPending)
						{
							e.Cancel = true;
							return;
						}
						// strSetting is cleared for each row because it carries the value actually
						// sent, which the error message below reports.
						strSetting = "";
						// Correct active calibration
						if (Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]) == 0)
						{
							// Field 0 is the active calibration, stored 1-based in the table and
							// sent 0-based: a Value of "3" is written as "2". An empty Value sends
							// nothing. Either way, the row then skips the general write below.
							if (myRow["Value"].ToString() != "")
							{
								worker.ReportProgress(0);
								if (worker.CancellationPending)
								{
									e.Cancel = true;
									return;
								}
								if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]), (Convert.ToInt32(myRow["Value"].ToString()) - 1).ToString(), out strError))
								{
									if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
									{
										_strErrorArray[intErrorArray++] = "Could not set active calibration number to '" + intCalibration.ToString() + "', aborting download.";
										return;
									}
								}
							}
							continue;
						}

						worker.ReportProgress(0);
						if (worker.CancellationPending)
						{
							e.Cancel = true;
							return;
						}
						if (myRow["Value"].ToString() != "")
						{
							// The machine timeout is sent one higher than stored, so a Value of 10
							// is written as 11. Every other field is sent unchanged.
							if (Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]) == ((int)clsLCPAPI.LCR_FIELDS.LCR_MACHINE_TIMEOUT_FIELD))
							{
								strSetting = (Convert.ToInt32(myRow["Value"]) + 1).ToString();
							}
							else
							{
								strSetting = myRow["Value"].ToString();
							}

							// Because strSetting is both the value sent and the value in the error
							// message, the message shows the adjusted timeout rather than the
							// stored one.
							if (!clsVariablesCS._clsLCRComm.LCPSetField((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]), strSetting, out strError))
							{
								// A handful of settings have possibilities of failing for void reason due to a dependent
								// setting being written automatically.  Therefore it may not need it for a certain calibration,
								// usually 0.
								if (Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]) == ((int)clsLCPAPI.LCR_FIELDS.LCR_CAL_NUM_DATACORRECTIONPOINTS_FIELD) ||
									Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]) == ((int)clsLCPAPI.LCR_FIELDS.LCR_CAL_DATACORRECTION_POINTS_DENOMINATOR_FIELD) ||
									Convert.ToInt32(myRow["ID"].ToString().Split(',')[0]) == ((int)clsLCPAPI.LCR_FIELDS.LCR_CAL_LCR_AT_20MA_FIELD))
								{
									// For these three fields, a failure whose error text contains
									// "35" is ignored, and the loop moves to the next row without
									// recording it. Any other failure falls through to the usual
									// model check.
									if (strError.Contains("35"))
									{
										continue;
									}
								}

								if (intLCRModel == clsLCPAPI.LCR_MACHINE_STATUS._APT1850MI_IDLE)
								{
									_strErrorArray[intErrorArray++] = "Error occurred (" + strError + ") setting " + ((clsLCPAPI.LCR_FIELDS)Convert.ToInt32(myRow["ID"].ToString().Split(',')[0])).ToString() + " to '" + strSetting + "'";
								}
							}
						}
					}
				}
				catch (Exception ex)
				{
					// When _blnCancel is set, the exception is neither shown nor logged, so a
					// failure after a user cancel ends quietly.
					if (_blnCancel == false)
					{
                        StatusDisplay("Configuration failed to download to the LCR.  Error = " + ex.Message, false, false, true);

                        _log.ErrorException(ex.Message, ex);
					}
				}
				finally
				{
					// The finally block also runs after every early return inside the try,
					// including both cancel paths and the aborts, so the progress form always
					// learns the operation is over. The lock is released only after this block.
					if (_frmProgress != null)
					{
						_frmProgress.OperationComplete();
					}
                    _log.Debug("END: DoConfigurationSend");
				}
			}
		}

	}
}
