// Stands in for one client connection to SQL Server: pre-login, login (SQL login or the SSPI/NTLM
// exchange, both accepted), then each SQL batch and RPC call run on MariaDB, answered with SQL
// Server's result sets, row counts, output parameters and errors.
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Linq;
using System.Net.Sockets;
using System.Text;
using MySqlConnector;

namespace SqlServerStandIn
{
    class Param
    {
        public string Name;      // without the @ and surrounding spaces
        public bool Output;
        public TypeInfo Type;
        public object Value;
    }

    partial class TdsSession
    {
        public const string VersionText = "10.50.1600.1";   // SQL Server 2008 R2
        static readonly byte[] VersionBytes = { 10, 50, 0x06, 0x40 };

        readonly TcpClient client;
        Stream net;
        int packetSize = 4096;
        MySqlConnection db;
        string loginDatabase, loginUser;

        public TdsSession(TcpClient c) { client = c; }

        public void Run()
        {
            try
            {
                using (client)
                {
                    net = client.GetStream();
                    int type;
                    byte[] msg;
                    while ((msg = Receive(out type)) != null)
                    {
                        switch (type)
                        {
                            case 0x12: PreLogin(); break;
                            case 0x10: Login(msg); break;
                            case 0x11: FinishLogin(); break;
                            case 0x01: Batch(msg); break;
                            case 0x03: Rpc(msg); break;
                            case 0x06: var w = new TdsWriter(); w.Done(0xFD, 0x20, 0, 0); Send(w); break;
                            default: throw new NotSupportedException("TDS message type 0x" + type.ToString("X2"));
                        }
                    }
                }
            }
            catch (IOException) { }
            catch (Exception e) { Console.Error.WriteLine(e); }
            finally { db?.Dispose(); }
        }

        byte[] Receive(out int type)
        {
            var ms = new MemoryStream();
            type = 0;
            var head = new byte[8];
            while (true)
            {
                if (!Fill(head)) return null;
                type = head[0];
                var body = new byte[(head[2] << 8 | head[3]) - 8];
                if (!Fill(body)) return null;
                ms.Write(body, 0, body.Length);
                if ((head[1] & 1) != 0) return ms.ToArray();
            }
        }

        bool Fill(byte[] b)
        {
            for (int got = 0, n; got < b.Length; got += n)
                if ((n = net.Read(b, got, b.Length - got)) <= 0) return false;
            return true;
        }

        void Send(TdsWriter w, int type = 0x04)
        {
            byte[] data = w.S.ToArray();
            int chunk = packetSize - 8, id = 1;
            for (int off = 0; off == 0 || off < data.Length; off += chunk, id++)
            {
                int n = Math.Min(chunk, data.Length - off);
                var p = new byte[n + 8];
                p[0] = (byte)type;
                p[1] = (byte)(off + n >= data.Length ? 1 : 0);
                p[2] = (byte)((n + 8) >> 8); p[3] = (byte)(n + 8);
                p[5] = 51; p[6] = (byte)id;
                Buffer.BlockCopy(data, off, p, 8, n);
                net.Write(p, 0, p.Length);
            }
        }

        // Answers: SQL Server 10.50, no encryption, instance accepted, no MARS.
        void PreLogin()
        {
            var opts = new List<byte[]> { new byte[] { 10, 50, 0x06, 0x40, 0, 0 }, new byte[] { 2 }, new byte[] { 0 }, new byte[0], new byte[] { 0 } };
            var w = new TdsWriter();
            int off = opts.Count * 5 + 1;
            for (int i = 0; i < opts.Count; i++)
            {
                w.Byte(i); w.Byte(off >> 8); w.Byte(off); w.Byte(0); w.Byte(opts[i].Length);
                off += opts[i].Length;
            }
            w.Byte(0xFF);
            foreach (var o in opts) w.Bytes(o);
            Send(w);
        }

