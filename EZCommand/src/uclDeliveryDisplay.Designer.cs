#region using

using System;
using System.Data;
using System.Windows.Forms;
using NLog;
using C1.Win.C1List;
using SystemFrameworkCS;

#endregion

namespace EZCommand
{
    public partial class uclDeliveryDisplay : UserControl, ifcUserControl
    {
        #region Private Constants
        #endregion

        #region Public Events

        public event dlgStatus UpdateStatus;

        public event dlgCommunicationFailed CommunicationFailed;

        public event dlgClear ConfigurationClear;

        public event dlgSave ConfigurationSave;

        #endregion

        #region Public Properties
        public bool IsDirty
        {
            get { return _blnDirty; }
        }
        #endregion

        #region Private Enums
        private enum DELIVERY_CONFIGURATION_ROWS
        {
            DC_BIG,
            DC_MEDIUM,
            DC_SMALL
        }
        #endregion

        #region Private Members
        private bool _blnDirty = false;
        private bool _blnVisited = false;
        private DataSet _dstDelivery = null;
        private string _strConfigurationPath = "";
        private Logger _log = LogManager.GetCurrentClassLogger();
        #endregion

        #region Public Methods
        public uclDeliveryDisplay()
        {
            try
            {
                _log.Debug("START: uclDeliveryDisplay");
                InitializeComponent();
                InitializeForm();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: uclDeliveryDisplay");
            }
        }

        ~uclDeliveryDisplay()
        {
            DragDropShutdown();
        }

        public void Dispose()
        {
            base.Dispose();
        }

