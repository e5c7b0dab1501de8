// Stands in for SQL Server instance (local)\EnergyTrac (and the default instance (local)): listens for
// TDS on 127.0.0.1:1433, answers the SQL Browser's instance query on UDP 1434, and hands every
// batch and procedure call to MariaDB (see TdsSession).
using System;
using System.Collections.Generic;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;

namespace SqlServerStandIn
{
    static class Program
    {
        public const string InstanceName = "ENERGYTRAC";
        public const int Port = 1433;

        // MariaDB is reached as the user running the stand-in, over Debian's socket.
        public static string MariaDb = Environment.GetEnvironmentVariable("SQLSERVER_MARIADB")
            ?? "Server=/run/mysqld/mysqld.sock;Protocol=Unix;User ID=" + Environment.UserName +
               ";AllowUserVariables=True;Pooling=False;CharacterSet=utf8mb4;DefaultCommandTimeout=0";

        static void Main()
        {
            // 127.0.0.1, and the addresses this machine's name resolves to, so MachineName\ENERGYTRAC opens too.
            var addresses = new List<IPAddress> { IPAddress.Loopback };
            try { addresses.AddRange(Dns.GetHostAddresses(Environment.MachineName).Where(a => a.AddressFamily == AddressFamily.InterNetwork && !IPAddress.IsLoopback(a))); }
            catch (SocketException) { }
            foreach (var address in addresses)
            {
                var listener = new TcpListener(address, Port);
                listener.Start();
                new Thread(() => Accept(listener)) { IsBackground = true }.Start();
                new Thread(() => Browser(new UdpClient(new IPEndPoint(address, 1434)))) { IsBackground = true }.Start();
            }
            Console.WriteLine("SQL Server stand-in listening on " + string.Join(", ", addresses) + " port " + Port + ", instance " + InstanceName);
            Thread.Sleep(Timeout.Infinite);
        }

        static void Accept(TcpListener listener)
        {
            while (true)
            {
                var client = listener.AcceptTcpClient();
                new Thread(() => new TdsSession(client).Run()) { IsBackground = true }.Start();
            }
        }

        // SQL Server Resolution Protocol: 0x02/0x03 ask for every instance, 0x04 for one by name.
        static void Browser(UdpClient udp)
        {
            while (true)
            {
                var from = new IPEndPoint(IPAddress.Any, 0);
                byte[] req = udp.Receive(ref from);
                if (req.Length == 0) continue;
                if (req[0] == 0x04 && !Encoding.ASCII.GetString(req, 1, req.Length - 1).TrimEnd('\0')
                        .Equals(InstanceName, StringComparison.OrdinalIgnoreCase)) continue;
                if (req[0] != 0x02 && req[0] != 0x03 && req[0] != 0x04) continue;
                byte[] text = Encoding.ASCII.GetBytes("ServerName;" + Environment.MachineName.ToUpperInvariant() +
                    ";InstanceName;" + InstanceName + ";IsClustered;No;Version;" + TdsSession.VersionText + ";tcp;" + Port + ";;");
                var resp = new byte[text.Length + 3];
                resp[0] = 0x05;
                resp[1] = (byte)text.Length;
                resp[2] = (byte)(text.Length >> 8);
                Buffer.BlockCopy(text, 0, resp, 3, text.Length);
                udp.Send(resp, resp.Length, from);
            }
        }
    }
}
