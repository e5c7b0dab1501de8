using System.Linq;
using System.Windows.Forms;
using C1.Win.C1List;
using Xunit;

namespace EZCommand.Tests
{
    // EZCommand's main window as Program.Main starts it, built from the data files shipped beside
    // EZCommand.exe (EZCommandFields.xml and the language file English.lng).
    public class MainWindowTests : IClassFixture<StoredSettings>
    {
        private static T Find<T>(Control parent, string name) where T : Control
        {
            return (T)parent.Controls.Find(name, true)[0];
        }

        [Fact]
        public void MainWindowBuildsItsPagesFromTheShippedDataFiles()
        {
            SystemFrameworkCS.clsFunctions.PreparePeristantSetting();
            var main = new frmMain();
            main.Show();

            // the registration pages and the flash tab; POS, Ticket and Delivery Display removed
            Assert.Equal(new[] { "Preset and Delivery", "General Setup", "System Setup", "Calibration Setup", "Diagnostics", "Security" },
                System.Array.ConvertAll(Find<TabControl>(main, "tabRegistration").TabPages.Cast<TabPage>().ToArray(), p => p.Text));
            Assert.Equal(3, Find<TabControl>(main, "tabFlashSoftware").TabPages.Count);

            // the first page is tagged from the field file, its lists filled from the language file
            Assert.Equal("5|VOLUME|NONE", Find<TextBox>(main, "txtRegPDGrossPreset").Tag);
            var presetType = Find<C1Combo>(main, "cboRegGSPresetType");
            Assert.Equal("27|LIST|GENERAL", presetType.Tag);
            Assert.Equal(2, presetType.ListCount);
            Assert.Equal("Auto Batch", presetType.GetItemText(1, 0));
            main.Dispose();
        }
    }
}