        private void lblSplitSmall_DragDrop(object sender, System.Windows.Forms.DragEventArgs e)
        {
            TreeNode objTreeNode = null;

            try
            {
                _log.Debug("START: lblSplitSmall_DragDrop");

                if (e.Data.GetDataPresent(typeof(TreeNode)))
                {
                    objTreeNode = (TreeNode)e.Data.GetData(typeof(TreeNode));
                    lblSplitSmall.Tag = objTreeNode.Tag;
                    lblSplitSmall.Text = objTreeNode.Text;
                    _dstDelivery.Tables["ConfigurationDelivery"].Rows[2]["ID"] = lblSplitSmall.Tag;
                    _blnDirty = true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblSplitSmall_DragDrop");
            }
        }

        private void lblSplitMedium_DragDrop(object sender, System.Windows.Forms.DragEventArgs e)
        {
            TreeNode objTreeNode = null;

            try
            {
                _log.Debug("START: lblSplitMedium_DragDrop");

                if (e.Data.GetDataPresent(typeof(TreeNode)))
                {
                    objTreeNode = (TreeNode)e.Data.GetData(typeof(TreeNode));
                    lblSplitMedium.Tag = objTreeNode.Tag;
                    lblSplitMedium.Text = objTreeNode.Text;
                    _dstDelivery.Tables["ConfigurationDelivery"].Rows[1]["ID"] = lblSplitMedium.Tag;
                    _blnDirty = true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblSplitMedium_DragDrop");
            }
        }

        private void lblSplitBig_DragDrop(object sender, System.Windows.Forms.DragEventArgs e)
        {
            TreeNode objTreeNode = null;

            try
            {
                _log.Debug("START: lblSplitBig_DragDrop");

                if (e.Data.GetDataPresent(typeof(TreeNode)))
                {
                    objTreeNode = (TreeNode)e.Data.GetData(typeof(TreeNode));
                    lblSplitBig.Tag = objTreeNode.Tag;
                    lblSplitBig.Text = objTreeNode.Text;
                    _dstDelivery.Tables["ConfigurationDelivery"].Rows[0]["ID"] = lblSplitBig.Tag;
                    _blnDirty = true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblSplitBig_DragDrop");
            }
        }

        private void lblDeliveryDetail9_DragDrop(object sender, System.Windows.Forms.DragEventArgs e)
        {
            TreeNode objTreeNode = null;

            try
            {
                _log.Debug("START: lblDeliveryDetail9_DragDrop");

                if (e.Data.GetDataPresent(typeof(TreeNode)))
                {
                    objTreeNode = (TreeNode)e.Data.GetData(typeof(TreeNode));
                    lblDeliveryDetail9.Tag = objTreeNode.Tag;
                    lblDeliveryDetail9.Text = objTreeNode.Text;
                    _dstDelivery.Tables["ConfigurationDelivery"].Rows[8]["ID"] = lblDeliveryDetail9.Tag;
                    _blnDirty = true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail9_DragDrop");
            }
        }

        private void lblDeliveryDetail8_DragDrop(object sender, System.Windows.Forms.DragEventArgs e)
        {
            TreeNode objTreeNode = null;

            try
            {
                _log.Debug("START: lblDeliveryDetail8_DragDrop");

                if (e.Data.GetDataPresent(typeof(TreeNode)))
                {
                    objTreeNode = (TreeNode)e.Data.GetData(typeof(TreeNode));
                    lblDeliveryDetail8.Tag = objTreeNode.Tag;
                    lblDeliveryDetail8.Text = objTreeNode.Text;
                    _dstDelivery.Tables["ConfigurationDelivery"].Rows[7]["ID"] = lblDeliveryDetail8.Tag;
                    _blnDirty = true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail8_DragDrop");
            }
        }

        private void lblDeliveryDetail7_DragDrop(object sender, System.Windows.Forms.DragEventArgs e)
        {
            TreeNode objTreeNode = null;

            try
            {
                _log.Debug("START: lblDeliveryDetail7_DragDrop");

                if (e.Data.GetDataPresent(typeof(TreeNode)))
                {
                    objTreeNode = (TreeNode)e.Data.GetData(typeof(TreeNode));
                    lblDeliveryDetail7.Tag = objTreeNode.Tag;
                    lblDeliveryDetail7.Text = objTreeNode.Text;
                    _dstDelivery.Tables["ConfigurationDelivery"].Rows[6]["ID"] = lblDeliveryDetail7.Tag;
                    _blnDirty = true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail7_DragDrop");
            }
        }

        private void lblDeliveryDetail6_DragDrop(object sender, System.Windows.Forms.DragEventArgs e)
        {
            TreeNode objTreeNode = null;

            try
            {
                _log.Debug("START: lblDeliveryDetail6_DragDrop");

                if (e.Data.GetDataPresent(typeof(TreeNode)))
                {
                    objTreeNode = (TreeNode)e.Data.GetData(typeof(TreeNode));
                    lblDeliveryDetail6.Tag = objTreeNode.Tag;
                    lblDeliveryDetail6.Text = objTreeNode.Text;
                    _dstDelivery.Tables["ConfigurationDelivery"].Rows[5]["ID"] = lblDeliveryDetail6.Tag;
                    _blnDirty = true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail6_DragDrop");
            }
        }

        private void lblDeliveryDetail5_DragDrop(object sender, System.Windows.Forms.DragEventArgs e)
        {
            TreeNode objTreeNode = null;

            try
            {
                _log.Debug("START: lblDeliveryDetail5_DragDrop");

                if (e.Data.GetDataPresent(typeof(TreeNode)))
                {
                    objTreeNode = (TreeNode)e.Data.GetData(typeof(TreeNode));
                    lblDeliveryDetail5.Tag = objTreeNode.Tag;
                    lblDeliveryDetail5.Text = objTreeNode.Text;
                    _dstDelivery.Tables["ConfigurationDelivery"].Rows[4]["ID"] = lblDeliveryDetail5.Tag;
                    _blnDirty = true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail5_DragDrop");
            }
        }

        private void lblDeliveryDetail4_DragDrop(object sender, System.Windows.Forms.DragEventArgs e)
        {
            TreeNode objTreeNode = null;

            try
            {
                _log.Debug("START: lblDeliveryDetail4_DragDrop");

                if (e.Data.GetDataPresent(typeof(TreeNode)))
                {
                    objTreeNode = (TreeNode)e.Data.GetData(typeof(TreeNode));
                    lblDeliveryDetail4.Tag = objTreeNode.Tag;
                    lblDeliveryDetail4.Text = objTreeNode.Text;
                    _dstDelivery.Tables["ConfigurationDelivery"].Rows[3]["ID"] = lblDeliveryDetail4.Tag;
                    _blnDirty = true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail4_DragDrop");
            }
        }

        private void lblDeliveryDetail3_DragDrop(object sender, System.Windows.Forms.DragEventArgs e)
        {
            TreeNode objTreeNode = null;

            try
            {
                _log.Debug("START: lblDeliveryDetail3_DragDrop");

                if (e.Data.GetDataPresent(typeof(TreeNode)))
                {
                    objTreeNode = (TreeNode)e.Data.GetData(typeof(TreeNode));
                    lblDeliveryDetail3.Tag = objTreeNode.Tag;
                    lblDeliveryDetail3.Text = objTreeNode.Text;
                    _dstDelivery.Tables["ConfigurationDelivery"].Rows[2]["ID"] = lblDeliveryDetail3.Tag;
                    _blnDirty = true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail3_DragDrop");
            }
        }

        private void lblDeliveryDetail2_DragDrop(object sender, System.Windows.Forms.DragEventArgs e)
        {
            TreeNode objTreeNode = null;

            try
            {
                _log.Debug("START: lblDeliveryDetail2_DragDrop");

                if (e.Data.GetDataPresent(typeof(TreeNode)))
                {
                    objTreeNode = (TreeNode)e.Data.GetData(typeof(TreeNode));
                    lblDeliveryDetail2.Tag = objTreeNode.Tag;
                    lblDeliveryDetail2.Text = objTreeNode.Text;
                    _dstDelivery.Tables["ConfigurationDelivery"].Rows[1]["ID"] = lblDeliveryDetail2.Tag;
                    _blnDirty = true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail2_DragDrop");
            }
        }

        private void lblDeliveryDetail1_DragDrop(object sender, System.Windows.Forms.DragEventArgs e)
        {
            TreeNode objTreeNode = null;

            try
            {
                _log.Debug("START: lblDeliveryDetail1_DragDrop");

                if (e.Data.GetDataPresent(typeof(TreeNode)))
                {
                    objTreeNode = (TreeNode)e.Data.GetData(typeof(TreeNode));
                    lblDeliveryDetail1.Tag = objTreeNode.Tag;
                    lblDeliveryDetail1.Text = objTreeNode.Text;
                    _dstDelivery.Tables["ConfigurationDelivery"].Rows[0]["ID"] = lblDeliveryDetail1.Tag;
                    _blnDirty = true;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail1_DragDrop");
            }
        }

        private void lblDeliveryDetail9_DragEnter(object sender, System.Windows.Forms.DragEventArgs e)
        {
            try
            {
                _log.Debug("START: lblDeliveryDetail9_DragEnter");
                e.Effect = DragDropEffects.Copy;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail9_DragEnter");
            }
        }

        private void lblDeliveryDetail8_DragEnter(object sender, System.Windows.Forms.DragEventArgs e)
        {
            try
            {
                _log.Debug("START: lblDeliveryDetail8_DragEnter");
                e.Effect = DragDropEffects.Copy;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail8_DragEnter");
            }
        }

        private void lblDeliveryDetail7_DragEnter(object sender, System.Windows.Forms.DragEventArgs e)
        {
            try
            {
                _log.Debug("START: lblDeliveryDetail7_DragEnter");
                e.Effect = DragDropEffects.Copy;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail7_DragEnter");
            }
        }

        private void lblDeliveryDetail6_DragEnter(object sender, System.Windows.Forms.DragEventArgs e)
        {
            try
            {
                _log.Debug("START: lblDeliveryDetail6_DragEnter");
                e.Effect = DragDropEffects.Copy;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail6_DragEnter");
            }
        }

        private void lblDeliveryDetail5_DragEnter(object sender, System.Windows.Forms.DragEventArgs e)
        {
            try
            {
                _log.Debug("START: lblDeliveryDetail5_DragEnter");
                e.Effect = DragDropEffects.Copy;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail5_DragEnter");
            }
        }

        private void lblDeliveryDetail4_DragEnter(object sender, System.Windows.Forms.DragEventArgs e)
        {
            try
            {
                _log.Debug("START: lblDeliveryDetail4_DragEnter");
                e.Effect = DragDropEffects.Copy;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail4_DragEnter");
            }
        }

        private void lblDeliveryDetail3_DragEnter(object sender, System.Windows.Forms.DragEventArgs e)
        {
            try
            {
                _log.Debug("START: lblDeliveryDetail3_DragEnter");
                e.Effect = DragDropEffects.Copy;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail3_DragEnter");
            }
        }

        private void lblDeliveryDetail2_DragEnter(object sender, System.Windows.Forms.DragEventArgs e)
        {
            try
            {
                _log.Debug("START: lblDeliveryDetail2_DragEnter");
                e.Effect = DragDropEffects.Copy;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail2_DragEnter");
            }
        }

        private void lblDeliveryDetail1_DragEnter(object sender, System.Windows.Forms.DragEventArgs e)
        {
            try
            {
                _log.Debug("START: lblDeliveryDetail1_DragEnter");
                e.Effect = DragDropEffects.Copy;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblDeliveryDetail1_DragEnter");
            }
        }

        private void lblSplitSmall_DragEnter(object sender, System.Windows.Forms.DragEventArgs e)
        {
            try
            {
                _log.Debug("START: lblSplitSmall_DragEnter");
                e.Effect = DragDropEffects.Copy;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblSplitSmall_DragEnter");
            }
        }

        private void lblSplitMedium_DragEnter(object sender, System.Windows.Forms.DragEventArgs e)
        {
            try
            {
                _log.Debug("START: lblSplitMedium_DragEnter");
                e.Effect = DragDropEffects.Copy;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblSplitMedium_DragEnter");
            }
        }

        private void lblSplitBig_DragEnter(object sender, System.Windows.Forms.DragEventArgs e)
        {
            try
            {
                _log.Debug("START: lblSplitBig_DragEnter");
                e.Effect = DragDropEffects.Copy;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: lblSplitBig_DragEnter");
            }
        }

        private void btnBrowseDeliveryLayout_Click(object sender, System.EventArgs e)
        {
            string strFileName = "";

            try
            {
                _log.Debug("START: btnBrowseDeliveryLayout_Click");

                if (_blnDirty == true)
                {
                    switch (MessageBox.Show("Current configuration has been changed.  Would you like to save first?", "EZCommand", MessageBoxButtons.YesNoCancel))
                    {
                        case DialogResult.Yes:
                            btnDeliverySave_Click(sender, e);
                            if (_blnDirty == true)
                            {
                                return;
                            }
                            break;
                        case DialogResult.No:
                            break;
                        case DialogResult.Cancel:
                            return;
                    }
                }

                strFileName = clsFunctions.ShowFileOpenBrowser("EZCommand", _strConfigurationPath, "Ticket|*.xml");

                if (strFileName != "")
                {
                    LoadDeliveryConfiguration(strFileName);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnBrowseDeliveryLayout_Click");
            }
        }

        private void btnDeliverySave_Click(object sender, System.EventArgs e)
        {
            try
            {
                _log.Debug("START: btnDeliverySave_Click");

                if (txtDeliveryCurrentLayout.Text == "None")
                {
                    btnDeliverySaveAs_Click(sender, e);
                }
                else
                {
                    SaveDeliveryConfiguration(txtDeliveryCurrentLayout.Text);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnDeliverySave_Click");
            }
        }

        private void btnDeliverySaveAs_Click(object sender, System.EventArgs e)
        {
            string strFileName = "";

            try
            {
                _log.Debug("START: btnDeliverySaveAs_Click");

                strFileName = clsFunctions.ShowFileSaveBrowser("EZCommand", _strConfigurationPath, "Configuration|*.xml");

                if (strFileName != "")
                {
                    SaveDeliveryConfiguration(strFileName);
                    txtDeliveryCurrentLayout.Text = strFileName;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnDeliverySaveAs_Click");
            }
        }

        private void btnDeliveryCancel_Click(object sender, System.EventArgs e)
        {
            try
            {
                _log.Debug("START: btnDeliveryCancel_Click");

                if (txtDeliveryCurrentLayout.Text == "None")
                {
                    // reset
                    foreach (DataRow row in _dstDelivery.Tables[0].Rows)
                    {
                        row["ID"] = "";
                    }
                    lblSplitSmall.Text = "Drop Here";
                    lblSplitSmall.Tag = "";
                    lblSplitMedium.Text = "Drop Here";
                    lblSplitMedium.Tag = "";
                    lblSplitBig.Text = "Drop Here";
                    lblSplitBig.Tag = "";

                    lblDeliveryDetail1.Text = "Drop Here";
                    lblDeliveryDetail1.Tag = "";
                    lblDeliveryDetail2.Text = "Drop Here";
                    lblDeliveryDetail2.Tag = "";
                    lblDeliveryDetail3.Text = "Drop Here";
                    lblDeliveryDetail3.Tag = "";
                    lblDeliveryDetail4.Text = "Drop Here";
                    lblDeliveryDetail4.Tag = "";
                    lblDeliveryDetail5.Text = "Drop Here";
                    lblDeliveryDetail5.Tag = "";
                    lblDeliveryDetail6.Text = "Drop Here";
                    lblDeliveryDetail6.Tag = "";
                    lblDeliveryDetail7.Text = "Drop Here";
                    lblDeliveryDetail7.Tag = "";
                    lblDeliveryDetail8.Text = "Drop Here";
                    lblDeliveryDetail8.Tag = "";
                    lblDeliveryDetail9.Text = "Drop Here";
                    lblDeliveryDetail9.Tag = "";
                }
                else
                {
                    LoadDeliveryConfiguration(txtDeliveryCurrentLayout.Text);
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnDeliveryCancel_Click");
            }
        }

        private void cboDeliveryTemplate_SelectedIndexChanged(object sender, System.EventArgs e)
        {
            try
            {
                _log.Debug("START: cboDeliveryTemplate_SelectedIndexChanged");

                if (cboDeliveryTemplate.Text != "")
                {
                    pnlDeliverySplit.Visible = true;

                    switch (cboDeliveryTemplate.Text)
                    {
                        case "Split":
                            pnlDeliveryDetail.Visible = false;
                            break;
                        case "Detailed":
                            pnlDeliveryDetail.Visible = true;
                            break;
                    }
                    
                    _dstDelivery.Tables["Template"].Rows[0]["Name"] = cboDeliveryTemplate.Text;
                }
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: cboDeliveryTemplate_SelectedIndexChanged");
            }
        }
        #endregion

        #region Private Methods
        private void InitializeForm()
        {
            DataRow row = null;
            DataTable tblConfigurationDeliveryParameters = null;
            DataTable tblConfigurationDeliveryParameterNames = null;

            try
            {
                _log.Debug("START: InitializeForm");

                // Setup drag drop events
                DragDropSetup();

                pnlDeliverySplit.Visible = false;
                pnlDeliveryDetail.Visible = false;

                _dstDelivery = new DataSet("Delivery");
                tblConfigurationDeliveryParameters = new DataTable("ConfigurationDelivery");
                _dstDelivery.Tables.Add(tblConfigurationDeliveryParameters);
                tblConfigurationDeliveryParameters.Columns.Add("ID", Type.GetType("System.String"));
                for (int intRow = 0; intRow < 9; intRow++)
                {
                    row = tblConfigurationDeliveryParameters.NewRow();
                    tblConfigurationDeliveryParameters.Rows.Add(row);
                    row["ID"] = "";
                }

                tblConfigurationDeliveryParameterNames = new DataTable("Template");
                _dstDelivery.Tables.Add(tblConfigurationDeliveryParameterNames);
                tblConfigurationDeliveryParameterNames.Columns.Add("Name", Type.GetType("System.String"));
                row = tblConfigurationDeliveryParameterNames.NewRow();
                tblConfigurationDeliveryParameterNames.Rows.Add(row);
                row[0] = "";

                txtDeliveryCurrentLayout.Text = "None";
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: InitializeForm");
            }
        }

        public void Activate()
        {
            try
            {
                _log.Debug("START: Activate");
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Activate");
            }
        }

        public void Activate(string strConfigurationPath)
        {
            try
            {
                _log.Debug("START: Activate");

                if (_blnVisited == false )
                {
                    clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
                    LoadFields();
                    _blnVisited = true; 
                }
                _strConfigurationPath = strConfigurationPath;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Activate");
            }
        }

        private void DragDropSetup()
        {
            try
            {
                _log.Debug("START: DragDropSetup");

                // Setup drop events here...
                lblSplitBig.DragEnter += new DragEventHandler(lblSplitBig_DragEnter);
                lblSplitMedium.DragEnter += new DragEventHandler(lblSplitMedium_DragEnter);
                lblSplitSmall.DragEnter += new DragEventHandler(lblSplitSmall_DragEnter);
                lblDeliveryDetail1.DragEnter += new DragEventHandler(lblDeliveryDetail1_DragEnter);
                lblDeliveryDetail2.DragEnter += new DragEventHandler(lblDeliveryDetail2_DragEnter);
                lblDeliveryDetail3.DragEnter += new DragEventHandler(lblDeliveryDetail3_DragEnter);
                lblDeliveryDetail4.DragEnter += new DragEventHandler(lblDeliveryDetail4_DragEnter);
                lblDeliveryDetail5.DragEnter += new DragEventHandler(lblDeliveryDetail5_DragEnter);
                lblDeliveryDetail6.DragEnter += new DragEventHandler(lblDeliveryDetail6_DragEnter);
                lblDeliveryDetail7.DragEnter += new DragEventHandler(lblDeliveryDetail7_DragEnter);
                lblDeliveryDetail8.DragEnter += new DragEventHandler(lblDeliveryDetail8_DragEnter);
                lblDeliveryDetail9.DragEnter += new DragEventHandler(lblDeliveryDetail9_DragEnter);

                lblSplitBig.DragDrop += new DragEventHandler(lblSplitBig_DragDrop);
                lblSplitMedium.DragDrop += new DragEventHandler(lblSplitMedium_DragDrop);
                lblSplitSmall.DragDrop += new DragEventHandler(lblSplitSmall_DragDrop);
                lblDeliveryDetail1.DragDrop += new DragEventHandler(lblDeliveryDetail1_DragDrop);
                lblDeliveryDetail2.DragDrop += new DragEventHandler(lblDeliveryDetail2_DragDrop);
                lblDeliveryDetail3.DragDrop += new DragEventHandler(lblDeliveryDetail3_DragDrop);
                lblDeliveryDetail4.DragDrop += new DragEventHandler(lblDeliveryDetail4_DragDrop);
                lblDeliveryDetail5.DragDrop += new DragEventHandler(lblDeliveryDetail5_DragDrop);
                lblDeliveryDetail6.DragDrop += new DragEventHandler(lblDeliveryDetail6_DragDrop);
                lblDeliveryDetail7.DragDrop += new DragEventHandler(lblDeliveryDetail7_DragDrop);
                lblDeliveryDetail8.DragDrop += new DragEventHandler(lblDeliveryDetail8_DragDrop);
                lblDeliveryDetail9.DragDrop += new DragEventHandler(lblDeliveryDetail9_DragDrop);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: DragDropSetup");
            }
        }

        private void DragDropShutdown()
        {
            try
            {
                _log.Debug("START: DragDropShutdown");

                // Remove drop events here...
                lblSplitBig.DragEnter -= new DragEventHandler(lblSplitBig_DragEnter);
                lblSplitMedium.DragEnter -= new DragEventHandler(lblSplitMedium_DragEnter);
                lblSplitSmall.DragEnter -= new DragEventHandler(lblSplitSmall_DragEnter);
                lblDeliveryDetail1.DragEnter -= new DragEventHandler(lblDeliveryDetail1_DragEnter);
                lblDeliveryDetail2.DragEnter -= new DragEventHandler(lblDeliveryDetail2_DragEnter);
                lblDeliveryDetail3.DragEnter -= new DragEventHandler(lblDeliveryDetail3_DragEnter);
                lblDeliveryDetail4.DragEnter -= new DragEventHandler(lblDeliveryDetail4_DragEnter);
                lblDeliveryDetail5.DragEnter -= new DragEventHandler(lblDeliveryDetail5_DragEnter);
                lblDeliveryDetail6.DragEnter -= new DragEventHandler(lblDeliveryDetail6_DragEnter);
                lblDeliveryDetail7.DragEnter -= new DragEventHandler(lblDeliveryDetail7_DragEnter);
                lblDeliveryDetail8.DragEnter -= new DragEventHandler(lblDeliveryDetail8_DragEnter);
                lblDeliveryDetail9.DragEnter -= new DragEventHandler(lblDeliveryDetail9_DragEnter);

                lblSplitBig.DragDrop -= new DragEventHandler(lblSplitBig_DragDrop);
                lblSplitMedium.DragDrop -= new DragEventHandler(lblSplitMedium_DragDrop);
                lblSplitSmall.DragDrop -= new DragEventHandler(lblSplitSmall_DragDrop);
                lblDeliveryDetail1.DragDrop -= new DragEventHandler(lblDeliveryDetail1_DragDrop);
                lblDeliveryDetail2.DragDrop -= new DragEventHandler(lblDeliveryDetail2_DragDrop);
                lblDeliveryDetail3.DragDrop -= new DragEventHandler(lblDeliveryDetail3_DragDrop);
                lblDeliveryDetail4.DragDrop -= new DragEventHandler(lblDeliveryDetail4_DragDrop);
                lblDeliveryDetail5.DragDrop -= new DragEventHandler(lblDeliveryDetail5_DragDrop);
                lblDeliveryDetail6.DragDrop -= new DragEventHandler(lblDeliveryDetail6_DragDrop);
                lblDeliveryDetail7.DragDrop -= new DragEventHandler(lblDeliveryDetail7_DragDrop);
                lblDeliveryDetail8.DragDrop -= new DragEventHandler(lblDeliveryDetail8_DragDrop);
                lblDeliveryDetail9.DragDrop -= new DragEventHandler(lblDeliveryDetail9_DragDrop);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: DragDropShutdown");
            }
        }

        private void LoadFields()
        {
            try
            {
                _log.Debug("START: LoadFields");

                uclFieldTreeView1.LoadFields( clsVariables._clsFields.Fields, "" ,false);
                 
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: LoadFields");
            }
        }

        private void LoadDeliveryConfiguration(string strFQN)
        {
            Label lblBar = null;
            DataRow[] fields;

            try
            {
                _log.Debug("START: LoadDeliveryConfiguration");
                
                _dstDelivery.Clear();
                _dstDelivery.ReadXml(strFQN);

                cboDeliveryTemplate.Text = _dstDelivery.Tables["Template"].Rows[0]["Name"].ToString();

                if (cboDeliveryTemplate.Text == "Detailed" )
                {
                    lblDeliveryDetail1.Text = "Drop Here";
                    lblDeliveryDetail1.Tag = "";
                    lblDeliveryDetail2.Text = "Drop Here";
                    lblDeliveryDetail2.Tag = "";
                    lblDeliveryDetail3.Text = "Drop Here";
                    lblDeliveryDetail3.Tag = "";
                    lblDeliveryDetail4.Text = "Drop Here";
                    lblDeliveryDetail4.Tag = "";
                    lblDeliveryDetail5.Text = "Drop Here";
                    lblDeliveryDetail5.Tag = "";
                    lblDeliveryDetail6.Text = "Drop Here";
                    lblDeliveryDetail6.Tag = "";
                    lblDeliveryDetail7.Text = "Drop Here";
                    lblDeliveryDetail7.Tag = "";
                    lblDeliveryDetail8.Text = "Drop Here";
                    lblDeliveryDetail8.Tag = "";
                    lblDeliveryDetail9.Text = "Drop Here";
                    lblDeliveryDetail9.Tag = "";
                }
                else
                {
                    lblSplitSmall.Text = "Drop Here";
                    lblSplitSmall.Tag = "";
                    lblSplitMedium.Text = "Drop Here";
                    lblSplitMedium.Tag = "";
                    lblSplitBig.Text = "Drop Here";
                    lblSplitBig.Tag = "";
                }

                if (cboDeliveryTemplate.Text == "Detailed")
                {
                    for (int row = 0; row < 9; row++)
                    {
                        if (_dstDelivery.Tables["ConfigurationDelivery"].Rows[row]["ID"].ToString() != "")
                        {
                            fields = clsVariables._clsFields.Fields.Tables["Field"].Select("ID = '" + _dstDelivery.Tables["ConfigurationDelivery"].Rows[row]["ID"].ToString().Replace("'", "''") + "'");

                            if (fields.Length > 0)
                            {
                                switch (row)
                                {
                                    case 0:
                                        lblBar = lblDeliveryDetail1;
                                        break;
                                    case 1:
                                        lblBar = lblDeliveryDetail2;
                                        break;
                                    case 2:
                                        lblBar = lblDeliveryDetail3;
                                        break;
                                    case 3:
                                        lblBar = lblDeliveryDetail4;
                                        break;
                                    case 4:
                                        lblBar = lblDeliveryDetail5;
                                        break;
                                    case 5:
                                        lblBar = lblDeliveryDetail6;
                                        break;
                                    case 6:
                                        lblBar = lblDeliveryDetail7;
                                        break;
                                    case 7:
                                        lblBar = lblDeliveryDetail8;
                                        break;
                                    case 8:
                                        lblBar = lblDeliveryDetail9;
                                        break;
                                }

                                lblBar.Text = fields[0]["Name"].ToString();
                                lblBar.Tag = _dstDelivery.Tables["ConfigurationDelivery"].Rows[row]["ID"].ToString();
                            }
                        }
                    }
                }
                else
                {
                    for (int row = 0; row < 3; row++)
                    {
                        if (_dstDelivery.Tables["ConfigurationDelivery"].Rows[row]["ID"].ToString() != "")
                        {
                            fields = clsVariables._clsFields.Fields.Tables["Field"].Select("ID = '" + _dstDelivery.Tables["ConfigurationDelivery"].Rows[row]["ID"].ToString().Replace("'", "''") + "'");

                            if (fields.Length > 0)
                            {
                                switch (row)
                                {
                                    case 0:
                                        lblBar = lblSplitBig;
                                        break;
                                    case 1:
                                        lblBar = lblSplitMedium;
                                        break;
                                    case 2:
                                        lblBar = lblSplitSmall;
                                        break;
                                }

                                lblBar.Text = fields[0]["Name"].ToString();
                                lblBar.Tag = _dstDelivery.Tables["ConfigurationDelivery"].Rows[row]["ID"].ToString();
                            }
                        }
                    }
                }
                
                txtDeliveryCurrentLayout.Text = strFQN;
                _blnDirty = false;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: LoadDeliveryConfiguration");
            }
        }

        private void SaveDeliveryConfiguration(string strFQN)
        {
            try
            {
                _log.Debug("START: SaveDeliveryConfiguration");
                _dstDelivery.WriteXml(strFQN);
                _blnDirty = false;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
                throw;
            }
            finally
            {
                _log.Debug("END: SaveDeliveryConfiguration");
            }
        }

        public void Clear(bool blnUpdateForm)
        {
            try
            {
                _log.Debug("START: Clear");

                btnDeliveryCancel_Click(null, null);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Clear");
            }
        }

        public void EnableApplyToLCR(bool blnEnable)
        {
            try
            {
                _log.Debug("START: EnableApplyToLCR");
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: EnableApplyToLCR");
            }
        }

        public void Save()
        {
            try
            {
                _log.Debug("START: Save");

                btnDeliverySave_Click(null, null);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: Save");
            }
        }

        public bool RetrieveDataFromLCR(System.Windows.Forms.Control.ControlCollection ccnControls)
        {
            try
            {
                _log.Debug("START: RetrieveDataFromLCR");

                return true;
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: RetrieveDataFromLCR");
            }

            return false;
        }
        #endregion
    }
}
