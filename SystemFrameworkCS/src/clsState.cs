using System.Data;
using System.IO;
namespace SystemFrameworkCS {
    /// <summary>
    /// The persistent settings of the process: the DataSet read from and written to fioSettings.
    /// </summary>
    public class clsState {
        public static DataSet dstSettings;
        public static FileInfo fioSettings;
    }
}
