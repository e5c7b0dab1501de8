/*
 * Delegate signatures for saving or clearing a user control, reporting status text, and signalling
 * communication failure.
 */
using System.Windows.Forms;
namespace SystemFrameworkCS {
    public delegate void dlgSave(UserControl ucl);
    public delegate void dlgClear(UserControl ucl, bool blnReload);
    public delegate void dlgStatus(string strStatusText, bool blnWaitCursor, bool blnUpdateStatusBar, bool blnError);
    public delegate void dlgCommunicationFailed();
}
