// Stands in for Windows' notepad.exe: "notepad.exe file" shows the text file in a window, titled
// as Notepad titles it. Like Notepad, it takes the whole command tail as the file name.
using System;
using System.Drawing;
using System.IO;
using System.Windows.Forms;

namespace Notepad
{
    static class Program
    {
        [STAThread]
        static void Main(string[] args)
        {
            string file = string.Join(" ", args);
            var text = new TextBox { Multiline = true, ScrollBars = ScrollBars.Both, WordWrap = false, Dock = DockStyle.Fill, Font = new Font(FontFamily.GenericMonospace, 10) };
            var form = new Form { Text = (file.Length == 0 ? "Untitled" : Path.GetFileName(file.Replace('\\', '/'))) + " - Notepad", ClientSize = new Size(640, 400) };
            form.Controls.Add(text);
            if (file.Length > 0)
            {
                try { text.Text = File.ReadAllText(file).Replace("\r\n", "\n").Replace("\n", "\r\n"); }
                catch (IOException e) { MessageBox.Show(e.Message, "Notepad"); }
            }
            text.Select(0, 0);
            Application.Run(form);
        }
    }
}
