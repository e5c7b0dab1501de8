using SystemFrameworkCS;

namespace EZCommand
{
	public partial class clsConfigurationLCR
	{
		/// <summary>
		/// Raises UpdateStatus: the status bar text of the main form.
		/// </summary>
		private dlgStatus StatusDisplay
		{
			get { return new dlgStatus(OnUpdateStatus); }
		}

		/// <summary>
		/// Raises UpdateCurrentPage: the main form reloads the page shown.
		/// </summary>
		private dlgUpdateCurrentPage CurrentPageUpdater
		{
			get { return new dlgUpdateCurrentPage(OnUpdateCurrentPage); }
		}

		private void OnUpdateStatus(string strStatusText, bool blnWaitCursor, bool blnUpdateStatusBar, bool blnError)
		{
			if (UpdateStatus != null) UpdateStatus(strStatusText, blnWaitCursor, blnUpdateStatusBar, blnError);
		}

		private void OnUpdateCurrentPage()
		{
			if (UpdateCurrentPage != null) UpdateCurrentPage();
		}
	}
}
