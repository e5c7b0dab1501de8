/*
 * Builds each flash loader's user control on a new form, shows it and calls Activate, then checks
 * the buttons or grid that activation set up. The new loader test first assigns a new LCRComm to
 * clsVariablesCS._clsLCRComm. It then edits the grid built from the XML file beside the assembly.
 * Its finally block closes the form and writes the file's original text back, so the test's edit
 * does not reach later runs.
 */
using System;
using System.Data;
using System.IO;
using System.Windows.Forms;
using NewLoader;
using Xunit;

namespace EZCommand.Tests
{
    // The two flash tabs' controls as frmMain places them, each reading the data file shipped
    // beside it.
    public class LoaderTests : IClassFixture<StoredSettings>
    {
        private static T Find<T>(Control parent, string name) where T : Control
        {
            return (T)parent.Controls.Find(name, true)[0];
        }

        [Fact]
        public void OldLoaderReadsItsWizardSteps()
        {
            var form = new Form();
            var loader = new OldLoader.uclOldLoader();
            form.Controls.Add(loader);
            form.Show();
            loader.Activate();

            // the first of OldLoaderWizard.xml's three steps: Next leads on, Previous has nowhere to go
            Assert.True(Find<Button>(loader, "btnNext").Enabled);
            Assert.False(Find<Button>(loader, "btnPrevious").Enabled);
            form.Close();
        }

        [Fact]
        public void NewLoaderListsTheFileServerFilesAndSavesASelection()
        {
            // The file is found beside the assembly that holds uclNewLoader and read whole before
            // anything changes; that copy is what the finally block writes back.
            string path = Path.Combine(Path.GetDirectoryName(typeof(uclNewLoader).Assembly.Location), "EZCommandFileConfiguration.xml");
            string shipped = File.ReadAllText(path);
            SystemFrameworkCS.clsVariablesCS._clsLCRComm = new LCRComm.LCRComm();
            var form = new Form();
            var loader = new uclNewLoader();
            form.Controls.Add(loader);
            form.Show();
            try
            {
                loader.Activate();
                var grid = Find<DataGridView>(loader, "dgwNewLoader");
                Assert.Equal(new[] { "Language", "Configured Ticket" },
                             new[] { grid.Rows[0].Cells[0].Value, grid.Rows[1].Cells[0].Value });
                // an unselected file's Browse button is disabled
                Assert.False(((DataGridViewDisableButtonCell)grid.Rows[1].Cells[3]).Enabled);

                // Setting cell 1 of row 1 to true is enough. The Browse cell in column 3 turns
                // enabled, and the file, read straight after with no save called, already holds
                // "True" in that row's Enabled column.
                grid.Rows[1].Cells[1].Value = true;
                Assert.True(((DataGridViewDisableButtonCell)grid.Rows[1].Cells[3]).Enabled);
                var saved = new DataSet();
                saved.ReadXml(path);
                Assert.Equal("True", saved.Tables[0].Rows[1]["Enabled"].ToString());
            }
            finally
            {
                form.Close();
                File.WriteAllText(path, shipped);
            }
        }
    }
}
