using System;
using System.Collections.Generic;
using System.IO;
using Microsoft.Win32;
using SystemFrameworkCS;

namespace EZCommand.Tests
{
    // What EZCommand keeps on the machine, as a test class found it: its folder of settings
    // (ApplicationSettings.xml with the node, the Tools options, the configuration and firmware
    // paths, and the Configuration folder it makes) and the link Setup Communication leaves in the
    // registry. The class's tests change both; Dispose puts them back and drops the settings the
    // program has loaded, so that the next class reads the file as it is.
    public sealed class StoredSettings : IDisposable
    {
        private const string LINK = @"Software\MiveRix";
        private readonly string _folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "EZCommand");
        private readonly bool _folderFound;
        private readonly byte[] _file;
        // each key of the link (value name null) and each of its values
        private readonly List<Tuple<string, string, object, RegistryValueKind>> _link = new List<Tuple<string, string, object, RegistryValueKind>>();

        public StoredSettings()
        {
            _folderFound = Directory.Exists(_folder);
            if (File.Exists(Settings)) _file = File.ReadAllBytes(Settings);
            using (RegistryKey key = Registry.CurrentUser.OpenSubKey(LINK))
                if (key != null) Read(key, LINK);
        }

        private string Settings { get { return Path.Combine(_folder, "ApplicationSettings.xml"); } }

        private void Read(RegistryKey key, string path)
        {
            _link.Add(Tuple.Create(path, (string)null, (object)null, RegistryValueKind.Unknown));
            foreach (string name in key.GetValueNames())
                _link.Add(Tuple.Create(path, name, key.GetValue(name), key.GetValueKind(name)));
            foreach (string name in key.GetSubKeyNames())
                using (RegistryKey sub = key.OpenSubKey(name))
                    Read(sub, path + @"\" + name);
        }

        public void Dispose()
        {
            if (_file != null) File.WriteAllBytes(Settings, _file);
            else if (_folderFound) File.Delete(Settings);
            else if (Directory.Exists(_folder)) Directory.Delete(_folder, true);
            clsState.fioSettings = null;
            clsState.dstSettings = null;

            Registry.CurrentUser.DeleteSubKeyTree(LINK, false);
            foreach (var value in _link)
                using (RegistryKey key = Registry.CurrentUser.CreateSubKey(value.Item1))
                    if (value.Item2 != null) key.SetValue(value.Item2, value.Item3, value.Item4);
        }
    }
}
