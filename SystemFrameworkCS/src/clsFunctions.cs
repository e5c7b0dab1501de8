/*
 * Static helpers for a Windows Forms application: a settings store, key-press filtering, a
 * single-instance check, serial port setup, file and folder dialogs, and conversion between
 * numbers and strings whose chars each carry one raw byte. Settings live as one-row DataTables,
 * one per namespace, in a DataSet shared through clsState and saved as XML under the common
 * application data folder. Read and save both call PreparePeristantSetting first, which loads or
 * creates that file only while clsState.fioSettings is null. SerialPortCreate builds a port from
 * those stored settings through the two translate methods. Most methods catch and log exceptions
 * and return a fallback value such as "-1", "", false or null instead of throwing.
 */
using NLog;
using System;
using System.Data;
using System.Diagnostics;
using System.IO;
using System.IO.Ports;
using System.Runtime.InteropServices;
using System.Text;
using System.Windows.Forms;
namespace SystemFrameworkCS {
	/// <summary>
	/// A collection of 'utility' methods.
	/// </summary>
	public class clsFunctions {
		#region "Enum/Structures variables"
		/// <summary>
		/// Explicit layout makes every field share memory from offset 0, so writing one numeric
		/// member and reading Byte1..Byte4 gives its bytes in machine order, and the reverse. On a
		/// little-endian machine, int16Value = 258 leaves Byte1 = 2 and Byte2 = 1.
		/// </summary>
		[StructLayout(LayoutKind.Explicit)]
		public struct FloatByteArray {
			[FieldOffset(0)]
			public byte Byte1;
			[FieldOffset(1)]
			public byte Byte2;
			[FieldOffset(2)]
			public byte Byte3;
			[FieldOffset(3)]
			public byte Byte4;
			/// <summary>
			/// Covers only Byte1 and Byte2; Byte3 and Byte4 keep whatever was written before.
			/// </summary>
			[FieldOffset(0)]
			public Int16 int16Value;
			[FieldOffset(0)]
			public Int32 int32Value;
			/// <summary>
			/// The four bytes read as an IEEE single, e.g. 1.0f is Byte1..Byte4 = 0, 0, 0x80, 0x3F
			/// on a little-endian machine.
			/// </summary>
			[FieldOffset(0)]
			public Single fltValue;
		}
		#endregion
		#region "Class variables"
		/// <summary>
		/// One NLog logger for the whole class; most methods bracket their work with START and END
		/// debug entries.
		/// </summary>
		private static Logger _log = LogManager.GetCurrentClassLogger();
		/// <summary>
		/// Platform call into User32, used by FindRunningProcess to show the window of another
		/// running instance.
		/// </summary>
		[DllImport("User32.dll")]
		public static extern Int32 ShowWindowAsync(System.IntPtr hWnd, Int32 swCommand);
		#endregion
		#region "Public methods"
		/// <summary>
		/// Returns "-1" when the namespace table, the column or the row is missing, or when
		/// anything throws. A caller cannot tell that from a stored "-1".
		/// </summary>
		public static string ReadPeristantSetting(string strNamespace, string strCategoryName, string strValueName) {
			try {
				_log.Debug("START: ReadPeristantSetting");
				PreparePeristantSetting();
				if (!clsState.dstSettings.Tables.Contains(strNamespace))  return "-1";
				// The column name joins category and value name with an underscore, e.g. "Serial"
				// and "BaudRate" give "Serial_BaudRate". Save uses the same key.
				if (!clsState.dstSettings.Tables[strNamespace].Columns.Contains(strCategoryName + "_" + strValueName))  return "-1";
				// Only row 0 holds values. A table with a column but no rows throws here and falls
				// through to "-1".
				return clsState.dstSettings.Tables[strNamespace].Rows[0][strCategoryName + "_" + strValueName].ToString();
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: ReadPeristantSetting");
			}
			return "-1";
		}

