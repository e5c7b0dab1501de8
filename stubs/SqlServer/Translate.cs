// Stands in for SQL Server's own statements that the programs send as text: [names], master..x,
// sysobjects / sysdatabases, EXEC proc, BACKUP DATABASE ... TO DISK and RESTORE DATABASE ... FROM DISK
// (dumped and loaded with MariaDB's own tools). Everything else goes to MariaDB as written.
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using MySqlConnector;

namespace SqlServerStandIn
{
    partial class TdsSession
    {
        static readonly Regex Backup = new Regex(@"^\s*BACKUP\s+DATABASE\s+\[?(\w+)\]?\s+TO\s+DISK\s*=\s*(?:N?'([^']*)'|@(\w+))", RegexOptions.IgnoreCase);
        static readonly Regex Restore = new Regex(@"^\s*RESTORE\s+DATABASE\s+\[?(\w+)\]?\s+FROM\s+DISK\s*=\s*(?:N?'([^']*)'|@(\w+))", RegexOptions.IgnoreCase);
        static readonly Regex ExecProc = new Regex(@"^\s*EXEC(?:UTE)?\s+([\w.\[\]]+)\s*(.*?)\s*;?\s*$", RegexOptions.IgnoreCase | RegexOptions.Singleline);

        void RunText(TdsWriter w, string sql, List<Param> ps, bool inProc)
        {
            Match m;
            // A batch of white space only (a script's text after its last GO) does nothing.
            if (sql.Trim().Length == 0) return;
            if ((m = Backup.Match(sql)).Success) { Dump(w, m, ps); return; }
            if ((m = Restore.Match(sql)).Success) { Load(w, m, ps); return; }
            if ((m = ExecProc.Match(sql)).Success)
            {
                var args = m.Groups[2].Value.Length == 0 ? new string[0] : m.Groups[2].Value.Split(',');
                // EXEC proc @value, ...: the arguments are the variables or literals as written.
                string name = m.Groups[1].Value.Split('.').Last().Trim('[', ']');
                Run(w, "CALL `" + name + "`(" + string.Join(", ", args.Select(a => a.Trim())) + ")", inProc);
                return;
            }
            Run(w, ToMariaDb(sql), inProc);
        }

        static string ToMariaDb(string sql)
        {
            sql = Regex.Replace(sql, @"\[([^\]]*)\]", "`$1`");
            sql = Regex.Replace(sql, @"(\w+)\.\.(\w+)", "$1.$2");
            // dbo is SQL Server's default schema; MariaDB has none (dbo.tblViewTempTs1 is tblViewTempTs1).
            sql = Regex.Replace(sql, @"(?<![\w.`])`?dbo`?\.(?=[`\w])", "", RegexOptions.IgnoreCase);
            sql = Regex.Replace(sql, @"(?<![.\w`])(sysobjects|sysdatabases)\b", "master.$1", RegexOptions.IgnoreCase);
            // T-SQL runs INSERT statements that only a line break separates (MenuFileTransfer's import).
            sql = Regex.Replace(sql, @"(?<=\))[ \t]*\r?\n(?=\s*INSERT\s+INTO\s)", ";\n", RegexOptions.IgnoreCase);
            return sql;
        }

        static string Path(Match m, List<Param> ps)
        {
            string path = m.Groups[2].Success ? m.Groups[2].Value
                : Convert.ToString(ps.FirstOrDefault(p => p.Name.Equals(m.Groups[3].Value, StringComparison.OrdinalIgnoreCase))?.Value);
            return path.Replace('\\', '/');
        }

        // BACKUP DATABASE x TO DISK = 'file': the whole database, tables and procedures, into the file.
        void Dump(TdsWriter w, Match m, List<Param> ps)
        {
            string name = FindDatabase(m.Groups[1].Value) ?? throw new StandInException(911, "Database '" + m.Groups[1].Value + "' does not exist.");
            string file = Path(m, ps);
            Tool("mariadb-dump", "--routines --single-transaction --add-drop-table --result-file=" + Quote(file) + " " + Quote(name), null, file);
            w.Info(3014, "BACKUP DATABASE successfully processed.");
        }

        // RESTORE DATABASE x FROM DISK = 'file': the database is made again from the file.
        void Load(TdsWriter w, Match m, List<Param> ps)
        {
            string file = Path(m, ps);
            if (!File.Exists(file)) throw new StandInException(3201, "Cannot open backup device '" + file + "'. Operating system error 2(The system cannot find the file specified.).");
            string name = FindDatabase(m.Groups[1].Value) ?? m.Groups[1].Value;
            string current;
            using (var c = new MySqlCommand("SELECT DATABASE()", db)) current = c.ExecuteScalar() as string;
            Exec("DROP DATABASE IF EXISTS `" + name + "`");
            Exec("CREATE DATABASE `" + name + "`");
            Tool("mariadb", Quote(name), file, file);
            if (current != null) Exec("USE `" + current + "`");   // the session stays in its database
            w.Info(3014, "RESTORE DATABASE successfully processed.");
        }

        static string Quote(string s) => "\"" + s.Replace("\"", "\\\"") + "\"";

        static void Tool(string exe, string args, string input, string file)
        {
            var psi = new ProcessStartInfo(exe, args)
            {
                UseShellExecute = false, RedirectStandardError = true, RedirectStandardInput = input != null
            };
            using (var p = Process.Start(psi))
            {
                if (input != null)
                {
                    using (var f = File.OpenRead(input)) f.CopyTo(p.StandardInput.BaseStream);
                    p.StandardInput.Close();
                }
                string err = p.StandardError.ReadToEnd();
                p.WaitForExit();
                if (p.ExitCode != 0) throw new StandInException(3201, "Cannot open backup device '" + file + "'. " + err.Trim());
            }
        }
    }
}
