/*
 * Adds two private delegate types to the main form, one for void methods taking a bool and one for
 * void methods taking an object.
 */
using System.Resources;

using System.Drawing.Design;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using System.Net.Sockets;

using C1.Win.C1Input;
using NLog;
using SystemFrameworkCS;


using SLF;

using EZCommand.Properties;

namespace EZCommand
{
    public partial class frmMain : System.Windows.Forms.Form
    {
        private delegate void _dlgEnableDisableCalibrationSynchronize(bool blnEnable);
        /// <summary>
        /// The object parameter accepts any value, including null.
        /// </summary>
        private delegate void _dlgSearchSynchronize(object objState);
    }
}