		/// <summary>
		/// Returns true only after the whole DataSet has been written back to disk; false for null
		/// or empty values or on any error.
		/// </summary>
		public static bool SavePeristantSetting(string strNamespace, string strCategoryName, string strValueName, string strValue)
		{
			try {
				_log.Debug("START: SavePeristantSetting");
				// Null and empty values are refused, so a setting can never be cleared to an empty
				// string through this method.
				if (strValue == null) return false;
				if (strValue == "") return false;
				PreparePeristantSetting();
				// Missing tables, string columns and row 0 are created on demand, so the first
				// save of a new key builds its whole path.
				if (!clsState.dstSettings.Tables.Contains(strNamespace)) clsState.dstSettings.Tables.Add(new DataTable(strNamespace));
				if (!clsState.dstSettings.Tables[strNamespace].Columns.Contains(strCategoryName + "_" + strValueName)) clsState.dstSettings.Tables[strNamespace].Columns.Add(new DataColumn(strCategoryName + "_" + strValueName, System.Type.GetType("System.String")));
				if (clsState.dstSettings.Tables[strNamespace].Rows.Count <= 0) clsState.dstSettings.Tables[strNamespace].Rows.Add();
				clsState.dstSettings.Tables[strNamespace].Rows[0][strCategoryName + "_" + strValueName] = strValue;
				// Every save rewrites the entire file, not just the changed value.
				clsState.dstSettings.WriteXml(clsState.fioSettings.FullName);
				return true;
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: SavePeristantSetting");
			}
			return false;
		}

		/// <summary>
		/// Lazy one-time load, keyed on clsState.fioSettings being null. After the first call,
		/// later calls do nothing, even if the file changes on disk.
		/// </summary>
		public static void PreparePeristantSetting()
		{
			String strFolder = null;
			try {
				_log.Debug("START: PreparePeristantSetting");
				if (clsState.fioSettings == null) {
					strFolder = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData);
					strFolder += @"\EZCommand";
					// fioSettings is assigned before the read. If ReadXml throws, later calls see
					// it non-null and never retry, so the empty DataSet stays in use.
					clsState.fioSettings = new FileInfo(strFolder + @"\ApplicationSettings.xml");
					clsState.dstSettings = new DataSet("ApplicationSettings.xml");
					if (clsState.fioSettings.Exists) {
						clsState.dstSettings.ReadXml(clsState.fioSettings.FullName);
					} else {
						// On first run this creates the folder and an empty file, then writes the
						// empty DataSet so the file holds valid XML.
						clsState.fioSettings.Directory.Create();
						clsState.fioSettings.Create().Close();
						clsState.dstSettings.WriteXml(clsState.fioSettings.FullName);
					}
				}
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: PreparePeristantSetting");
			}
		}

		/// <summary>
		/// Tests one character against a one-character regex class chosen by data type. For example
		/// '.' fails DT_NUMERIC but passes DT_DOUBLE_NUMERIC.
		/// </summary>
		public static bool CheckValidCharacters(char chrKey, Constants.DATA_TYPE intDataType)
		{
			string strPattern = "";
			try {
				_log.Debug("START: CheckValidCharacters");
				switch (intDataType) {
					case Constants.DATA_TYPE.DT_NUMERIC:
						strPattern = @"[\d\-]";
						break;
					case Constants.DATA_TYPE.DT_DOUBLE_NUMERIC:
						strPattern = @"[\d\.\-]";
						break;
					case Constants.DATA_TYPE.DT_STRING:
						// In .NET, \w matches Unicode letters, digits and underscore, so accented
						// letters pass for strings. DT_CHARACTER_ONLY accepts ASCII letters and
						// space only.
						strPattern = @"[\d\w~`!@#\$%\^&\*\(\)_\-\+=\{\[\}\]\|\:;""'<,>\.\?/ ]";
						break;
					case Constants.DATA_TYPE.DT_DATE:
						strPattern = @"[\d/\-]";
						break;
					case Constants.DATA_TYPE.DT_TIME:
						strPattern = @"[\d:]";
						break;
					case Constants.DATA_TYPE.DT_PHONE:
						strPattern = @"[\d\-]";
						break;
					case Constants.DATA_TYPE.DT_EMAIL:
						strPattern = @"[\d\w\.@_\-]";
						break;
					case Constants.DATA_TYPE.DT_CHARACTER_ONLY:
						strPattern = @"[a-zA-Z ]";
						break;
					default:
						// Unlisted data types fall back to the same set as DT_STRING.
						strPattern = @"[\d\w~`!@#\$%\^&\*\(\)_\-\+=\{\[\}\]\|\:;""'<,>\.\?/ ]";
						break;
				}
				// IsMatch looks for the class anywhere in the one-char string, which here means
				// the char itself must be in the class.
				if (System.Text.RegularExpressions.Regex.IsMatch(chrKey.ToString(), strPattern))  return true;
				return false;
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: CheckValidCharacters");
			}
			return false;
		}

