// Stands in for SMO's ServerConnection (Microsoft.SqlServer.ConnectionInfo): the instance to reach,
// logged in with Windows authentication (Integrated Security), as SMO does by default.
namespace Microsoft.SqlServer.Management.Common
{
    public class ServerConnection
    {
        public string ServerInstance { get; set; }

        internal string ConnectionString => "Data Source=" + ServerInstance + ";Integrated Security=SSPI;";
    }
}
