// Stands in for SMO's Restore: builds the RESTORE statement from its settings and runs it on the
// server, as SqlRestore does.
using System.Collections.Generic;
using System.Data.SqlClient;
using System.Text;

namespace Microsoft.SqlServer.Management.Smo
{
    public enum RestoreActionType { Database }

    public enum DeviceType { File }

    public class BackupDeviceItem
    {
        internal string Name;
        internal DeviceType DeviceType;
    }

    public class BackupDeviceList : List<BackupDeviceItem>
    {
        public void AddDevice(string name, DeviceType deviceType) => Add(new BackupDeviceItem { Name = name, DeviceType = deviceType });
    }

    public class Restore
    {
        public string Database { get; set; }
        public RestoreActionType Action { get; set; }
        public BackupDeviceList Devices { get; } = new BackupDeviceList();
        public int PercentCompleteNotification { get; set; }
        public bool ReplaceDatabase { get; set; }

        // RESTORE DATABASE [name] FROM DISK = @device0, ... WITH REPLACE, STATS = n; the files go as parameters.
        public void SqlRestore(Server srv)
        {
            var sql = new StringBuilder("RESTORE DATABASE [" + Database.Replace("]", "]]") + "] FROM ");
            for (int i = 0; i < Devices.Count; i++) sql.Append(i == 0 ? "" : ", ").Append("DISK = @device" + i);
            var options = new List<string>();
            if (ReplaceDatabase) options.Add("REPLACE");
            if (PercentCompleteNotification > 0) options.Add("STATS = " + PercentCompleteNotification);
            if (options.Count > 0) sql.Append(" WITH ").Append(string.Join(", ", options));
            try
            {
                using (var cn = new SqlConnection(srv.ConnectionContext.ConnectionString))
                using (var cmd = new SqlCommand(sql.ToString(), cn) { CommandTimeout = 0 })
                {
                    for (int i = 0; i < Devices.Count; i++) cmd.Parameters.AddWithValue("@device" + i, Devices[i].Name);
                    cn.Open();
                    cmd.ExecuteNonQuery();
                }
            }
            catch (SqlException e)
            {
                // The SqlException becomes the direct inner exception here, whereas SMO throws a
                // FailedOperationException whose inner ExecutionFailureException wraps the
                // SqlException.
                throw new SmoException("Restore failed for Server '" + srv.Name + "'. ", e);
            }
        }
    }
}
