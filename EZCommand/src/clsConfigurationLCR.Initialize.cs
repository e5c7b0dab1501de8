/*
 * Builds and fills the in-memory configuration behind the LCR screens. InitializeConfiguration
 * replaces _dstConfiguration with thirteen tables whose columns are all strings. Each table's rows
 * are copied from the shared field definitions, with every value set to its default, and grouped
 * tables repeat those rows once per group index. PopulateFieldData then walks a form's controls
 * and reads each control's Tag as pipe-separated parts holding a field ID and a table name. It
 * finds the matching row using the currently selected product, POS or linearization numbers and
 * shows its value in a TextBox or C1Combo. FieldEventSetup walks the same controls to give each
 * field that exists in the dataset a fixed font and one Leave handler, so both walks depend on the
 * tables InitializeConfiguration creates.
 */
using C1.Win.C1List;
using ManagedSLF;
using System;
using System.Linq;
using System.Windows.Forms;
using System.Diagnostics;
using SystemFrameworkCS;


namespace EZCommand
{
    public partial class clsConfigurationLCR
    {
        /// <summary>
        /// Handles the progress form's cancel event by asking the background writer to stop. The
        /// request is only made when the writer reports that it supports cancellation; otherwise
        /// the event does nothing beyond logging.
        /// </summary>
        private void _frmProgress_EventUserCancel()
        {
            try
            {
                _log.Debug("START: _frmProgress_EventUserCancel");
                // Checking WorkerSupportsCancellation first keeps CancelAsync from being called on
                // a worker that was not set up to be cancelled.
                if (_bwWriteConfigurationToLCR.WorkerSupportsCancellation == true)
                {
                    _bwWriteConfigurationToLCR.CancelAsync();
                }
            }
            catch (Exception e)
            {
                // Errors are logged and swallowed here, so the progress form's event never
                // receives an exception from this handler.
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: _frmProgress_EventUserCancel");
            }
        }
        /// <summary>
        /// Discards any previous configuration and rebuilds _dstConfiguration from the field
        /// definitions, with every Value set to the definition's Default. Grouped tables repeat the
        /// full set of matching definitions once per index, so their size is the index count times
        /// the number of definitions; five PRODUCT definitions give 16 × 5 = 80 PRODUCT rows. On
        /// success the dirty and new flags and _strFQN are reset. An exception is logged and
        /// swallowed, leaving a partly built dataset and the flags unchanged.
        /// </summary>
        public void InitializeConfiguration()
        {
            int intRowWalk = 0;
            int intParentRowWalk = 0;
            System.Data.DataRow NewRow = null;
            System.Data.DataRow[] drwFields = null;
            string strTableName = "";
            System.Data.DataTable UseTable = null;//created so later additins would be easier, more managable

            try
            {
                // Every table is built in the same four steps: create it, add string columns, add
                // it to the dataset, then copy the definitions whose ConfigurationType equals the
                // table name.
                _log.Debug("START: InitializeConfiguration");
                //  Arrays to store configuration data
                if ((_dstConfiguration != null))
                {
                    // The previous dataset is released before a new one replaces it, so repeated
                    // calls always start with no tables.
                    _dstConfiguration.Dispose();
                }
                _dstConfiguration = new System.Data.DataSet();

                //  Create general configuration table and  add two columns to _dstConfiguration
                strTableName = "GENERAL";
                UseTable = new System.Data.DataTable(strTableName);
                // All columns, including Group and MasterGroup, are strings. Numbers stored later
                // become text such as "1", and every lookup in PopulateFieldData must compare
                // against quoted strings.
                UseTable.Columns.Add("ID", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Value", System.Type.GetType("System.String"));
                _dstConfiguration.Tables.Add(UseTable);
                // Select picks the definitions for this table by ConfigurationType. An empty
                // result leaves the table with columns but no rows, and the later lookups then
                // find nothing.
                drwFields = clsVariables._clsFields.Fields.Tables["Field"].Select("ConfigurationType = 'GENERAL'");
                foreach (System.Data.DataRow EachRow in drwFields)
                {
                    // ID and Default are copied as text; a DBNull Default becomes an empty string,
                    // which PopulateFieldData treats as "no value assigned".
                    NewRow = UseTable.NewRow();
                    NewRow["ID"] = EachRow["ID"].ToString();
                    NewRow["Value"] = EachRow["Default"].ToString();
                    UseTable.Rows.Add(NewRow);
                }

                //  Create product configuration table and  add three columns to _dstConfiguration
                strTableName = "PRODUCT";
                UseTable = new System.Data.DataTable(strTableName);
                UseTable.Columns.Add("Group", System.Type.GetType("System.String"));
                UseTable.Columns.Add("ID", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Value", System.Type.GetType("System.String"));
                _dstConfiguration.Tables.Add(UseTable);
                drwFields = clsVariables._clsFields.Fields.Tables["Field"].Select("ConfigurationType = 'PRODUCT'");
                // PRODUCT groups run from 1 to 16, with one full copy of the PRODUCT definitions
                // per group.
                for (intParentRowWalk = 1; intParentRowWalk <= 16; intParentRowWalk++)
                {
                    foreach (System.Data.DataRow EachRow in drwFields)
                    {
                        NewRow = UseTable.NewRow();
                        // The int is stored through the string column, so Group holds "1" through
                        // "16".
                        NewRow["Group"] = intParentRowWalk;
                        NewRow["ID"] = EachRow["ID"].ToString();
                        NewRow["Value"] = EachRow["Default"].ToString();
                        UseTable.Rows.Add(NewRow);
                    }
                }

                //  Create calibration configuration table and  add three columns to _dstConfiguration
                strTableName = "CALIBRATION";
                // CALIBRATION uses the same 1 to 16 layout as PRODUCT, and PopulateFieldData
                // selects its rows by the same product number.
                UseTable = new System.Data.DataTable(strTableName);
                UseTable.Columns.Add("Group", System.Type.GetType("System.String"));
                UseTable.Columns.Add("ID", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Value", System.Type.GetType("System.String"));
                _dstConfiguration.Tables.Add(UseTable);
                drwFields = clsVariables._clsFields.Fields.Tables["Field"].Select("ConfigurationType = 'CALIBRATION'");
                for (intParentRowWalk = 1; intParentRowWalk <= 16; intParentRowWalk++)
                {
                    foreach (System.Data.DataRow EachRow in drwFields)
                    {
                        NewRow = UseTable.NewRow();
                        NewRow["Group"] = intParentRowWalk;
                        NewRow["ID"] = EachRow["ID"].ToString();
                        NewRow["Value"] = EachRow["Default"].ToString();
                        UseTable.Rows.Add(NewRow);
                    }
                }

                //  Create linearization point configuration table and  add four columns to _dstConfiguration
                strTableName = "LINEARIZATIONPOINT";
                // LINEARIZATIONPOINT is two-level: MasterGroup 1 to 16 and, inside each, Group 1
                // to 10, so each definition appears 160 times.
                UseTable = new System.Data.DataTable(strTableName);
                UseTable.Columns.Add("MasterGroup", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Group", System.Type.GetType("System.String"));
                UseTable.Columns.Add("ID", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Value", System.Type.GetType("System.String"));
                _dstConfiguration.Tables.Add(UseTable);
                drwFields = clsVariables._clsFields.Fields.Tables["Field"].Select("ConfigurationType = 'LINEARIZATIONPOINT'");

                for (intParentRowWalk = 1; intParentRowWalk <= 16; intParentRowWalk++)
                {
                    // PopulateFieldData later matches Group against the linearization point number
                    // and MasterGroup against the product number.
                    for (intRowWalk = 1; intRowWalk <= 10; intRowWalk++)
                    {
                        foreach (System.Data.DataRow EachRow in drwFields)
                        {
                            NewRow = UseTable.NewRow();
                            NewRow["MasterGroup"] = intParentRowWalk;
                            NewRow["Group"] = intRowWalk;
                            NewRow["ID"] = EachRow["ID"].ToString();
                            NewRow["Value"] = EachRow["Default"].ToString();
                            UseTable.Rows.Add(NewRow);
                        }
                    }
                }

                //  Create POS configuration table and  add two columns to _dstConfiguration
                strTableName = "POS";
                // POS, like GENERAL, has no group column, so each definition appears exactly once.
                UseTable = new System.Data.DataTable(strTableName);
                UseTable.Columns.Add("ID", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Value", System.Type.GetType("System.String"));
                _dstConfiguration.Tables.Add(UseTable);
                drwFields = clsVariables._clsFields.Fields.Tables["Field"].Select("ConfigurationType = 'POS'");
                foreach (System.Data.DataRow EachRow in drwFields)
                {
                    NewRow = UseTable.NewRow();
                    NewRow["ID"] = EachRow["ID"].ToString();
                    NewRow["Value"] = EachRow["Default"].ToString();
                    UseTable.Rows.Add(NewRow);
                }

                //  Create POS Product configuration table and  add three columns to _dstConfiguration
                strTableName = "POSPRODUCT";
                UseTable = new System.Data.DataTable(strTableName);
                UseTable.Columns.Add("Group", System.Type.GetType("System.String"));
                UseTable.Columns.Add("ID", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Value", System.Type.GetType("System.String"));
                _dstConfiguration.Tables.Add(UseTable);
                drwFields = clsVariables._clsFields.Fields.Tables["Field"].Select("ConfigurationType = 'POSPRODUCT'");
                // POSPRODUCT is the one table with 100 groups instead of 16; three definitions
                // would give 300 rows.
                for (intParentRowWalk = 1; intParentRowWalk <= 100; intParentRowWalk++)
                {
                    foreach (System.Data.DataRow EachRow in drwFields)
                    {
                        NewRow = UseTable.NewRow();
                        NewRow["Group"] = intParentRowWalk;
                        NewRow["ID"] = EachRow["ID"].ToString();
                        NewRow["Value"] = EachRow["Default"].ToString();
                        UseTable.Rows.Add(NewRow);
                    }
                }

                //  Create POS cash configuration table and  add three columns to _dstConfiguration
                strTableName = "POSCASH";
                UseTable = new System.Data.DataTable(strTableName);
                UseTable.Columns.Add("Group", System.Type.GetType("System.String"));
                UseTable.Columns.Add("ID", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Value", System.Type.GetType("System.String"));
                _dstConfiguration.Tables.Add(UseTable);
                drwFields = clsVariables._clsFields.Fields.Tables["Field"].Select("ConfigurationType = 'POSCASH'");
                // POSCASH follows the single-level 1 to 16 layout and is looked up by the POS cash
                // number.
                for (intParentRowWalk = 1; intParentRowWalk <= 16; intParentRowWalk++)
                {
                    foreach (System.Data.DataRow EachRow in drwFields)
                    {
                        NewRow = UseTable.NewRow();
                        NewRow["Group"] = intParentRowWalk;
                        NewRow["ID"] = EachRow["ID"].ToString();
                        NewRow["Value"] = EachRow["Default"].ToString();
                        UseTable.Rows.Add(NewRow);
                    }
                }

                //  Create POS cash interval configuration table and  add four columns to _dstConfiguration
                strTableName = "POSCASHINTERVAL";
                UseTable = new System.Data.DataTable(strTableName);
                UseTable.Columns.Add("MasterGroup", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Group", System.Type.GetType("System.String"));
                UseTable.Columns.Add("ID", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Value", System.Type.GetType("System.String"));
                _dstConfiguration.Tables.Add(UseTable);
                drwFields = clsVariables._clsFields.Fields.Tables["Field"].Select("ConfigurationType = 'POSCASHINTERVAL'");

                // Three Group values, 1 to 3, sit inside each of the 16 MasterGroups.
                // PopulateFieldData reaches them from controls whose names end in "0" to "2".
                for (intParentRowWalk = 1; intParentRowWalk <= 16; intParentRowWalk++)
                {
                    for (intRowWalk = 1; intRowWalk <= 3; intRowWalk++)
                    {
                        foreach (System.Data.DataRow EachRow in drwFields)
                        {
                            NewRow = UseTable.NewRow();
                            NewRow["MasterGroup"] = intParentRowWalk;
                            NewRow["Group"] = intRowWalk;
                            NewRow["ID"] = EachRow["ID"].ToString();
                            NewRow["Value"] = EachRow["Default"].ToString();
                            UseTable.Rows.Add(NewRow);
                        }
                    }
                }

                //  Create POS tax configuration table and add three columns to _dstConfiguration
                strTableName = "POSTAX";
                UseTable = new System.Data.DataTable(strTableName);
                UseTable.Columns.Add("Group", System.Type.GetType("System.String"));
                UseTable.Columns.Add("ID", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Value", System.Type.GetType("System.String"));
                _dstConfiguration.Tables.Add(UseTable);
                drwFields = clsVariables._clsFields.Fields.Tables["Field"].Select("ConfigurationType = 'POSTAX'");
                for (intParentRowWalk = 1; intParentRowWalk <= 16; intParentRowWalk++)
                {
                    foreach (System.Data.DataRow EachRow in drwFields)
                    {
                        NewRow = UseTable.NewRow();
                        NewRow["Group"] = intParentRowWalk;
                        NewRow["ID"] = EachRow["ID"].ToString();
                        NewRow["Value"] = EachRow["Default"].ToString();
                        UseTable.Rows.Add(NewRow);
                    }
                }

                //  Create POS tax ID configuration table and  add four columns to _dstConfiguration
                strTableName = "POSTAXID";
                // POSTAXID has the same two-level shape as LINEARIZATIONPOINT, but its Group
                // values are letters instead of numbers.
                UseTable = new System.Data.DataTable(strTableName);
                UseTable.Columns.Add("MasterGroup", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Group", System.Type.GetType("System.String"));
                UseTable.Columns.Add("ID", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Value", System.Type.GetType("System.String"));
                _dstConfiguration.Tables.Add(UseTable);
                drwFields = clsVariables._clsFields.Fields.Tables["Field"].Select("ConfigurationType = 'POSTAXID'");

                for (intParentRowWalk = 1; intParentRowWalk <= 16; intParentRowWalk++)
                {
                    for (intRowWalk = 1; intRowWalk <= 10; intRowWalk++)
                    {
                        foreach (System.Data.DataRow EachRow in drwFields)
                        {
                            NewRow = UseTable.NewRow();
                            NewRow["MasterGroup"] = intParentRowWalk;
                            // 64 + intRowWalk gives character codes 65 to 74, so Group runs from
                            // "A" for the first row to "J" for the tenth.
                            NewRow["Group"] = Convert.ToChar(64 + intRowWalk).ToString();
                            NewRow["ID"] = EachRow["ID"].ToString();
                            NewRow["Value"] = EachRow["Default"].ToString();
                            UseTable.Rows.Add(NewRow);
                        }
                    }
                }

                //  Create POS volume configuration table and add three columns to _dstConfiguration
                strTableName = "POSVOLUME";
                UseTable = new System.Data.DataTable(strTableName);
                UseTable.Columns.Add("Group", System.Type.GetType("System.String"));
                UseTable.Columns.Add("ID", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Value", System.Type.GetType("System.String"));
                _dstConfiguration.Tables.Add(UseTable);
                drwFields = clsVariables._clsFields.Fields.Tables["Field"].Select("ConfigurationType = 'POSVOLUME'");
                // POSVOLUME follows the single-level 1 to 16 layout and is looked up by the POS
                // volume number.
                for (intParentRowWalk = 1; intParentRowWalk <= 16; intParentRowWalk++)
                {
                    foreach (System.Data.DataRow EachRow in drwFields)
                    {
                        NewRow = UseTable.NewRow();
                        NewRow["Group"] = intParentRowWalk;
                        NewRow["ID"] = EachRow["ID"].ToString();
                        NewRow["Value"] = EachRow["Default"].ToString();
                        UseTable.Rows.Add(NewRow);
                    }
                }

                //  Create POS volume interval configuration table and  add four columns to _dstConfiguration
                strTableName = "POSVOLUMEINTERVAL";
                UseTable = new System.Data.DataTable(strTableName);
                UseTable.Columns.Add("MasterGroup", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Group", System.Type.GetType("System.String"));
                UseTable.Columns.Add("ID", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Value", System.Type.GetType("System.String"));
                _dstConfiguration.Tables.Add(UseTable);
                drwFields = clsVariables._clsFields.Fields.Tables["Field"].Select("ConfigurationType = 'POSVOLUMEINTERVAL'");

                // Same 16 × 3 layout as POSCASHINTERVAL, looked up by the POS volume number
                // instead of the cash number.
                for (intParentRowWalk = 1; intParentRowWalk <= 16; intParentRowWalk++)
                {
                    for (intRowWalk = 1; intRowWalk <= 3; intRowWalk++)
                    {
                        foreach (System.Data.DataRow EachRow in drwFields)
                        {
                            NewRow = UseTable.NewRow();
                            NewRow["MasterGroup"] = intParentRowWalk;
                            NewRow["Group"] = intRowWalk;
                            NewRow["ID"] = EachRow["ID"].ToString();
                            NewRow["Value"] = EachRow["Default"].ToString();
                            UseTable.Rows.Add(NewRow);
                        }
                    }
                }

                //  Create POS misc configuration table and  add three columns to _dstConfiguration
                strTableName = "POSMISC";
                UseTable = new System.Data.DataTable(strTableName);
                UseTable.Columns.Add("Group", System.Type.GetType("System.String"));
                UseTable.Columns.Add("ID", System.Type.GetType("System.String"));
                UseTable.Columns.Add("Value", System.Type.GetType("System.String"));
                _dstConfiguration.Tables.Add(UseTable);
                drwFields = clsVariables._clsFields.Fields.Tables["Field"].Select("ConfigurationType = 'POSMISC'");
                // POSMISC is the last single-level table, with groups 1 to 16 selected by the POS
                // misc number.
                for (intParentRowWalk = 1; intParentRowWalk <= 16; intParentRowWalk++)
                {
                    foreach (System.Data.DataRow EachRow in drwFields)
                    {
                        NewRow = UseTable.NewRow();
                        NewRow["Group"] = intParentRowWalk;
                        NewRow["ID"] = EachRow["ID"].ToString();
                        NewRow["Value"] = EachRow["Default"].ToString();
                        UseTable.Rows.Add(NewRow);
                    }
                }

                // Reached only when every table was built. The configuration is then marked
                // unchanged and new, and _strFQN is emptied.
                _blnDirty = false;
                _blnNew = true;
                _strFQN = "";
            }
            catch (Exception e)
            {
                // Any failure is logged rather than rethrown, so callers get no signal that the
                // dataset may be incomplete.
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: InitializeConfiguration");
            }
        }

        /// <summary>
        /// Copies values from _dstConfiguration into a form's controls, recursing into containers
        /// whose names start with "gbx" or "pnl". Part 0 of a control's Tag is the field ID and
        /// part 2 is the table name; the row is chosen by ID plus the group numbers currently
        /// selected for that table. Controls are handled in collection order. Each recursive call
        /// has its own catch, so an exception ends only the walk of the current collection and the
        /// caller moves on to its next control.
        /// </summary>
        public void PopulateFieldData(System.Windows.Forms.Control.ControlCollection ccnWalk)
        {
            int intRowWalk = 0;
            int intFieldID = 0;
            string strIndexWalk = "";
            string strFields = "";
            System.Data.DataRow[] drwFields = null;

            try
            {
                _log.Debug("START: PopulateFieldData");
                foreach (System.Windows.Forms.Control ctlWalk in ccnWalk)
                {
                    // Containers are recognised by name prefix, not by type; a container named
                    // otherwise is treated as a field and its children are not visited. The single
                    // | evaluates both tests but gives the same result as ||.
                    if (ctlWalk.Name.StartsWith("gbx") == true | ctlWalk.Name.StartsWith("pnl") == true)
                    {
                        PopulateFieldData(ctlWalk.Controls);
                    }
                    else
                    {
                        // Untagged TextBoxes are cleared; untagged controls of any other type are
                        // left as they are.
                        if (ctlWalk.Tag == null)
                        {
                            if (ctlWalk.GetType().Name == "TextBox")
                            {
                                ctlWalk.Text = "";
                            }
                        }
                        else
                        {
                            //  Load strFields with fields from table matching selected PV and table name in Tag and
                            //  search for field by ID or ID with group
                            strFields = ctlWalk.Tag.ToString();
                            // Part 2 of the Tag picks the table. A Tag with fewer than three parts
                            // throws here and stops the walk of this collection.
                            switch ((strFields.Split('|')[2]))
                            {
                                case "GENERAL":
                                    {
                                        // GENERAL has no groups, so the field ID alone selects the
                                        // row.
                                        drwFields = _dstConfiguration.Tables["GENERAL"].Select("ID = '" + strFields.Split('|')[0] + "'");
                                        break;
                                    }

                                case "PRODUCT":
                                    {
                                        // Group is compared as a quoted string because every
                                        // column is a string; with product 3 the filter becomes ID
                                        // = '<id>' AND Group = '3'.
                                        drwFields = _dstConfiguration.Tables["PRODUCT"].Select("ID = '" + strFields.Split('|')[0] + "'" + " AND Group = '" + _intProductNumber.ToString() + "'");
                                        break;
                                    }

                                case "CALIBRATION":
                                    {
                                        // CALIBRATION rows follow the selected product number,
                                        // like PRODUCT.
                                        drwFields = _dstConfiguration.Tables["CALIBRATION"].Select("ID = '" + strFields.Split('|')[0] + "'" + " AND Group = '" + _intProductNumber.ToString() + "'");
                                        break;
                                    }

                                case "LINEARIZATIONPOINT":
                                    {
                                        // Two keys are used here: the linearization point number
                                        // picks Group, and the product number picks MasterGroup.
                                        drwFields = _dstConfiguration.Tables["LINEARIZATIONPOINT"].Select("ID = '" + strFields.Split('|')[0] + "'" + " AND Group = '" + _intLinearizationPointNumber.ToString() + "'" + " AND MasterGroup = '" + _intProductNumber.ToString() + "'");
                                        break;
                                    }

                                case "POS":
                                    {
                                        // POS, like GENERAL, is matched on ID only.
                                        drwFields = _dstConfiguration.Tables["POS"].Select("ID = '" + strFields.Split('|')[0] + "'");
                                        break;
                                    }

                                case "POSPRODUCT":
                                    {
                                        // POSPRODUCT rows are chosen by the selected POS product
                                        // number, which can range over the table's 100 groups.
                                        drwFields = _dstConfiguration.Tables["POSPRODUCT"].Select("ID = '" + strFields.Split('|')[0] + "'" + " AND Group = '" + _intPOSProductNumber.ToString() + "'");
                                        break;
                                    }

                                case "POSCASH":
                                    {
                                        // POSCASH rows follow the selected POS cash number.
                                        drwFields = _dstConfiguration.Tables["POSCASH"].Select("ID = '" + strFields.Split('|')[0] + "'" + " AND Group = '" + _intPOSCashNumber.ToString() + "'");
                                        break;
                                    }

                                case "POSCASHINTERVAL":
                                    {
                                        // For interval tables, the row inside the MasterGroup
                                        // comes from the last character of the control's name, not
                                        // from the Tag.
                                        strIndexWalk = ctlWalk.Name;
                                        intRowWalk = Convert.ToInt32(strIndexWalk.Substring(strIndexWalk.Length - 1, 1));
                                        // The digit is shifted by one because the table's groups
                                        // start at 1: a name ending in "0" reads Group '1', one
                                        // ending in "2" reads Group '3'. A name whose last
                                        // character is not a digit makes Convert.ToInt32 throw.
                                        drwFields = _dstConfiguration.Tables["POSCASHINTERVAL"].Select("ID = '" + strFields.Split('|')[0] + "'" + " AND Group = '" + Convert.ToString(intRowWalk + 1) + "'" + " AND MasterGroup = '" + _intPOSCashNumber.ToString() + "'");
                                        break;
                                    }

                                case "POSTAX":
                                    {
                                        // POSTAX rows follow the selected POS tax number.
                                        drwFields = _dstConfiguration.Tables["POSTAX"].Select("ID = '" + strFields.Split('|')[0] + "'" + " AND Group = '" + _intPOSTaxNumber.ToString() + "'");
                                        break;
                                    }

                                case "POSTAXID":
                                    {
                                        strIndexWalk = ctlWalk.Name;
                                        // A name ending in "0" through "9" is looked up as Group
                                        // 'A' through 'J', matching the letter form of the rows.
                                        // Only the last character is read, so a tenth control
                                        // would need a name ending in "9".
                                        intRowWalk = Convert.ToInt32(strIndexWalk.Substring(strIndexWalk.Length - 1, 1));
                                        // MasterGroup follows the selected POS tax number, and the
                                        // letter is computed from the same name digit.
                                        drwFields = _dstConfiguration.Tables["POSTAXID"].Select("ID = '" + strFields.Split('|')[0] + "'" + " AND Group = '" + Convert.ToChar(65 + intRowWalk).ToString() + "'" + " AND MasterGroup = '" + _intPOSTaxNumber.ToString() + "'");
                                        break;
                                    }

                                case "POSVOLUME":
                                    {
                                        // POSVOLUME rows follow the selected POS volume number.
                                        drwFields = _dstConfiguration.Tables["POSVOLUME"].Select("ID = '" + strFields.Split('|')[0] + "'" + " AND Group = '" + _intPOSVolumeNumber.ToString() + "'");
                                        break;
                                    }

                                case "POSVOLUMEINTERVAL":
                                    {
                                        strIndexWalk = ctlWalk.Name;
                                        intRowWalk = Convert.ToInt32(strIndexWalk.Substring(strIndexWalk.Length - 1, 1));
                                        // Same digit-plus-one rule as POSCASHINTERVAL, with
                                        // MasterGroup taken from the POS volume number.
                                        drwFields = _dstConfiguration.Tables["POSVOLUMEINTERVAL"].Select("ID = '" + strFields.Split('|')[0] + "'" + " AND Group = '" + Convert.ToString(intRowWalk + 1) + "'" + " AND MasterGroup = '" + _intPOSVolumeNumber.ToString() + "'");
                                        break;
                                    }

                                case "POSMISC":
                                    {
                                        // POSMISC rows follow the selected POS misc number.
                                        drwFields = _dstConfiguration.Tables["POSMISC"].Select("ID = '" + strFields.Split('|')[0] + "'" + " AND Group = '" + _intPOSMiscNumber.ToString() + "'");
                                        break;
                                    }

                                // NONE marks controls with no stored value. TextBoxes are cleared,
                                // and C1Combos get the default index for the field ID, which part
                                // 0 of the Tag must hold as a number. Other control types are
                                // untouched.
                                case "NONE":
                                    {
                                        switch (ctlWalk.GetType().Name)
                                        {
                                            case "TextBox":
                                                {
                                                    ctlWalk.Text = "";
                                                    break;
                                                }

                                            case "C1Combo":
                                                {
                                                    C1Combo cmbField = (C1Combo)ctlWalk;
                                                    cmbField.SelectedIndex = SystemFrameworkCS.clsVariablesCS._clsLCRComm.GetComboBoxFieldDefault((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32((strFields.Split('|')[0])));
                                                    break;
                                                }
                                        }

                                        // continue skips the shared display code below, since this
                                        // case never sets drwFields.
                                        continue;
                                    }
                            }

                            // When no row matches, the control keeps whatever it was already
                            // showing.
                            if (drwFields.Length > 0)
                            {
                                // Dispatch uses the exact runtime type name, so a subclass of
                                // TextBox or C1Combo matches neither case.
                                switch (ctlWalk.GetType().Name)
                                {
                                    case "TextBox":
                                        {
                                            ctlWalk.Text = drwFields[0]["Value"].ToString();
                                            break;
                                        }

                                    case "C1Combo":
                                        {
                                            //  Handle individual drop downs based on what field they are representing
                                            //  1) Product 2) POS Cash 3) POS Misc 4) POS Tax 5) POS Volume
                                            //  6) Linearization Point
                                            C1Combo cmbField = (C1Combo)ctlWalk;

                                            // Every combo is first set to its field's default
                                            // index, so the branches below only need to override
                                            // it.
                                            cmbField.SelectedIndex = SystemFrameworkCS.clsVariablesCS._clsLCRComm.GetComboBoxFieldDefault((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32((strFields.Split('|')[0])));

                                            // An empty stored value means nothing was assigned to
                                            // this field, such as a DBNull default copied by
                                            // InitializeConfiguration.
                                            if (drwFields[0]["Value"].ToString() == "")
                                            {
                                                //  If it is a new form then just try using the zero (1, Non Defined, etc..) item of the drop down
                                                if (IsNew == true)
                                                {
                                                    // On a new configuration, the default index set
                                                    // above stays in place.
                                                    continue;
                                                }

                                                //  If not and no value is assigned then default to 1 for the number selectors
                                                //  and leave the rest as they are.
                                                switch ((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32(strFields.Split('|')[0]))
                                                {
                                                    // Each of the seven number selectors falls back to 1
                                                    // in three places: the control text, the dataset row
                                                    // and the matching property. Writing back to the row
                                                    // means the field no longer reads as empty on the
                                                    // next pass.
                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_LINPT0_PRODUCT_NUMBER:
                                                        {
                                                            ctlWalk.Text = "1";
                                                            drwFields[0]["Value"] = "1";
                                                            // The property is set during the walk, before the
                                                            // remaining controls in this collection are read.
                                                            ProductNumber = 1;
                                                            break;
                                                        }

                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PRODUCT0_POS_CASH_NUM:
                                                        {
                                                            ctlWalk.Text = "1";
                                                            drwFields[0]["Value"] = "1";
                                                            POSCashNumber = 1;
                                                            break;
                                                        }

                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PRODUCT0_POS_MISC_NUM:
                                                        {
                                                            ctlWalk.Text = "1";
                                                            drwFields[0]["Value"] = "1";
                                                            POSMiscNumber = 1;
                                                            break;
                                                        }

                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PRODUCT0_POS_TAX_NUM:
                                                        {
                                                            ctlWalk.Text = "1";
                                                            drwFields[0]["Value"] = "1";
                                                            POSTaxNumber = 1;
                                                            break;
                                                        }

                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PRODUCT0_POS_VOLUME_NUM:
                                                        {
                                                            ctlWalk.Text = "1";
                                                            drwFields[0]["Value"] = "1";
                                                            POSVolumeNumber = 1;
                                                            break;
                                                        }

                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_POS_PRODUCT_POSPRODNUM:
                                                        {
                                                            ctlWalk.Text = "1";
                                                            drwFields[0]["Value"] = "1";
                                                            POSProductNumber = 1;
                                                            break;
                                                        }

                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_LINPT1_NUMBER:
                                                        {
                                                            ctlWalk.Text = "1";
                                                            drwFields[0]["Value"] = "1";
                                                            LinearizationPointNumber = 1;
                                                            break;
                                                        }

                                                    default:
                                                        {
                                                            // Any other combo with an empty value keeps its
                                                            // default index.
                                                            continue;
                                                        }
                                                }
                                            }
                                            else
                                            {
                                                // A stored value is present. For the number
                                                // selectors it is parsed as an integer, put into the
                                                // matching property and shown as the control's text.
                                                // A non-numeric value throws and ends the walk of
                                                // this collection.
                                                switch ((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32((strFields.Split('|')[0])))
                                                {
                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_LINPT0_PRODUCT_NUMBER:
                                                        {
                                                            // The parsed number is assigned before the text, so
                                                            // the control shows the number's canonical form;
                                                            // "03" is displayed as "3".
                                                            ProductNumber = Convert.ToInt32(drwFields[0]["Value"].ToString());
                                                            ctlWalk.Text = ProductNumber.ToString();
                                                            break;
                                                        }

                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PRODUCT0_POS_CASH_NUM:
                                                        {
                                                            POSCashNumber = Convert.ToInt32(drwFields[0]["Value"].ToString());
                                                            ctlWalk.Text = POSCashNumber.ToString();
                                                            break;
                                                        }

                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PRODUCT0_POS_MISC_NUM:
                                                        {
                                                            POSMiscNumber = Convert.ToInt32(drwFields[0]["Value"].ToString());
                                                            ctlWalk.Text = POSMiscNumber.ToString();
                                                            break;
                                                        }

                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_POS_PRODUCT_POSPRODNUM:
                                                        {
                                                            POSProductNumber = Convert.ToInt32(drwFields[0]["Value"].ToString());
                                                            ctlWalk.Text = POSProductNumber.ToString();
                                                            break;
                                                        }

                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PRODUCT0_POS_TAX_NUM:
                                                        {
                                                            POSTaxNumber = Convert.ToInt32(drwFields[0]["Value"].ToString());
                                                            ctlWalk.Text = POSTaxNumber.ToString();
                                                            break;
                                                        }

                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_PRODUCT0_POS_VOLUME_NUM:
                                                        {
                                                            POSVolumeNumber = Convert.ToInt32(drwFields[0]["Value"].ToString());
                                                            ctlWalk.Text = POSVolumeNumber.ToString();
                                                            break;
                                                        }

                                                    case LCRComm.clsLCPAPI.LCR_FIELDS.LCR_FIELD_LINPT1_NUMBER:
                                                        {
                                                            LinearizationPointNumber = Convert.ToInt32(drwFields[0]["Value"].ToString());
                                                            ctlWalk.Text = LinearizationPointNumber.ToString();
                                                            break;
                                                        }

                                                    default:
                                                        {
                                                            // Other combos store a list index. The default is
                                                            // applied again, and the stored index replaces it
                                                            // only when it is below ListCount. A value of 3 with
                                                            // five items selects index 3, while 7 leaves the
                                                            // default.
                                                            cmbField.SelectedIndex = SystemFrameworkCS.clsVariablesCS._clsLCRComm.GetComboBoxFieldDefault((LCRComm.clsLCPAPI.LCR_FIELDS)Convert.ToInt32((strFields.Split('|')[0])));

                                                            //  If the value is a valid entry for the drop down then
                                                            //  put it in the display otherwise don't.
                                                            if (drwFields[0]["Value"].ToString() != "")
                                                            {
                                                                // This parse throws on non-numeric text, which ends
                                                                // the walk of the current collection.
                                                                intFieldID = Convert.ToInt32(drwFields[0]["Value"].ToString());
                                                                if (intFieldID < cmbField.ListCount)
                                                                {
                                                                    cmbField.SelectedIndex = intFieldID;
                                                                }
                                                            }

                                                            break;
                                                        }
                                                }
                                            }

                                            break;
                                        }
                                }
                            }
                        }
                    }
                }
            }
            catch (Exception e)
            {
                // The error is logged and the rest of this collection is skipped; an enclosing
                // call still continues with its own remaining controls.
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: PopulateFieldData");
            }
        }
        /// <summary>
        /// Prepares a form's controls for editing, using the same gbx/pnl recursion as
        /// PopulateFieldData. A tagged control gets Courier New 8.25 and one Leave handler when its
        /// table is NONE or its field ID exists in the named table. Controls whose ID is missing
        /// from that table are skipped entirely. Only TextBox, C1Combo, C1DateEdit and
        /// DateTimePicker get the handler, matched by exact type name. Errors are logged and stop
        /// only the current collection.
        /// </summary>
        public void FieldEventSetup(System.Windows.Forms.Control.ControlCollection ccnWalk)
        {
            string strFields = "";
            System.Data.DataRow[] drwFields = null;
            // One font instance is created per call and shared by every control styled in that
            // call; each recursive level creates its own.
            System.Drawing.Font ufnt = new System.Drawing.Font("Courier New", 8.25f);

            try
            {
                _log.Debug("START: FieldEventSetup");
                foreach (System.Windows.Forms.Control ctlWalk in ccnWalk)
                {
                    // Container controls are recursed into rather than styled, so group boxes and
                    // panels keep their own font.
                    if (ctlWalk.Name.StartsWith("gbx") == true | ctlWalk.Name.StartsWith("pnl") == true)
                    {
                        FieldEventSetup(ctlWalk.Controls);
                    }
                    else
                    {
                        // Untagged controls are left completely alone here, unlike
                        // PopulateFieldData, which clears untagged TextBoxes.
                        if (ctlWalk.Tag != null)
                        {
                            //  Only configure the fields that exist in the table
                            strFields = ctlWalk.Tag.ToString();
                            // NONE controls have no table to check, so they always go on to be
                            // styled.
                            if (strFields.Split('|')[2] != "NONE")
                            {
                                // The existence check matches ID only and ignores Group and
                                // MasterGroup, so any copy of the definition counts. A table name
                                // missing from the dataset makes Tables return null, and the
                                // Select call then throws.
                                drwFields = _dstConfiguration.Tables[strFields.Split('|')[2]].Select("ID = '" + strFields.Split('|')[0] + "'");
                                if (drwFields.Length <= 0)
                                {
                                    continue;
                                }
                            }

                            // The font is set before the type switch, so tagged controls of other
                            // types still get the font, just no handler.
                            ctlWalk.Font = ufnt;
                            switch (ctlWalk.GetType().Name)
                            {
                                case "TextBox":
                                    {
                                        // Removing before adding keeps exactly one subscription
                                        // even when the walk runs more than once over the same
                                        // controls; removing a handler that is not attached has no
                                        // effect.
                                        ctlWalk.Leave -= new System.EventHandler(ctlWalk_Leave);
                                        ctlWalk.Leave += new System.EventHandler(ctlWalk_Leave);
                                        break;
                                    }

                                case "C1Combo":
                                    {
                                        // C1Combo uses the same single-subscription step, then
                                        // gets a column width three pixels narrower than the
                                        // control, the shared font in its editor, and
                                        // KeepForeColor set.
                                        ctlWalk.Leave -= new System.EventHandler(ctlWalk_Leave);
                                        ctlWalk.Leave += new System.EventHandler(ctlWalk_Leave);
                                        ((C1.Win.C1List.C1Combo)ctlWalk).ColumnWidth = ctlWalk.Width - 3;
                                        ((C1.Win.C1List.C1Combo)ctlWalk).EditorFont = ufnt;
                                        ((C1.Win.C1List.C1Combo)ctlWalk).KeepForeColor = true;
                                        break;
                                    }

                                case "C1DateEdit":
                                    {
                                        // C1DateEdit controls get the same single Leave
                                        // subscription and nothing else.
                                        ctlWalk.Leave -= new System.EventHandler(ctlWalk_Leave);
                                        ctlWalk.Leave += new System.EventHandler(ctlWalk_Leave);
                                        break;
                                    }

                                case "DateTimePicker":
                                    {
                                        // DateTimePicker controls get the same single Leave
                                        // subscription and nothing else.
                                        ctlWalk.Leave -= new System.EventHandler(ctlWalk_Leave);
                                        ctlWalk.Leave += new System.EventHandler(ctlWalk_Leave);
                                        break;
                                    }
                            }
                        }
                    }
                }
            }
            catch (Exception e)
            {
                // Errors are logged and the rest of this collection is skipped; controls in outer
                // collections are still processed.
                _log.ErrorException(e.Message, e);
            }
            finally
            {
                _log.Debug("END: FieldEventSetup");
            }
        }
    }
}
