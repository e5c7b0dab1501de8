// Stands in for Windows Installer's automation object WindowsInstaller.Installer (msi.dll). There
// is no COM under Mono: Microsoft.VisualBasic's CreateObject finds this class by its ProgId among
// the assemblies beside the program. Members as TransmitToOffice's version check calls them:
// OpenDatabase(path, mode), the database's OpenView(query), the view's Execute and Fetch, the
// record's StringData(field). It installs nothing.
//
// The package is read as its Property table written out as text, one "Name<TAB>Value" a line (the
// form Windows Installer's own table export, an .idt file, has), e.g.
//   printf 'Property\tValue\nProductVersion\t2.1.7\n' > ETUpdate.msi
// A query names the property it wants: ... FROM `Property` WHERE `Property` = 'ProductVersion'.
using System.Collections.Generic;
using System.IO;
using System.Runtime.InteropServices;
using System.Text.RegularExpressions;

namespace WindowsInstaller
{
    [ProgId("WindowsInstaller.Installer")]
    public class Installer
    {
        // Windows paths as the program writes them: backslashes are the folder separator, and a
        // drive with no separator after it ("Z:ETUpdate.msi") names a file in the drive's folder.
        static string Local(string path)
        {
            path = path.Replace('\\', Path.DirectorySeparatorChar);
            if (Regex.IsMatch(path, @"^[A-Za-z]:[^/]")) path = path.Substring(0, 2) + "/" + path.Substring(2);
            return path;
        }

        public Database OpenDatabase(string datapath, object openMode)
        {
            string file = Local(datapath);
            if (!File.Exists(file)) throw new FileNotFoundException("OpenDatabase,Databasepath,OpenMode", file);
            var properties = new Dictionary<string, string>();
            foreach (string line in File.ReadAllLines(file))
            {
                string[] fields = line.Split('\t');
                if (fields.Length >= 2 && !properties.ContainsKey(fields[0].Trim())) properties[fields[0].Trim()] = fields[1].Trim();
            }
            return new Database(properties);
        }
    }

    public class Database
    {
        readonly Dictionary<string, string> properties;
        internal Database(Dictionary<string, string> properties) { this.properties = properties; }

        public View OpenView(string sql)
        {
            Match m = Regex.Match(sql, @"FROM\s+`?Property`?\s+WHERE\s+`?Property`?\s*=\s*'([^']*)'", RegexOptions.IgnoreCase);
            if (!m.Success) throw new COMException("OpenView,Sql", unchecked((int)0x80004005));
            string value;
            return new View(properties.TryGetValue(m.Groups[1].Value, out value) ? value : null);
        }
    }

    public class View
    {
        readonly string value;
        bool fetched;
        internal View(string value) { this.value = value; }

        public void Execute(object parameters = null) { fetched = false; }

        // The next row, or null once there is none (the property's one row, if the package has it).
        public Record Fetch()
        {
            if (fetched || value == null) return null;
            fetched = true;
            return new Record(value);
        }
    }

    public class Record
    {
        readonly string value;
        internal Record(string value) { this.value = value; }

        // Fields are numbered from 1: the query selects the one field, Value.
        public string StringData(int field) { return field == 1 ? value : ""; }
    }
}