        void Login(byte[] m)
        {
            packetSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(m, 8)));
            bool integrated = (m[25] & 0x80) != 0;
            string Field(int at) => Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, at), BitConverter.ToUInt16(m, at + 2) * 2);
            // With integrated security the login is named after the account this process runs as,
            // whereas SQL Server takes the Windows account the client authenticated as.
            loginUser = integrated ? Environment.UserName : Field(40);
            loginDatabase = Field(68);
            int sspiLen = BitConverter.ToUInt16(m, 80);
            if (sspiLen == 0xFFFF) sspiLen = BitConverter.ToInt32(m, 90);
            if (integrated && sspiLen > 0)
            {
                var token = new byte[sspiLen];
                Buffer.BlockCopy(m, BitConverter.ToUInt16(m, 78), token, 0, sspiLen);
                byte[] answer = Ntlm.Challenge(token);
                var w = new TdsWriter();
                w.Byte(0xED); w.UShort(answer.Length); w.Bytes(answer);
                Send(w);
                return;     // the client's AUTHENTICATE message (type 0x11) finishes the login
            }
            FinishLogin();
        }

        void FinishLogin()
        {
            var w = new TdsWriter();
            string name = null;
            try
            {
                if (db == null)
                {
                    db = new MySqlConnection(Program.MariaDb);
                    db.Open();
                }
                name = FindDatabase(string.IsNullOrEmpty(loginDatabase) ? "master" : loginDatabase);
            }
            catch (MySqlException e)
            {
                w.Error(18456, "Login failed for user '" + loginUser + "'. " + e.Message, 14);
                w.Done(0xFD, 2, 0, 0);
                Send(w);
                return;
            }
            if (name == null)
            {
                w.Error(4060, "Cannot open database \"" + loginDatabase + "\" requested by the login. The login failed.", 11);
                w.Error(18456, "Login failed for user '" + loginUser + "'.", 14);
                w.Done(0xFD, 2, 0, 0);
                Send(w);
                return;
            }
            Exec("USE `" + name + "`");
            // The previous database reported in this ENVCHANGE is always master, whatever database
            // the session was in before.
            w.EnvChange(1, name, "master");
            w.Info(5701, "Changed database context to '" + name + "'.");
            w.EnvChange(2, "us_english", "");
            w.Token(0xE3, x => { x.Byte(7); x.Byte(5); x.Bytes(TdsWriter.Collation); x.Byte(0); });
            w.Token(0xAD, x =>
            {
                x.Byte(1); x.Bytes(new byte[] { 0x74, 0, 0, 4 });
                x.BVarChar("Microsoft SQL Server"); x.Bytes(VersionBytes);
            });
            w.EnvChange(4, packetSize.ToString(), "4096");
            w.Done(0xFD, 0, 0, 0);
            Send(w);
        }

        // SQL Server's database names ignore case; MariaDB's do not.
        string FindDatabase(string wanted)
        {
            using (var c = new MySqlCommand("SELECT SCHEMA_NAME FROM information_schema.SCHEMATA WHERE LOWER(SCHEMA_NAME) = LOWER(@n)", db))
            {
                c.Parameters.AddWithValue("@n", wanted);
                return c.ExecuteScalar() as string;
            }
        }

        void Exec(string sql)
        {
            using (var c = new MySqlCommand(sql, db) { CommandTimeout = 0 }) c.ExecuteNonQuery();
        }

        void Batch(byte[] m)
        {
            var r = new TdsReader(m);
            r.SkipAllHeaders();
            string text = r.Unicode((m.Length - r.Pos) / 2);
            var w = new TdsWriter();
            try
            {
                RunText(w, text, new List<Param>(), false);
                w.Done(0xFD, 0, 0, 0);
            }
            catch (Exception e) when (e is MySqlException || e is StandInException)
            {
                WriteError(w, e, "");
                w.Done(0xFD, 2, 0, 0);
            }
            Send(w);
        }

        void Rpc(byte[] m)
        {
            var r = new TdsReader(m);
            r.SkipAllHeaders();
            var w = new TdsWriter();
            while (r.More)
            {
                string proc;
                int nameLen = r.UShort();
                if (nameLen == 0xFFFF)
                {
                    int id = r.UShort();
                    // SQL Server runs its own system procedures for the well-known ids other than
                    // 10 (sp_prepare, sp_execute, the sp_cursor family and others); here such an
                    // id becomes a name like sp_12. CallProcedure then looks that name up in
                    // MariaDB, so the call fails with error 2812 unless a procedure of that name
                    // exists there.
                    proc = id == 10 ? "sp_executesql" : "sp_" + id;
                }
                else proc = r.Unicode(nameLen);
                r.UShort();
                var ps = new List<Param>();
                while (r.More && r.Peek != 0x80 && r.Peek != 0xFF && r.Peek != 0xFE)
                {
                    var p = new Param { Name = r.BVarChar().Trim().TrimStart('@') };
                    p.Output = (r.Byte() & 1) != 0;
                    p.Type = r.ReadTypeInfo();
                    p.Value = r.ReadValue(p.Type);
                    ps.Add(p);
                }
                bool last = !r.More;
                if (!last) r.Byte();
                try
                {
                    if (proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
                    {
                        // The second parameter, the declaration list, is skipped. The remaining
                        // parameters become MariaDB user variables, which stay set on the
                        // connection after the call, unlike sp_executesql's parameters, which
                        // exist only inside the call.
                        SetVariables(ps.Skip(2));
                        RunText(w, Convert.ToString(ps[0].Value), ps.Skip(2).ToList(), true);
                    }
                    else CallProcedure(w, proc, ps);
                    // The return status is always 0, whereas SQL Server sends the value the
                    // procedure's RETURN gives.
                    w.Byte(0x79); w.Int(0);
                    ReturnOutputs(w, ps);
                    w.Done(0xFE, last ? 0 : 1, 0xE0, 0);
                }
                catch (Exception e) when (e is MySqlException || e is StandInException)
                {
                    WriteError(w, e, proc);
                    w.Done(0xFE, last ? 2 : 3, 0xE0, 0);
                }
            }
            Send(w);
        }

        // T-SQL @name parameters become MariaDB user variables @name.
        void SetVariables(IEnumerable<Param> ps)
        {
            var list = ps.Where(p => p.Name != "").ToList();
            if (list.Count == 0) return;
            using (var c = new MySqlCommand("SET " + string.Join(", ", list.Select((p, i) => "@" + p.Name + " = @__p" + i)), db))
            {
                for (int i = 0; i < list.Count; i++)
                    c.Parameters.AddWithValue("@__p" + i, list[i].Value is Guid g ? g.ToString() : list[i].Value ?? DBNull.Value);
                c.ExecuteNonQuery();
            }
        }

        // A procedure call becomes CALL with the arguments in the order the procedure declares them.
        void CallProcedure(TdsWriter w, string proc, List<Param> ps)
        {
            string name = proc.Split('.').Last().Trim('[', ']', ' ');
            var declared = new List<string>();
            bool exists;
            using (var c = new MySqlCommand("SELECT COUNT(*) FROM information_schema.ROUTINES WHERE ROUTINE_SCHEMA = DATABASE() AND ROUTINE_NAME = @n AND ROUTINE_TYPE = 'PROCEDURE'", db))
            {
                c.Parameters.AddWithValue("@n", name);
                exists = Convert.ToInt32(c.ExecuteScalar()) > 0;
            }
            if (!exists) throw new StandInException(2812, "Could not find stored procedure '" + name + "'.");
            using (var c = new MySqlCommand("SELECT PARAMETER_NAME FROM information_schema.PARAMETERS WHERE SPECIFIC_SCHEMA = DATABASE() AND SPECIFIC_NAME = @n AND ROUTINE_TYPE = 'PROCEDURE' ORDER BY ORDINAL_POSITION", db))
            {
                c.Parameters.AddWithValue("@n", name);
                using (var rd = c.ExecuteReader()) while (rd.Read()) declared.Add(rd.GetString(0));
            }
            foreach (var p in ps.Where(p => p.Name != "" && !declared.Any(d => d.Equals(p.Name, StringComparison.OrdinalIgnoreCase))))
                throw new StandInException(8145, "@" + p.Name + " is not a parameter for procedure " + name + ".");
            SetVariables(ps);
            var args = declared.Select(d => ps.FirstOrDefault(p => p.Name.Equals(d, StringComparison.OrdinalIgnoreCase)))
                               .Select((p, i) => p == null ? "@__missing" + i : "@" + p.Name);
            // A parameter the caller leaves out arrives as NULL (T-SQL would use its default).
            Exec("SET " + string.Join(", ", declared.Select((d, i) => "@__missing" + i + " = NULL").DefaultIfEmpty("@__missing = NULL")));
            Run(w, "CALL `" + name + "`(" + string.Join(", ", args) + ")", true);
        }

        void ReturnOutputs(TdsWriter w, List<Param> ps)
        {
            var outs = ps.Where(p => p.Output && p.Name != "").ToList();
            if (outs.Count == 0) return;
            var values = new object[outs.Count];
            using (var c = new MySqlCommand("SELECT " + string.Join(", ", outs.Select(p => "@" + p.Name)), db))
            using (var rd = c.ExecuteReader())
                if (rd.Read()) rd.GetValues(values);
            for (int i = 0; i < outs.Count; i++)
            {
                var p = outs[i];
                object v = values[i];
                if (v is byte[] b && p.Type.IsText) v = Encoding.UTF8.GetString(b);
                if (p.Type.IsChar && v is string s) v = s.PadRight(p.Type.Chars);
                var t = p.Type.Out();
                w.Byte(0xAC); w.UShort(ps.IndexOf(p)); w.BVarChar("@" + p.Name); w.Byte(1);
                w.Int(0); w.UShort(1); w.TypeInfo(t); w.Value(t, v);
            }
        }

        // Runs MariaDB SQL and writes each result set and row count as SQL Server would.
        // A warning the SQL raises itself (SIGNAL SQLSTATE '01...') comes back as SQL Server's PRINT does.
        void Run(TdsWriter w, string sql, bool inProc)
        {
            MySqlInfoMessageEventHandler print = (s, e) =>
            {
                foreach (var m in e.Errors) if ((int)m.ErrorCode == 1642) w.Info(0, m.Message);
            };
            db.InfoMessage += print;
            try { RunSql(w, sql, inProc); }
            finally { db.InfoMessage -= print; }
        }

        void RunSql(TdsWriter w, string sql, bool inProc)
        {
            int done = inProc ? 0xFF : 0xFD;
            using (var c = new MySqlCommand(sql, db) { CommandTimeout = 0 })
            using (var rd = c.ExecuteReader())
            {
                bool anySelect = false;
                do
                {
                    if (rd.FieldCount == 0) continue;
                    anySelect = true;
                    var schema = rd.GetSchemaTable();
                    var types = new OutType[rd.FieldCount];
                    w.Byte(0x81); w.UShort(rd.FieldCount);
                    for (int i = 0; i < rd.FieldCount; i++)
                    {
                        DataRow s = schema.Rows[i];
                        types[i] = OutType.For(rd.GetFieldType(i), Num(s, "ColumnSize"), Num(s, "NumericPrecision"), Num(s, "NumericScale"));
                        w.Int(0); w.UShort(0x09); w.TypeInfo(types[i]); w.BVarChar(rd.GetName(i));
                    }
                    long rows = 0;
                    var values = new object[rd.FieldCount];
                    while (rd.Read())
                    {
                        rd.GetValues(values);
                        w.Byte(0xD1);
                        for (int i = 0; i < values.Length; i++) w.Value(types[i], values[i]);
                        rows++;
                    }
                    w.Done(done, 0x11, 0xC1, rows);
                } while (rd.NextResult());
                if (!anySelect || rd.RecordsAffected > 0) w.Done(done, rd.RecordsAffected >= 0 ? 0x11 : 0x01, 0xC5, Math.Max(rd.RecordsAffected, 0));
            }
        }

        static int Num(DataRow s, string col) => s.Table.Columns.Contains(col) && !(s[col] is DBNull) ? Convert.ToInt32(s[col]) : 0;

        void WriteError(TdsWriter w, Exception e, string proc)
        {
            if (e is StandInException se) { w.Error(se.Number, se.Message, 16, proc); return; }
            var me = (MySqlException)e;
            switch (me.Number)
            {
                case 1305: w.Error(2812, "Could not find stored procedure '" + Quoted(me.Message).Split('.').Last() + "'.", 16, proc); break;
                case 1146: w.Error(208, "Invalid object name '" + Quoted(me.Message).Split('.').Last() + "'.", 16, proc); break;
                case 1054: w.Error(207, "Invalid column name '" + Quoted(me.Message) + "'.", 16, proc); break;
                case 1644: w.Error(50000, me.Message, 16, proc); break;
                // Any other MariaDB error keeps MariaDB's own number and text rather than SQL
                // Server's, and every error from this method, StandInException included, goes out
                // with severity 16.
                default: w.Error(me.Number, me.Message, 16, proc); break;
            }
        }

        static string Quoted(string msg)
        {
            int a = msg.IndexOf('\''), b = a < 0 ? -1 : msg.IndexOf('\'', a + 1);
            return b > a ? msg.Substring(a + 1, b - a - 1) : msg.Split(' ').Skip(1).FirstOrDefault() ?? msg;
        }
    }

    class StandInException : Exception
    {
        public readonly int Number;
        public StandInException(int number, string message) : base(message) { Number = number; }
    }
}
