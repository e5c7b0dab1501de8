using System.IO;
using System.Reflection;
namespace SystemFrameworkCS {
    /// <summary>
    /// Values shared by the whole application: the link to the LCR, whether the configuration
    /// files are encrypted, the language file and the name shown in message boxes.
    /// </summary>
    public class clsVariablesCS {
        public static LCRComm.LCRComm _clsLCRComm;
        public static bool blnEncrypted = false;
        public static string _strLanguageFile = Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location), "English.lng");
        public static string _strApplicationName = "EZCommand";
    }
}