		/// <summary>
		/// Returns true for exactly the eleven keys listed below. Any other key, including Tab and
		/// Shift, gives false.
		/// </summary>
		public static bool CheckNavigationKeys(KeyEventArgs e)
		{
			bool blnHandled = false;
			try {
				_log.Debug("START: CheckNavigationKeys");
				switch (e.KeyCode) {
					case Keys.Back:
						blnHandled = true;
						break;
					case Keys.Delete:
						blnHandled = true;
						break;
					case Keys.End:
						blnHandled = true;
						break;
					case Keys.Home:
						blnHandled = true;
						break;
					case Keys.Up:
						blnHandled = true;
						break;
					case Keys.Left:
						blnHandled = true;
						break;
					case Keys.Right:
						blnHandled = true;
						break;
					case Keys.Down:
						blnHandled = true;
						break;
					case Keys.Return:
						blnHandled = true;
						break;
					case Keys.Escape:
						blnHandled = true;
						break;
					case Keys.ControlKey:
						blnHandled = true;
						break;
				}
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: CheckNavigationKeys");
			}
			return blnHandled;
		}

		/// <summary>
		/// Turns a key code into the char it types on a US layout, taking Shift into account for
		/// the digit row and punctuation keys.
		/// </summary>
		public static char ConvertKeys(KeyEventArgs e)
		{
			// This default covers unlisted keys. Letter key codes equal uppercase ASCII, so Keys.A
			// gives 'A' whether or not Shift is held, and Keys.Space gives ' '.
			char chrKey = (char)e.KeyCode;
			try {
				_log.Debug("START: ConvertKeys");
				switch (e.KeyCode) {
					case Keys.Add:
						chrKey = '+';
						break;
					case Keys.D0:
						// Shift picks the symbol above the digit on a US keyboard, e.g. Shift+D2
						// gives '@'.
						if (!e.Shift)  chrKey = Convert.ToChar('0');
						else  chrKey = Convert.ToChar(')');
						break;
					case Keys.D1:
						if (!e.Shift)  chrKey = Convert.ToChar('1');
						else  chrKey = Convert.ToChar('!');
						break;
					case Keys.D2:
						if (!e.Shift)  chrKey = Convert.ToChar('2');
						else  chrKey = Convert.ToChar('@');
						break;
					case Keys.D3:
						if (!e.Shift)  chrKey = Convert.ToChar('3');
						else  chrKey = Convert.ToChar('#');
						break;
					case Keys.D4:
						if (!e.Shift)  chrKey = Convert.ToChar('4');
						else  chrKey = Convert.ToChar('$');
						break;
					case Keys.D5:
						if (!e.Shift)  chrKey = Convert.ToChar('5');
						else  chrKey = Convert.ToChar('%');
						break;
					case Keys.D6:
						if (!e.Shift)  chrKey = Convert.ToChar('6');
						else  chrKey = Convert.ToChar('^');
						break;
					case Keys.D7:
						if (!e.Shift)  chrKey = Convert.ToChar('7');
						else  chrKey = Convert.ToChar('&');
						break;
					case Keys.D8:
						if (!e.Shift)  chrKey = Convert.ToChar('8');
						else  chrKey = Convert.ToChar('*');
						break;
					case Keys.D9:
						if (!e.Shift)  chrKey = Convert.ToChar('9');
						else  chrKey = Convert.ToChar('(');
						break;
					case Keys.Decimal:
						chrKey = '.';
						break;
					case Keys.Divide:
						chrKey = '/';
						break;
					case Keys.Multiply:
						chrKey = '*';
						break;
					// Numeric keypad keys map to their digit regardless of Shift.
					case Keys.NumPad0:
						chrKey = '0';
						break;
					case Keys.NumPad1:
						chrKey = '1';
						break;
					case Keys.NumPad2:
						chrKey = '2';
						break;
					case Keys.NumPad3:
						chrKey = '3';
						break;
					case Keys.NumPad4:
						chrKey = '4';
						break;
					case Keys.NumPad5:
						chrKey = '5';
						break;
					case Keys.NumPad6:
						chrKey = '6';
						break;
					case Keys.NumPad7:
						chrKey = '7';
						break;
					case Keys.NumPad8:
						chrKey = '8';
						break;
					case Keys.NumPad9:
						chrKey = '9';
						break;
					case Keys.OemCloseBrackets:
						if (!e.Shift)  chrKey = Convert.ToChar(']');
						else  chrKey = Convert.ToChar('}');
						break;
					case Keys.Oemcomma:
						if (!e.Shift)  chrKey = Convert.ToChar(',');
						else  chrKey = Convert.ToChar('<');
						break;
					case Keys.OemMinus:
						if (!e.Shift)  chrKey = Convert.ToChar('-');
						else  chrKey = Convert.ToChar('_');
						break;
					case Keys.OemOpenBrackets:
						if (!e.Shift)  chrKey = Convert.ToChar('[');
						else  chrKey = Convert.ToChar('{');
						break;
					case Keys.OemPeriod:
						if (!e.Shift)  chrKey = Convert.ToChar('.');
						else  chrKey = Convert.ToChar('>');
						break;
					case Keys.OemPipe:
						if (!e.Shift)  chrKey = Convert.ToChar(@"\");
						else  chrKey = Convert.ToChar('|');
						break;
					case Keys.Oemplus:
						if (!e.Shift)  chrKey = Convert.ToChar('=');
						else  chrKey = Convert.ToChar('+');
						break;
					case Keys.OemQuestion:
						if (!e.Shift)  chrKey = Convert.ToChar('/');
						else  chrKey = Convert.ToChar('?');
						break;
					case Keys.OemQuotes:
						if (!e.Shift)  chrKey = Convert.ToChar('\'');
						else  chrKey = Convert.ToChar('"');
						break;
					case Keys.OemSemicolon:
						if (!e.Shift)  chrKey = Convert.ToChar(';');
						else  chrKey = Convert.ToChar(':');
						break;
					case Keys.Oemtilde:
						if (!e.Shift)  chrKey = Convert.ToChar('`');
						else  chrKey = Convert.ToChar('~');
						break;
					case Keys.Subtract:
						chrKey = '-';
						break;
				}
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: ConvertKeys");
			}
			return chrKey;
		}

		/// <summary>
		/// Looks for other processes that share this process's name up to the first dot, e.g.
		/// "Foo.Bar" gives "Foo".
		/// </summary>
		public static bool CheckIfApplicationAlreadyRunning(bool blnBringToFront)
		{
			string strProcessName;
			strProcessName = (Process.GetCurrentProcess().ProcessName).Split('.')[0];
			return FindRunningProcess(strProcessName, blnBringToFront);
		}

		/// <summary>
		/// Returns true when another instance with this name is still running after the cleanup
		/// below, and false when this is the only one or the other instance was killed.
		/// </summary>
		public static bool FindRunningProcess(string strProcessName, bool blnBringToFront)
		{
			// First pass: kills every other process with exactly this name that has no main window
			// handle. The current process is skipped by Id.
			Process[] prsAll = Process.GetProcesses();
			foreach(Process prsOne in prsAll) {
				_log.Debug("Process " + prsOne.ProcessName);
				if (prsOne.ProcessName.Length > 0) {
					if (prsOne.ProcessName == strProcessName) {
						if (prsOne.MainWindowHandle == IntPtr.Zero) {
							if (prsOne.Id != Process.GetCurrentProcess().Id) {
								prsOne.Kill();
								_log.Debug("Killing " + prsOne.ProcessName);
							}
						}
					}
				}
			}
			// Check if more than one instance of the same app exists.
			Process[] prsList = Process.GetProcessesByName(strProcessName);
			// The list is taken again after the kills, so it counts only survivors, the current
			// process included.
			_log.Debug("Running EZCommand processes " + prsList.Length);
			// One entry means only the current process, so false.
			if (prsList.Length > 1) {
				// Check to see that the current process is not listed, in which case we bring to front the first process listed.
				int i = (prsList[0].Id == Process.GetCurrentProcess().Id) ? 1 : 0;
				// Without bring-to-front, a second instance gives true and nothing is touched.
				if (blnBringToFront) {
					// If the other instance has no open window, kill that process.
					if (prsList[i].MainWindowHandle != IntPtr.Zero) {
						// Shows the other instance's window; the call is asynchronous and its
						// result is not checked.
						ShowWindowAsync(prsList[i].MainWindowHandle, 9);
						_log.Debug("Bringing window to front");
					} else {
						prsList[i].Kill();
						_log.Debug("Killing EZCommand process");
						// Returns false after killing, so the caller treats itself as the only
						// instance.
						return false;
					}
				}
				return true;
			}
			return false;
		}

		/// <summary>
		/// Returns all port names, or with blnTestCanOpen only those that opened and closed without
		/// an exception. Ports already in use elsewhere are usually left out.
		/// </summary>
		public static string[] SerialGetPortList(bool blnTestCanOpen) 
		{
			SerialPort sptAvail;
			string[] strList = null;
			string strResult;
			try {
				_log.Debug("START: SerialGetPortList");
				strList = SerialPort.GetPortNames();
				if (blnTestCanOpen) {
					strResult = "";
					// A single SerialPort object is reused for every probe; each open is closed
					// before the next name is set.
					sptAvail = new SerialPort();
					foreach (string strPort in strList) {
						try {
							sptAvail.PortName = strPort;
							sptAvail.Open();
							// Builds ",COM1,COM3" style text; the leading comma is cut off below.
							strResult += "," + strPort;
							sptAvail.Close();
						} catch (Exception) {
						}
					}
					// If no port opened, Substring(1) on an empty string throws and the method
					// returns null.
					strList = (strResult.Substring(1)).Split(',');
				}
				return strList;
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: SerialGetPortList");
			}
			return null;
		}

		/// <summary>
		/// The list is cleared first. If the port list comes back null, the foreach throws, the
		/// error is logged and the combo box stays empty.
		/// </summary>
		public static void SerialLoadPortComboBox(ComboBox cboSerialPorts, bool blnTestCanOpen)
		{
			try {
				_log.Debug("START: SerialLoadPortComboBox");
				cboSerialPorts.Items.Clear();
				foreach (string strPort in SerialGetPortList(blnTestCanOpen)) cboSerialPorts.Items.Add(strPort);
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: LoadSerialPortComboBox");
			}
		}

		/// <summary>
		/// Matching is exact and case-sensitive. Any other text, including "None" and the "-1" for
		/// a missing setting, gives Parity.None.
		/// </summary>
		public static Parity SerialTranslateParity(string strParity)
		{
			Parity ptyValue = Parity.None;
			try {
				_log.Debug("START: SerialTranslateParity");
				switch (strParity) {
					case "Even":
						ptyValue = Parity.Even;
						break;
					case "Mark":
						ptyValue = Parity.Mark;
						break;
					case "Odd":
						ptyValue = Parity.Odd;
						break;
					case "Space":
						ptyValue = Parity.Space;
						break;
				}
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: SerialTranslateParity");
			}
			return ptyValue;
		}

		/// <summary>
		/// "1", "1.5" and "2" map to their values. Anything else, including "-1" for a missing
		/// setting, yields StopBits.None.
		/// </summary>
		public static StopBits SerialTranslateStopBits(string strStopBits)
		{
			StopBits sbtValue = StopBits.None;
			try {
				_log.Debug("START: SerialTranslateStopBits");
				switch (strStopBits) {
					case "1":
						sbtValue = StopBits.One;
						break;
					case "1.5":
						sbtValue = StopBits.OnePointFive;
						break;
					case "2":
						sbtValue = StopBits.Two;
						break;
				}
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: SerialTranslateStopBits");
			}
			return sbtValue;
		}

		/// <summary>
		/// Builds a port from the Serial settings. A missing setting reads as "-1", and any
		/// exception while converting or constructing is logged and gives null. The port is
		/// returned unopened.
		/// </summary>
		public static SerialPort SerialPortCreate()
		{
			SerialPort sptNew = null;
			try {
				_log.Debug("START: SerialPortCreate");
				sptNew = new SerialPort(ReadPeristantSetting("EZCommand", "Serial", "SerialPort"), Convert.ToInt32(ReadPeristantSetting("EZCommand", "Serial", "BaudRate")), SerialTranslateParity(ReadPeristantSetting("EZCommand", "Serial", "Parity")), Convert.ToInt32(ReadPeristantSetting("EZCommand", "Serial", "DataBits")), SerialTranslateStopBits(ReadPeristantSetting("EZCommand", "Serial", "StopBits")));
				// Uses code page 28591 to match the ByteTo and ToByteString conversions.
				sptNew.Encoding = Encoding.GetEncoding(28591);
				sptNew.Handshake = Handshake.RequestToSend;
				// Both lines start disabled; the TxEnable switch below turns on only what it
				// names.
				sptNew.DtrEnable = false;
				sptNew.RtsEnable = false;
				// Only "RTS", "DTR" and "RTSDTR" set a line on. The negated values, "None" and any
				// unknown text all leave both off.
				switch (ReadPeristantSetting("EZCommand", "Serial", "TxEnable")) {
					case "None":
						break;
					case "!RTS":
						break;
					case "RTS":
						sptNew.RtsEnable = true;
						break;
					case "!DTR":
						break;
					case "DTR":
						sptNew.DtrEnable = true;
						break;
					case "!RTS!DTR":
						break;
					case "RTSDTR":
						sptNew.DtrEnable = true;
						sptNew.RtsEnable = true;
						break;
				}
				return sptNew;
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: SerialPortCreate");
			}
			return null;
		}

		/// <summary>
		/// Any port created here stays local and is closed again before returning, so the caller's
		/// reference is still null. The return value only reports success.
		/// </summary>
		public static bool SerialPortOpen(SerialPort spt)
		{
			bool blnCreated = false;
			try {
				_log.Debug("START: SerialPortOpen");
				// A port passed in is opened if closed and left open for the caller to use and
				// close.
				if (spt == null) { spt = SerialPortCreate(); blnCreated = true; }
				if (!spt.IsOpen) spt.Open();
				if (blnCreated) spt.Close();
				return true;
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: SerialPortOpen");
			}
			return false;
		}

		/// <summary>
		/// Null and already-closed ports are ignored; no exception escapes.
		/// </summary>
		public static void SerialPortClose(SerialPort spt)
		{
			try {
				_log.Debug("START: SerialPortClose");
				if (spt != null) {
					if (spt.IsOpen) spt.Close();
				}
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: SerialPortClose");
			}
		}

		/// <summary>
		/// Shows a standard dialog for selecting a folder.
		/// </summary>
		/// <param name="strCaption">Textual prompt in dialog.</param>
		/// <param name="strDefaultPath">Current selected folder will default to this folder.</param>
		/// <returns>Returns selected folder.</returns>
		public static string ShowPathBrowser(string strCaption, string strDefaultPath) 
		{
			FolderBrowserDialog fbrBrowse = null;
			try {
				_log.Debug("START: ShowPathBrowser");
				fbrBrowse = new FolderBrowserDialog();
				fbrBrowse.Description = strCaption;
				fbrBrowse.SelectedPath = strDefaultPath;
				fbrBrowse.ShowNewFolderButton = true;
				// The dialog result is not checked, so Cancel returns the default path, with a
				// backslash added.
				fbrBrowse.ShowDialog();
				// Ensures a trailing backslash so callers can append a file name directly, e.g.
				// "C:\Data" becomes "C:\Data\".
				if (!fbrBrowse.SelectedPath.EndsWith(@"\")) fbrBrowse.SelectedPath += @"\";
				return fbrBrowse.SelectedPath;
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				if (fbrBrowse != null) fbrBrowse.Dispose();
				_log.Debug("END: ShowPathBrowser");
			}
			return "";
		}

		/// <summary>
		/// Shows a standard dialog for selecting a path+file to open.
		/// </summary>
		/// <param name="strCaption">Textual prompt in dialog.</param>
		/// <param name="strDefaultPath">Current selected path will default to this path.</param>
		/// <param name="strFilter">Options for what popup will open the file.</param>
		/// <returns>Returns selected path+file.</returns>
		public static string ShowFileOpenBrowser(string strCaption, string strDefaultPath, string strFilter)
		{
			OpenFileDialog fbrFile = null;
			try {
				_log.Debug("START: ShowFileOpenBrowser");
				fbrFile = new OpenFileDialog();
				fbrFile.AddExtension = true;
				fbrFile.CheckFileExists = true;
				fbrFile.CheckPathExists = true;
				fbrFile.Multiselect = false;
				fbrFile.ShowReadOnly = false;
				fbrFile.ShowHelp = false;
				// The default extension is read from the second filter segment after its first
				// dot. "Text|*.txt|All|*.*" gives "txt"; a filter without '|' or a pattern without
				// a dot gives "".
				if (strFilter.Split('|').Length < 2) fbrFile.DefaultExt = "";
				else if (strFilter.Split('|')[1].Split('.').Length < 2) fbrFile.DefaultExt = "";
				else fbrFile.DefaultExt = strFilter.Split('|')[1].Split('.')[1];
				fbrFile.InitialDirectory = strDefaultPath;
				fbrFile.Filter = strFilter;
				fbrFile.Title = strCaption;
				// The result is not checked; on Cancel FileName keeps its initial value, which is
				// returned.
				fbrFile.ShowDialog();
				return fbrFile.FileName;
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				if (fbrFile != null) fbrFile.Dispose();
				_log.Debug("END: ShowFileOpenBrowser");
			}
			return "";
		}

		/// <summary>
		/// Shows a standard dialog for selecting a path+file to save.
		/// </summary>
		/// <param name="strCaption">Textual prompt in dialog.</param>
		/// <param name="strDefaultPath">Current selected path will default to this path.</param>
		/// <param name="strFilter">File type filter for the dialog.</param>
		/// <returns>Returns selected path+file.</returns>
		public static string ShowFileSaveBrowser(string strCaption, string strDefaultPath, string strFilter)
		{
			SaveFileDialog fbrFile = null;
			try {
				_log.Debug("START: ShowFileSaveBrowser");
				fbrFile = new SaveFileDialog();
				fbrFile.AddExtension = true;
				fbrFile.CheckFileExists = false;
				fbrFile.CheckPathExists = true;
				fbrFile.ShowHelp = false;
				// Same default-extension rule as ShowFileOpenBrowser.
				if (strFilter.Split('|').Length < 2) fbrFile.DefaultExt = "";
				else if (strFilter.Split('|')[1].Split('.').Length < 2) fbrFile.DefaultExt = "";
				else fbrFile.DefaultExt = strFilter.Split('|')[1].Split('.')[1];
				fbrFile.InitialDirectory = strDefaultPath;
				fbrFile.Filter = strFilter;
				fbrFile.Title = strCaption;
				// Repeats until the name fits 8.3. A name without a dot whose base is longer than
				// 1 character makes strParts[1] throw, and the method returns "". Cancelling
				// returns "".
				while (true) {
					if (fbrFile.ShowDialog() != DialogResult.OK) return "";
					FileInfo fioNew = new FileInfo(fbrFile.FileName);
					string[] strParts = fioNew.Name.Split('.');
					// The base is the text before the first dot. "REPORT01.TXT" passes,
					// "REPORT001.TXT" fails on its 9-char base. A one-char base skips the
					// extension test, so "a.json" passes.
					if ((strParts[0].Length > 8) || (strParts[0].Length > 1 && strParts[1].Length > 3)) {
						MessageBox.Show("Filename should not exceed 8 characters and the extension should not exceed 3 characters in length.", "EZCommand", MessageBoxButtons.OK);
					} else {
						break;
					}
				}
				return fbrFile.FileName;
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				if (fbrFile != null) fbrFile.Dispose();
				_log.Debug("END: ShowFileSaveBrowser");
			}
			return "";
		}

		/// <summary>
		/// Returns the full path of the subfolder, e.g. "C:\Out" and "Logs" give "C:\Out\Logs". An
		/// empty strPath puts it under the given special folder instead.
		/// </summary>
		public static string CreateDirectory(string strPath, string strDirectoryName, Environment.SpecialFolder sfr)
		{
			DirectoryInfo dioTemp = null;
			string strFolder;
			try {
				if (strPath == "") {
					dioTemp = new DirectoryInfo(Environment.GetFolderPath(sfr));
				} else {
					dioTemp = new DirectoryInfo(strPath);
					// A missing parent folder is created first so CreateSubdirectory has somewhere
					// to put the new folder.
					if (!dioTemp.Exists) dioTemp.Create();
				}
				if (!Directory.Exists(strPath + @"\" + strDirectoryName)) {
					dioTemp.CreateSubdirectory(strDirectoryName);
				}
				strFolder = dioTemp.FullName + @"\" + strDirectoryName;
				return strFolder;
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: ShowPathBrowser");
			}
			return "";
		}

		/// <summary>
		/// Reads the first two chars through code page 28591 as a native-order Int16. Fewer than two
		/// bytes throws and returns "".
		/// </summary>
		public static string ByteToInt16String(string strValue)
		{
			FloatByteArray bytArray;
			byte[] bytBuffer = null;
			try {
				_log.Debug("START: ByteToInt16String");
				bytArray = new FloatByteArray();
				// Code page 28591 matches the port and maps each char 0-255 to the byte of the same
				// value, so the plain char codes from the ToByteString methods round-trip.
				bytBuffer = Encoding.GetEncoding(28591).GetBytes(strValue);
				// Byte1 goes to offset 0, so with a little-endian machine chars 2 and 1 read as
				// 258, matching Int16ToByteString.
				bytArray.Byte1 = bytBuffer[0];
				bytArray.Byte2 = bytBuffer[1];
				return (bytArray.int16Value).ToString();
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: ByteToInt16String");
			}
			return "";
		}

		/// <summary>
		/// Reads the first four chars as bytes into an Int32 the same way; fewer than four bytes
		/// throws and returns "". On a little-endian machine, chars 1, 0, 0, 0 give "1".
		/// </summary>
		public static string ByteToInt32String(string strValue)
		{
			FloatByteArray bytArray;
			byte[] bytBuffer = null;
			try {
				_log.Debug("START: ByteToInt32String");
				bytArray = new FloatByteArray();
				bytBuffer = Encoding.GetEncoding(28591).GetBytes(strValue);
				bytArray.Byte1 = bytBuffer[0];
				bytArray.Byte2 = bytBuffer[1];
				bytArray.Byte3 = bytBuffer[2];
				bytArray.Byte4 = bytBuffer[3];
				return (bytArray.int32Value).ToString();
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: ByteToInt32String");
			}
			return "";
		}

		/// <summary>
		/// Reinterprets four bytes as a Single and formats it according to strDataType. The number
		/// style follows the current culture.
		/// </summary>
		public static string ByteToFloatString(string strValue, string strDataType)
		{
			byte[] bytBuffer = null;
			FloatByteArray bytArray;
			string strCast = "0.";
			int i;
			try {
				_log.Debug("START: ByteToFloatString");
				bytArray = new FloatByteArray();
				bytBuffer = Encoding.GetEncoding(28591).GetBytes(strValue);
				bytArray.Byte1 = bytBuffer[0];
				bytArray.Byte2 = bytBuffer[1];
				bytArray.Byte3 = bytBuffer[2];
				bytArray.Byte4 = bytBuffer[3];
				// The number after '+' fixes the decimal places. "FLOAT+2" builds the format
				// "0.00", so 3.14159 shows as "3.14". A non-numeric suffix throws and returns "".
				if (strDataType.Contains("+")) {
					strCast = "0.";
					for(i = 0; i < Convert.ToInt32(strDataType.Split('+')[1]); i++) {
						strCast += "0";
					}
					return (bytArray.fltValue).ToString(strCast);
				} else if (strDataType == "FFLOAT") {
					// Up to twelve decimals, with trailing zeros dropped, e.g. 2.5 shows as "2.5".
					return (bytArray.fltValue).ToString("0.############");
				} else {
					return (bytArray.fltValue).ToString();
				}
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: ByteToFloatString");
			}
			return "";
		}

		/// <summary>
		/// Parses text to Int16 and returns its two bytes as chars 0-255 in memory order. "258"
		/// gives chars 2 and 1 on a little-endian machine. Out-of-range or non-numeric text gives
		/// "".
		/// </summary>
		public static string Int16ToByteString(string strValue)
		{
			string strResult = "";
			try {
				_log.Debug("START: Int16ToByteString");
				FloatByteArray bytArray = new FloatByteArray();
				bytArray.int16Value = Int16.Parse(strValue);
				strResult += Convert.ToChar(bytArray.Byte1);
				strResult += Convert.ToChar(bytArray.Byte2);
				return strResult;
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: Int16ToByteString");
			}
			return "";
		}

		/// <summary>
		/// Same as Int16ToByteString with four bytes; "-1" gives four chars of value 255.
		/// </summary>
		public static string Int32ToByteString(string strValue)
		{
			string strResult = "";
			try {
				_log.Debug("START: Int32ToByteString");
				FloatByteArray bytArray = new FloatByteArray();
				bytArray.int32Value = int.Parse(strValue);
				strResult += Convert.ToChar(bytArray.Byte1);
				strResult += Convert.ToChar(bytArray.Byte2);
				strResult += Convert.ToChar(bytArray.Byte3);
				strResult += Convert.ToChar(bytArray.Byte4);
				return strResult;
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: Int32ToByteString");
			}
			return "";
		}

		/// <summary>
		/// Parses with Single.Parse in the current culture, so the decimal separator must match it.
		/// "1" gives chars 0, 0, 0x80, 0x3F on a little-endian machine.
		/// </summary>
		public static string FloatToByteString(string strValue)
		{
			string strResult = "";
			try {
				_log.Debug("START: FloatToByteString");
				FloatByteArray bytArray = new FloatByteArray();
				bytArray.fltValue = Single.Parse(strValue);
				strResult += Convert.ToChar(bytArray.Byte1);
				strResult += Convert.ToChar(bytArray.Byte2);
				strResult += Convert.ToChar(bytArray.Byte3);
				strResult += Convert.ToChar(bytArray.Byte4);
				return strResult;
			} catch (Exception ex) {
				_log.ErrorException(ex.Message, ex);
			} finally {
				_log.Debug("END: FloatToByteString");
			}
			return "";
		}
		#endregion
	}
}
