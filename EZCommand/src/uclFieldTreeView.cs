/*
 * Shows the configured fields as a tree whose field nodes can be dragged out as TreeNode objects.
 * LoadFields clears and refills the tree from the "Field" table of a DataSet. GetFieldText later
 * finds a node's label by the field ID that LoadFields used as the node key. In requirement mode,
 * fields that appear on the ticket are labelled from a language file and placed under a
 * "Non-required" group. A field moves to a "Required" group when one of its requirement rows holds
 * the text in WMRequirement, so that property must be set before LoadFields runs.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;
using SystemFrameworkCS;
using SLF;

namespace EZCommand
{
    public class uclFieldTreeView : UserControl
    {
        private System.ComponentModel.IContainer components;
        private System.Windows.Forms.TreeView tvwFields;
        private System.Windows.Forms.ImageList iltFields;

        /// <summary>
        /// Methods with a try block log START and END at debug level and log any caught exception
        /// instead of rethrowing it, so callers see false or an empty string rather than an
        /// exception.
        /// </summary>
        private NLog.Logger _log = NLog.LogManager.GetCurrentClassLogger();

        /// <summary>
        /// LoadFields compares this with each WMRequirement_Text using ordinal string equality, so
        /// case and spacing must match exactly.
        /// </summary>
        private string _strWMRequirement = "";
        public string WMRequirement
        {
            get { return _strWMRequirement; }
            set { _strWMRequirement = value; }
        }

        /// <summary>
        /// Stored and returned only; LoadFields reads WMRequirement, not this value.
        /// </summary>
        private string _strWMRequirementName = "";
        public string WMRequirementName
        {
            get { return _strWMRequirementName; }
            set { _strWMRequirementName = value; }
        }

        /// <summary>
        /// Each value is also an index into iltFields, whose images 0, 1 and 2 are set in this
        /// order in InitializeComponent. FI_PARENT also marks the group nodes that
        /// tvwFields_ItemDrag will not drag.
        /// </summary>
        private enum FIELD_IMAGE
        {
            FI_REQUIRED,
            FI_NOT_REQUIRED,
            FI_PARENT
        }

        public uclFieldTreeView()
        {
            try
            {
                _log.Debug("START: uclFieldTreeView");

                InitializeComponent();

                // Attached after InitializeComponent, because tvwFields exists only once that
                // method has run.
                tvwFields.ItemDrag += new ItemDragEventHandler(tvwFields_ItemDrag);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: uclFieldTreeView");
            }
        }

        /// <summary>
        /// A new delegate for the same method removes the one added in the constructor, because
        /// delegates compare equal by target and method.
        /// </summary>
        ~uclFieldTreeView()
        {
            tvwFields.ItemDrag -= new ItemDragEventHandler(tvwFields_ItemDrag);
        }

        /// <summary>
        /// Hides Component.Dispose with new; it forwards to base.Dispose, which ends in
        /// Dispose(true) below.
        /// </summary>
        new public void Dispose()
        {
            base.Dispose();
        }

        /// <summary>
        /// components owns iltFields, since the image list was created with the container, so
        /// disposing it releases the images; base.Dispose disposes the child tvwFields.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(uclFieldTreeView));
            this.tvwFields = new System.Windows.Forms.TreeView();
            this.iltFields = new System.Windows.Forms.ImageList(this.components);
            this.SuspendLayout();
            // 
            // tvwFields
            // 
            this.tvwFields.Dock = System.Windows.Forms.DockStyle.Fill;
            this.tvwFields.HideSelection = false;
            this.tvwFields.HotTracking = true;
            this.tvwFields.ImageIndex = 0;
            this.tvwFields.ImageList = this.iltFields;
            this.tvwFields.Indent = 19;
            this.tvwFields.Location = new System.Drawing.Point(0, 0);
            this.tvwFields.Name = "tvwFields";
            this.tvwFields.SelectedImageIndex = 0;
            this.tvwFields.ShowNodeToolTips = true;
            this.tvwFields.Size = new System.Drawing.Size(254, 458);
            this.tvwFields.TabIndex = 0;
            // 
            // iltFields
            // 
            this.iltFields.ImageStream = ((System.Windows.Forms.ImageListStreamer)(resources.GetObject("iltFields.ImageStream")));
            this.iltFields.TransparentColor = System.Drawing.Color.Transparent;
            this.iltFields.Images.SetKeyName(0, "component_add.ico");
            this.iltFields.Images.SetKeyName(1, "component.ico");
            this.iltFields.Images.SetKeyName(2, "folder_document.ico");
            // 
            // uclFieldTreeView
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.tvwFields);
            this.Name = "uclFieldTreeView";
            this.Size = new System.Drawing.Size(254, 458);
            this.ResumeLayout(false);
        }

        /*========================================================
         *Method Name:  tvwFields_ItemDrag
         *Parameters:   sender: [IN] Object class that raised event
         *              e: [IN] Event arguments
         *Return Value: None
         *Description:  This method handles the event when user
         *              click and hold left button on a node. 
         *Precondition: None
         *Postcondition:None
         *Date Created: 
         *Modified Date:
         *Modified By:
         ========================================================*/
        private void tvwFields_ItemDrag(object sender, ItemDragEventArgs e)
        {
            try
            {
                _log.Debug("START: tvwFields_ItemDrag");

                // Group nodes carry FI_PARENT and cannot be dragged. Field nodes and the
                // FunctionCall node carry FI_REQUIRED or FI_NOT_REQUIRED and are dragged as the
                // TreeNode itself with the Copy effect.
                if (((TreeNode)e.Item).ImageIndex != (int)FIELD_IMAGE.FI_PARENT)
                    DoDragDrop(e.Item, DragDropEffects.Copy);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: tvwFields_ItemDrag");
            }
        }

        /*========================================================
         *Method Name:  LoadFields
         *Parameters:   dstFields: [IN] Field data set
         *              strLanguageFile: [IN] Language file name
         *              blnCheckRequired: [IN] Is the requirement being check
         *Return Value: true:  Success
         *              false: Failure
         *Description:  This method loads the field in configuration to 
         *              tree view.  If requirement is being check the
         *              field that matches the requirement will go to
         *              the required node and vice versa
         *Precondition: None
         *Postcondition:tvwFields if populated
         *Date Created: 
         *Modified Date:
         *Modified By:
         ========================================================*/
        public bool LoadFields(DataSet dstFields, string strLanguageFile, bool blnCheckRequired)
        {
            bool blnOnDelivery;
            bool blnTicketRequired;
            int intLanguageTicketID;
            string strIndex = "";

            TreeNode treNode = null;
            TreeNode tnRequired = null;
            TreeNode tnNotRequired = null;
            DataRow[] arrWMRow = null;
            clsSLF clsSLF = null;

            try
            {
                _log.Debug("START: LoadFields");

                // A new clsSLF is created on every call. If its language file fails to load, the
                // method returns false before Nodes.Clear, so the previous tree stays as it was.
                clsSLF = new clsSLF();

                //try loading the language file
                if (!clsSLF.LoadLanguageFile(strLanguageFile))
                    return (false);

                tvwFields.Nodes.Clear();

                //create the parent node only if requirement checking is required
                if (blnCheckRequired)
                {
                    // The groups are added first, so in this mode Nodes[0] at the end of the
                    // method is the Required group. Their keys are their names, so
                    // GetFieldText("Required") also finds one.
                    tnRequired = tvwFields.Nodes.Add("Required", "Required", (int)FIELD_IMAGE.FI_PARENT, (int)FIELD_IMAGE.FI_PARENT);
                    tnNotRequired = tvwFields.Nodes.Add("Non-required", "Non-required", (int)FIELD_IMAGE.FI_PARENT, (int)FIELD_IMAGE.FI_PARENT);
                }

                // A missing "Field" table throws here. Each column goes through its string form:
                // Convert.ToBoolean accepts only "True" or "False" in any case, and
                // Convert.ToInt32 accepts only integer text. Any other value throws, and the
                // method returns false with the tree partly filled.
                foreach (DataRow drField in dstFields.Tables["Field"].Rows)
                {
                    blnOnDelivery = Convert.ToBoolean(drField["OnDelivery"].ToString());
                    blnTicketRequired = Convert.ToBoolean(drField["OnTicket"].ToString());
                    intLanguageTicketID = Convert.ToInt32(drField["LanguageTicketID"].ToString());

                    //only add field if it appear on ticket and its
                    //language index isnt zero
                    if (intLanguageTicketID != 0)
                    {
                        if (blnCheckRequired)
                        {
                            // In requirement mode only OnTicket fields are listed, and OnDelivery
                            // is not looked at.
                            if (!blnTicketRequired)
                                continue;

                            // Every listed field starts under Non-required with FI_NOT_REQUIRED
                            // and is keyed by its ID. Its label is strIndex when ReadIndexFromFile
                            // returns true for its LanguageTicketID; otherwise it is the Name plus
                            // " (NOT FOUND IN LANGUAGE FILE)".
                            if (!clsSLF.ReadIndexFromFile(ref strIndex, intLanguageTicketID))
                                treNode = tnNotRequired.Nodes.Add(drField["ID"].ToString(), drField["Name"].ToString() + " (NOT FOUND IN LANGUAGE FILE)",
                                    (int)FIELD_IMAGE.FI_NOT_REQUIRED, (int)FIELD_IMAGE.FI_NOT_REQUIRED);
                            else
                                treNode = tnNotRequired.Nodes.Add(drField["ID"].ToString(), strIndex, (int)FIELD_IMAGE.FI_NOT_REQUIRED, (int)FIELD_IMAGE.FI_NOT_REQUIRED);
                        }
                        else
                        {
                            // Without requirement checking, only OnDelivery fields are listed.
                            // They sit flat at the root, labelled by Name, and OnTicket is not
                            // looked at.
                            if (!blnOnDelivery)
                                continue;

                            clsSLF.ReadIndexFromFile(ref strIndex, 10000);
                            treNode = tvwFields.Nodes.Add(drField["ID"].ToString(), drField["Name"].ToString(),
                                (int)FIELD_IMAGE.FI_NOT_REQUIRED, (int)FIELD_IMAGE.FI_NOT_REQUIRED);
                        }

                        if (blnCheckRequired)
                        {
                            // Only the first WMRequirements row with the field's Field_Id is used,
                            // and its WMRequirements_Id selects the WMRequirement rows to compare.
                            // If either table is missing, the load ends with false.
                            arrWMRow = dstFields.Tables["WMRequirements"].Select("Field_Id = " + drField["Field_Id"].ToString());
                            if (arrWMRow.Length > 0)
                            {
                                foreach (DataRow drWMRequirement in dstFields.Tables["WMRequirement"].Select("WMRequirements_Id = " + arrWMRow[0]["WMRequirements_Id"].ToString()))
                                {
                                    if (drWMRequirement["WMRequirement_Text"].ToString() == _strWMRequirement)
                                    {
                                        treNode.ImageIndex = (int)FIELD_IMAGE.FI_REQUIRED;
                                        treNode.SelectedImageIndex = (int)FIELD_IMAGE.FI_REQUIRED;
                                        // A TreeNode can belong to only one collection, so it is
                                        // removed from Non-required before it is added to
                                        // Required. The break stops at the first matching text.
                                        tnNotRequired.Nodes.Remove(treNode);
                                        tnRequired.Nodes.Add(treNode);
                                        break;
                                    }
                                }
                            }
                        }

                        //encode the tag with the field id and ticket id
                        treNode.Tag = drField["ID"].ToString() + "|" + intLanguageTicketID.ToString();
                        // The tooltip is shown because ShowNodeToolTips is set in
                        // InitializeComponent. The Tag set just above joins ID and ticket ID, so
                        // ID "12" with ticket ID 305 gives "12|305".
                        treNode.ToolTipText = drField["Description"].ToString();
                    }
                }

                //add the extra field for FunctionCall
                if (blnCheckRequired)
                {
                    tnRequired.Expand();
                    tnNotRequired.Expand();

                    // Added at the root after both groups, and only in requirement mode. Its tag
                    // splits the same way as field tags, and its FI_NOT_REQUIRED image keeps it
                    // draggable.
                    treNode = tvwFields.Nodes.Add("999999", "FunctionCall", (int)FIELD_IMAGE.FI_NOT_REQUIRED, (int)FIELD_IMAGE.FI_NOT_REQUIRED);
                    treNode.Tag = "999999|999999";
                }
                else
                    tvwFields.Nodes[0].Expand();

                // Nodes[0] is the Required group in requirement mode and otherwise the first
                // listed field. If no field qualified in flat mode, there is no node 0, the index
                // throws, and the method returns false.
                tvwFields.Nodes[0].EnsureVisible();

                return (true);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: LoadFields");
            }

            //if we got here there was an error
            return (false);
        }

        /*========================================================
         *Method Name:  GetFieldText
         *Parameters:   strID: [IN] Field ID
         *Return Value: (string) Field text
         *Description:  This method returns the field text for
         *              specified field ID
         *Precondition: None
         *Postcondition:None
         *Date Created: 
         *Modified Date:
         *Modified By:
         ========================================================*/
        public string GetFieldText(string strID)
        {
            TreeNode[] arrTreeNode = null;

            try
            {
                _log.Debug("START: GetFieldText");

                // Find matches node keys, the field IDs given to Add, at every depth, so fields
                // inside the groups are found too. The text returned is whatever label LoadFields
                // chose for that node.
                arrTreeNode = tvwFields.Nodes.Find(strID, true);

                if (arrTreeNode.Length > 0)
                    return (arrTreeNode[0].Text);
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: GetFieldText");
            }
            return ("");
        }
    }
}
