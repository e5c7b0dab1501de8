// Stands in for SMO's Server: an instance of SQL Server reached through its connection.
using Microsoft.SqlServer.Management.Common;

namespace Microsoft.SqlServer.Management.Smo
{
    public class Server
    {
        internal readonly ServerConnection ConnectionContext;

        public Server(ServerConnection serverConnection) { ConnectionContext = serverConnection; }

        internal string Name => ConnectionContext.ServerInstance;
    }

    // Stands in for SmoException: what SMO's operations throw when the server refuses them.
    public class SmoException : System.Exception
    {
        public SmoException(string message, System.Exception inner) : base(message, inner) { }
    }
}
