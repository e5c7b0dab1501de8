using System;
using System.Reflection;
using System.IO;
using System.Windows.Forms;
using SystemFrameworkCS;

namespace EZCommand
/// <summary>
/// Starts up the EZCommand program.
/// </summary>
{
	static class Program
	{
		/// <summary>
		/// The main entry point for the application.
		/// </summary>
		[STAThread]
		static void Main(string[] args)
		{
			// Launch application...
			if (ApplicationInitialize())
			{
				// Check for encrypt command line argument that will cause application just to encrypt the configuration files and exit...
				if (args.Length > 0 && args[0].ToUpper().Contains("ENCRYPT") && !CheckEncryptedFiles()) new clsFields().EncryptConfigurationFiles();

				// Have to do the encrypted check here after properly using the encrypt command line, since it may encrypt them...
				if (CheckEncryptedFiles()) clsVariablesCS.blnEncrypted = true;

				// These must run before the first form is created.
				Application.EnableVisualStyles();
				Application.SetCompatibleTextRenderingDefault(false);
				Application.Run(new frmMain());
			}
			// Exits with code 0 even when start-up was refused.
			Environment.Exit(0);
		}

		///<summary>
		///Sets up any final items related to setting up the thread that may take some time.
		///Needed to set up this way so that splash screen will appear while this
		///background thread runs.
		///</summary>
		static bool ApplicationInitialize()
		{
			// A second copy stops here, before it touches the saved settings.
			if(clsFunctions.CheckIfApplicationAlreadyRunning(true))return false;
			clsFunctions.PreparePeristantSetting();
			if(!File.Exists(clsVariablesCS._strLanguageFile))
			{
				MessageBox.Show("Could not find file " + clsVariablesCS._strLanguageFile + " in the application directory.  Application cannot successfully load.", "EZCommand");
				return false;
			}

			return true;
		}

		/// <summary>
		/// Checks the contents of some configuration files in the application directory to look for clear/encrypted tags.
		/// </summary>
		static bool CheckEncryptedFiles()
		{
			string strPath = "";
			string strData = "";
			try
			{
				strPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location);
				// Without the fields file, the files are reported not encrypted.
				if (File.Exists(strPath + "\\EZCommandFields.xml"))
				{
					StreamReader objStreamReader = null;
					try
					{
						objStreamReader = new StreamReader(strPath + "\\EZCommandFields.xml");
						strData = objStreamReader.ReadLine();
					}
					catch (Exception ex)
					{
						MessageBox.Show("Error occurred reading configuration files to check for encryption, error = " + ex.Message);
					}
					finally
					{
						// Closes the file even when reading fails, so it is not held open
						// afterwards.
						if (objStreamReader != null) objStreamReader.Close();
					}
					// Any first line not starting with the XML declaration counts as encrypted. If
					// the read above failed, strData stays empty and the files are reported
					// encrypted; an empty file gives a null line, which lands in the outer catch
					// and reports them not encrypted.
					if (!strData.StartsWith(@"<?xml")) return true;
				}
			}
			catch (Exception ex)
			{
				MessageBox.Show("Error occurred checking configuration files for encryption, error = " + ex.Message);
			}

			return false;
		}
	}
}
