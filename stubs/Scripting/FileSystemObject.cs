// Stands in for the Windows Script Runtime's Scripting.FileSystemObject (scrrun.dll). There is no
// COM under Mono: Microsoft.VisualBasic's CreateObject finds this class by its ProgId among the
// assemblies beside the program. Members as ClearET.DeleteOldFiles calls them: GetFolder, the
// folder's Path and Files, each file's Name, DeleteFile(path, force).
using System.Collections;
using System.IO;
using System.Runtime.InteropServices;

namespace Scripting
{
    [ProgId("Scripting.FileSystemObject")]
    public class FileSystemObject
    {
        // Windows paths as the program writes them: backslashes are the folder separator.
        static string Local(string path) { return path.Replace('\\', System.IO.Path.DirectorySeparatorChar); }

        public Folder GetFolder(string folderPath)
        {
            folderPath = Local(folderPath);
            if (!Directory.Exists(folderPath)) throw new DirectoryNotFoundException("Path not found: " + folderPath);
            return new Folder(folderPath);
        }

        // force: read-only files are deleted too.
        public void DeleteFile(string fileSpec, bool force = false)
        {
            fileSpec = Local(fileSpec);
            if (!System.IO.File.Exists(fileSpec)) throw new FileNotFoundException("File not found", fileSpec);
            var info = new FileInfo(fileSpec);
            if (info.IsReadOnly)
            {
                if (!force) throw new IOException("Permission denied: " + fileSpec);
                info.IsReadOnly = false;
            }
            info.Delete();
        }
    }

    public class Folder
    {
        readonly DirectoryInfo dir;
        internal Folder(string folderPath) { dir = new DirectoryInfo(folderPath); }

        // The folder's full path without a trailing separator, as the Script Runtime gives it.
        public string Path { get { return dir.FullName.TrimEnd('/', '\\'); } }

        public IEnumerable Files
        {
            get
            {
                var list = new ArrayList();
                foreach (var f in dir.GetFiles()) list.Add(new File(f));
                return list;
            }
        }
    }

    public class File
    {
        readonly FileInfo info;
        internal File(FileInfo info) { this.info = info; }
        public string Name { get { return info.Name; } }
        public string Path { get { return info.FullName; } }
    }
}
