/*
 * Edits a printed-ticket layout. Fields dragged from the tree view onto a ruled panel become
 * labels, and each label holds its own Field row in its Tag. A DataSet with Field, Region and Rows
 * tables stores the layout. Loading reads that DataSet from XML and rebuilds the labels. Saving
 * writes the XML and then a .tkt file of fixed records through SLF, turning pixel positions into
 * character columns. Context menus set justification, conditional and function for one field,
 * start a RectTracker to move or resize it, and insert or delete lines by moving Top values in
 * steps of LINE_HEIGHT. The first call to Activate(string) fills the region list, the field tree
 * and the menus, and _blnDirty records unsaved edits so that browsing can offer a save first.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.ComponentModel;
using System.Data;
using System.Windows.Forms;
using System.IO;
using System.Xml;
using SLF;
using ManagedSLF;
using EZCommand.UserControls;
using SystemFrameworkCS;
using NLog;

namespace EZCommand
{
    /// <summary>
    /// Each ticket line is LINE_HEIGHT pixels high, and every label on the panel is tied to its
    /// layout data through its Tag, which holds a DataRow of the Field table. Redrawing always
    /// rebuilds the labels from those rows, so the rows are the source of truth and the labels are
    /// only a view.
    /// </summary>
    public class uclTicket : UserControl, ifcUserControl
    {
        #region General Constants
        private const int LINE_HEIGHT = 20;
        /// <summary>
        /// Height given to each field label, one pixel more than a line.
        /// </summary>
        private const int FIELD_HEIGHT = 21;
        /// <summary>
        /// Top of pnlTicket when it is not scrolled. It equals the 65-pixel height of pnlSelect,
        /// which is docked above it, and DrawTicket resets the panel to it.
        /// </summary>
        private const int PANEL_TOP = 65;
        private const int LABEL_PADDING = 8;

        /// <summary>
        /// Justify codes stored in the Justify column. They match the Tags "0", "1" and "2" of the
        /// Left, Center and Right menu items and the cases in the restoring AddControl.
        /// </summary>
        private const int JUSTIFY_RIGHT = 2;
        private const int JUSTIFY_CENTER = 1;
        private const int JUSTIFY_LEFT = 0;
        #endregion

        #region XML Fields For Ticket Configuration File
        /// <summary>
        /// Column names of the Field table. WriteXml and ReadXml use them as element names, so
        /// renaming one changes the file format.
        /// </summary>
        private const string TICKET_XML_FILE_FIELD_ID = "FieldID";
        private const string TICKET_XML_FILE_LABEL_FIELD_ID = "LabelFieldID";
        private const string TICKET_XML_FILE_LANGUAGE_ID = "LanguageID";
        private const string TICKET_XML_FILE_TOP = "Top";
        private const string TICKET_XML_FILE_LEFT = "Left";
        private const string TICKET_XML_FILE_JUSTIFY = "Justify";
        private const string TICKET_XML_FILE_FUNCTION = "Function";
        private const string TICKET_XML_FILE_CONDITIONAL = "Conditional";
        private const string TICKET_XML_FILE_HEIGHT = "Height";
        private const string TICKET_XML_FILE_WIDTH = "Width";
        #endregion

        #region Internal Sort Fields To Ticket Configuration File
        /// <summary>
        /// Int32 expression columns that mirror the string Top and Left columns. Sorting on them is
        /// numeric, whereas sorting on the strings would put "100" before "40".
        /// </summary>
        private const string TICKET_SORT_FIELD_TOP = "intTop";
        private const string TICKET_SORT_FIELD_LEFT = "intLeft";
        #endregion

        #region XML Fields For Ticket Configuration File
        /// <summary>
        /// Column names read from the region, conditional and function tables that feed the region
        /// combo box and the two dynamic submenus.
        /// </summary>
        private const string TICKET_XML_FILE_NAME = "Name";
        private const string TICKET_XML_FILE_ID = "ID";
       
       

        #endregion

        #region Designer Controls
        private System.ComponentModel.IContainer components = null;
        private uclFieldTreeView uclFieldTreeView1;
        private System.Windows.Forms.Button btnTicketSave;
        private System.Windows.Forms.Button btnTicketCancel;
        private System.Windows.Forms.Button btnTicketSaveAs;
        private System.Windows.Forms.Panel pnlTicket;
        private System.Windows.Forms.ContextMenuStrip cmuField;
        private System.Windows.Forms.ToolStripMenuItem mimJustify;
        private System.Windows.Forms.ToolStripMenuItem mimJustifyLeft;
        private System.Windows.Forms.ToolStripMenuItem mimJustifyCenter;
        private System.Windows.Forms.ToolStripMenuItem mimJustifyRight;
        private System.Windows.Forms.ToolStripMenuItem mimConditionals;
        private System.Windows.Forms.ToolStripMenuItem mimFunctions;
        private System.Windows.Forms.ToolStripMenuItem mimResize;
        private System.Windows.Forms.ToolStripMenuItem mimDelete;
        private System.Windows.Forms.Panel pnlSelect;
        private System.Windows.Forms.Button btnAddLine;
        private System.Windows.Forms.Button btnBrowseLanguageFile;
        private System.Windows.Forms.TextBox txtLanguageFile;
        private System.Windows.Forms.Label lblLanguageFile;
        private System.Windows.Forms.ComboBox cboRegion;
        private System.Windows.Forms.Label lblRegion;
        private System.Windows.Forms.Button btnBrowseTicketLayout;
        private System.Windows.Forms.TextBox txtTicketCurrentLayout;
        private System.Windows.Forms.Label lblCurrentLayout;
        private System.Windows.Forms.ContextMenuStrip cmuTicketLine;
        private System.Windows.Forms.ToolStripMenuItem mimLineInsert;
        private System.Windows.Forms.ToolStripMenuItem mimLineDelete;
        private System.Windows.Forms.VScrollBar vbrTicket;
        private EZCommand.UserControls.uclTicketGrid uclTicketGrid1;
        #endregion

        /// <summary>
        /// Folder the file dialogs fall back to. It is set on each call to Activate(string).
        /// </summary>
        private string _strConfigurationPath = "";
        /// <summary>
        /// Set by every edit. Cleared only by a successful save or a load, and checked before
        /// browsing to another file.
        /// </summary>
        private bool _blnDirty;
        /// <summary>
        /// Stops Activate(string) from loading regions, fields and menus a second time. LoadMenus
        /// adds items and an Opening handler, so running it twice would duplicate them.
        /// </summary>
        private bool _blnVisited;
        /// <summary>
        /// Layout data: the Field table (one row per label), a Region table with one row for the
        /// selected region, and a Rows table with one row whose RowCount is the number of ticket
        /// lines.
        /// </summary>
        private DataSet _dstTicket;
        /// <summary>
        /// Label on which the field context menu was last opened. cmuTicket_Opening sets it, and
        /// the justify, conditional and function handlers write to its row.
        /// </summary>
        private Label _lblSource;
        /// <summary>
        /// Move/resize overlay for one label. It is added to this control rather than to pnlTicket,
        /// so scrolling has to move it separately. InitializeForm also creates one just to read
        /// PixelToCharMap.
        /// </summary>
        private RectTracker.RectTracker _recTracker;
        /// <summary>
        /// Number of ticket lines currently drawn. AddTicketLine and RemoveTicketLine copy it into
        /// Rows.RowCount.
        /// </summary>
        private int _intTicketLines;
        private NLog.Logger _log = LogManager.GetCurrentClassLogger();

        #region Constructor/Destructor
        /// <summary>
        /// Builds the designer controls first, because InitializeForm sets their sizes and events.
        /// An exception is only logged, so the control can be left partly set up.
        /// </summary>
        public uclTicket()
        {
            try
            {
                _log.Debug("START: uclTicket");

                InitializeComponent();

                InitializeForm();
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: uclTicket");
            }
        }

        /// <summary>
        /// Unhooks the drag handlers and disposes the DataSet. It runs only if the GC finalizes the
        /// object, because Component.Dispose() suppresses finalization.
        /// </summary>
        ~uclTicket()
        {
            DragDropShutdown();
            _dstTicket.Dispose();
        }

        /// <summary>
        /// Standard disposal: on explicit disposal the designer container, which owns both context
        /// menus, is disposed before the base control.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Hides Control.Dispose() and forwards to it. The base call goes on to Dispose(true)
        /// above.
        /// </summary>
        public new void Dispose()
        {
            base.Dispose();
        }
        #endregion

        #region Component Designer generated code
        /// <summary>
        /// Creates and places every designer control and wires the click, scroll and selection
        /// events. pnlTicket gets AllowDrop and the line menu cmuTicketLine, and labels get
        /// cmuField later. The Conditionals and Functions submenus start empty until LoadMenus
        /// fills them. The layout browse button starts disabled until a language file and a region
        /// have been chosen. The drag handlers on pnlTicket are attached in DragDropSetup, not
        /// here.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            this.btnTicketSave = new System.Windows.Forms.Button();
            this.btnTicketCancel = new System.Windows.Forms.Button();
            this.btnTicketSaveAs = new System.Windows.Forms.Button();
            this.pnlTicket = new System.Windows.Forms.Panel();
            this.cmuTicketLine = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.mimLineInsert = new System.Windows.Forms.ToolStripMenuItem();
            this.mimLineDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.cmuField = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.mimJustify = new System.Windows.Forms.ToolStripMenuItem();
            this.mimJustifyLeft = new System.Windows.Forms.ToolStripMenuItem();
            this.mimJustifyCenter = new System.Windows.Forms.ToolStripMenuItem();
            this.mimJustifyRight = new System.Windows.Forms.ToolStripMenuItem();
            this.mimConditionals = new System.Windows.Forms.ToolStripMenuItem();
            this.mimFunctions = new System.Windows.Forms.ToolStripMenuItem();
            this.mimResize = new System.Windows.Forms.ToolStripMenuItem();
            this.mimDelete = new System.Windows.Forms.ToolStripMenuItem();
            this.pnlSelect = new System.Windows.Forms.Panel();
            this.btnBrowseLanguageFile = new System.Windows.Forms.Button();
            this.txtLanguageFile = new System.Windows.Forms.TextBox();
            this.lblLanguageFile = new System.Windows.Forms.Label();
            this.cboRegion = new System.Windows.Forms.ComboBox();
            this.lblRegion = new System.Windows.Forms.Label();
            this.btnBrowseTicketLayout = new System.Windows.Forms.Button();
            this.txtTicketCurrentLayout = new System.Windows.Forms.TextBox();
            this.lblCurrentLayout = new System.Windows.Forms.Label();
            this.btnAddLine = new System.Windows.Forms.Button();
            this.vbrTicket = new System.Windows.Forms.VScrollBar();
            this.uclTicketGrid1 = new EZCommand.UserControls.uclTicketGrid();
            this.uclFieldTreeView1 = new uclFieldTreeView();
            this.cmuTicketLine.SuspendLayout();
            this.cmuField.SuspendLayout();
            this.pnlSelect.SuspendLayout();
            this.SuspendLayout();
            // 
            // btnTicketSave
            // 
            this.btnTicketSave.Location = new System.Drawing.Point(716, 393);
            this.btnTicketSave.Name = "btnTicketSave";
            this.btnTicketSave.Size = new System.Drawing.Size(70, 23);
            this.btnTicketSave.TabIndex = 2;
            this.btnTicketSave.Text = "&Save";
            this.btnTicketSave.UseVisualStyleBackColor = true;
            this.btnTicketSave.Click += new System.EventHandler(this.btnTicketSave_Click);
            // 
            // btnTicketCancel
            // 
            this.btnTicketCancel.Location = new System.Drawing.Point(716, 451);
            this.btnTicketCancel.Name = "btnTicketCancel";
            this.btnTicketCancel.Size = new System.Drawing.Size(70, 23);
            this.btnTicketCancel.TabIndex = 4;
            this.btnTicketCancel.Text = "&Cancel";
            this.btnTicketCancel.UseVisualStyleBackColor = true;
            this.btnTicketCancel.Click += new System.EventHandler(this.btnTicketCancel_Click);
            // 
            // btnTicketSaveAs
            // 
            this.btnTicketSaveAs.Location = new System.Drawing.Point(716, 422);
            this.btnTicketSaveAs.Name = "btnTicketSaveAs";
            this.btnTicketSaveAs.Size = new System.Drawing.Size(70, 23);
            this.btnTicketSaveAs.TabIndex = 3;
            this.btnTicketSaveAs.Text = "Save &As...";
            this.btnTicketSaveAs.UseVisualStyleBackColor = true;
            this.btnTicketSaveAs.Click += new System.EventHandler(this.btnTicketSaveAs_Click);
            // 
            // pnlTicket
            // 
            this.pnlTicket.AllowDrop = true;
            this.pnlTicket.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch;
            this.pnlTicket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.pnlTicket.ContextMenuStrip = this.cmuTicketLine;
            this.pnlTicket.Font = new System.Drawing.Font("Courier New", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.pnlTicket.Location = new System.Drawing.Point(272, 66);
            this.pnlTicket.Name = "pnlTicket";
            this.pnlTicket.Size = new System.Drawing.Size(429, 20);
            this.pnlTicket.TabIndex = 10;
            // 
            // cmuTicketLine
            // 
            this.cmuTicketLine.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mimLineInsert,
            this.mimLineDelete});
            this.cmuTicketLine.Name = "contextMenuStrip1";
            this.cmuTicketLine.Size = new System.Drawing.Size(139, 48);
            // 
            // mimLineInsert
            // 
            this.mimLineInsert.Name = "mimLineInsert";
            this.mimLineInsert.Size = new System.Drawing.Size(138, 22);
            this.mimLineInsert.Text = "Insert Line";
            this.mimLineInsert.Click += new System.EventHandler(this.mimLineInsert_Click);
            // 
            // mimLineDelete
            // 
            this.mimLineDelete.Name = "mimLineDelete";
            this.mimLineDelete.Size = new System.Drawing.Size(138, 22);
            this.mimLineDelete.Text = "Delete Line";
            this.mimLineDelete.Click += new System.EventHandler(this.mimLineDelete_Click);
            // 
            // cmuField
            // 
            this.cmuField.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mimJustify,
            this.mimConditionals,
            this.mimFunctions,
            this.mimResize,
            this.mimDelete});
            this.cmuField.Name = "cmuTicket";
            this.cmuField.Size = new System.Drawing.Size(147, 114);
            // 
            // mimJustify
            // 
            this.mimJustify.DropDownItems.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.mimJustifyLeft,
            this.mimJustifyCenter,
            this.mimJustifyRight});
            this.mimJustify.Name = "mimJustify";
            this.mimJustify.Size = new System.Drawing.Size(146, 22);
            this.mimJustify.Text = "Justify";
            // 
            // mimJustifyLeft
            // 
            this.mimJustifyLeft.CheckOnClick = true;
            this.mimJustifyLeft.Name = "mimJustifyLeft";
            this.mimJustifyLeft.Size = new System.Drawing.Size(118, 22);
            this.mimJustifyLeft.Tag = "0";
            this.mimJustifyLeft.Text = "Left";
            this.mimJustifyLeft.Click += new System.EventHandler(this.mimJustify_Click);
            // 
            // mimJustifyCenter
            // 
            this.mimJustifyCenter.CheckOnClick = true;
            this.mimJustifyCenter.Name = "mimJustifyCenter";
            this.mimJustifyCenter.Size = new System.Drawing.Size(118, 22);
            this.mimJustifyCenter.Tag = "1";
            this.mimJustifyCenter.Text = "Center";
            this.mimJustifyCenter.Click += new System.EventHandler(this.mimJustify_Click);
            // 
            // mimJustifyRight
            // 
            this.mimJustifyRight.CheckOnClick = true;
            this.mimJustifyRight.Name = "mimJustifyRight";
            this.mimJustifyRight.Size = new System.Drawing.Size(118, 22);
            this.mimJustifyRight.Tag = "2";
            this.mimJustifyRight.Text = "Right";
            this.mimJustifyRight.Click += new System.EventHandler(this.mimJustify_Click);
            // 
            // mimConditionals
            // 
            this.mimConditionals.Name = "mimConditionals";
            this.mimConditionals.Size = new System.Drawing.Size(146, 22);
            this.mimConditionals.Text = "Conditionals";
            // 
            // mimFunctions
            // 
            this.mimFunctions.Name = "mimFunctions";
            this.mimFunctions.Size = new System.Drawing.Size(146, 22);
            this.mimFunctions.Text = "Functions";
            // 
            // mimResize
            // 
            this.mimResize.Name = "mimResize";
            this.mimResize.Size = new System.Drawing.Size(146, 22);
            this.mimResize.Text = "Move/Resize";
            this.mimResize.Click += new System.EventHandler(this.mimResize_Click);
            // 
            // mimDelete
            // 
            this.mimDelete.Name = "mimDelete";
            this.mimDelete.Size = new System.Drawing.Size(146, 22);
            this.mimDelete.Text = "Delete";
            this.mimDelete.Click += new System.EventHandler(this.mimDelete_Click);
            // 
            // pnlSelect
            // 
            this.pnlSelect.Controls.Add(this.btnBrowseLanguageFile);
            this.pnlSelect.Controls.Add(this.txtLanguageFile);
            this.pnlSelect.Controls.Add(this.lblLanguageFile);
            this.pnlSelect.Controls.Add(this.cboRegion);
            this.pnlSelect.Controls.Add(this.lblRegion);
            this.pnlSelect.Controls.Add(this.btnBrowseTicketLayout);
            this.pnlSelect.Controls.Add(this.txtTicketCurrentLayout);
            this.pnlSelect.Controls.Add(this.lblCurrentLayout);
            this.pnlSelect.Dock = System.Windows.Forms.DockStyle.Top;
            this.pnlSelect.Location = new System.Drawing.Point(0, 0);
            this.pnlSelect.Name = "pnlSelect";
            this.pnlSelect.Size = new System.Drawing.Size(791, 65);
            this.pnlSelect.TabIndex = 0;
            // 
            // btnBrowseLanguageFile
            // 
            this.btnBrowseLanguageFile.Location = new System.Drawing.Point(556, 4);
            this.btnBrowseLanguageFile.Name = "btnBrowseLanguageFile";
            this.btnBrowseLanguageFile.Size = new System.Drawing.Size(28, 23);
            this.btnBrowseLanguageFile.TabIndex = 0;
            this.btnBrowseLanguageFile.Text = "...";
            this.btnBrowseLanguageFile.UseVisualStyleBackColor = true;
            this.btnBrowseLanguageFile.Click += new System.EventHandler(this.btnBrowseLanguageFile_Click);
            // 
            // txtLanguageFile
            // 
            this.txtLanguageFile.Location = new System.Drawing.Point(90, 6);
            this.txtLanguageFile.MaxLength = 256;
            this.txtLanguageFile.Name = "txtLanguageFile";
            this.txtLanguageFile.ReadOnly = true;
            this.txtLanguageFile.Size = new System.Drawing.Size(462, 20);
            this.txtLanguageFile.TabIndex = 5;
            this.txtLanguageFile.TabStop = false;
            // 
            // lblLanguageFile
            // 
            this.lblLanguageFile.AutoSize = true;
            this.lblLanguageFile.Location = new System.Drawing.Point(10, 9);
            this.lblLanguageFile.Name = "lblLanguageFile";
            this.lblLanguageFile.Size = new System.Drawing.Size(77, 13);
            this.lblLanguageFile.TabIndex = 22;
            this.lblLanguageFile.Text = "Language File:";
            // 
            // cboRegion
            // 
            this.cboRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.cboRegion.FormattingEnabled = true;
            this.cboRegion.Location = new System.Drawing.Point(638, 6);
            this.cboRegion.Name = "cboRegion";
            this.cboRegion.Size = new System.Drawing.Size(148, 21);
            this.cboRegion.TabIndex = 2;
            this.cboRegion.SelectedIndexChanged += new System.EventHandler(this.cboRegion_SelectedIndexChanged);
            // 
            // lblRegion
            // 
            this.lblRegion.AutoSize = true;
            this.lblRegion.Location = new System.Drawing.Point(594, 10);
            this.lblRegion.Name = "lblRegion";
            this.lblRegion.Size = new System.Drawing.Size(44, 13);
            this.lblRegion.TabIndex = 20;
            this.lblRegion.Text = "Region:";
            // 
            // btnBrowseTicketLayout
            // 
            this.btnBrowseTicketLayout.Enabled = false;
            this.btnBrowseTicketLayout.Location = new System.Drawing.Point(556, 33);
            this.btnBrowseTicketLayout.Name = "btnBrowseTicketLayout";
            this.btnBrowseTicketLayout.Size = new System.Drawing.Size(28, 23);
            this.btnBrowseTicketLayout.TabIndex = 1;
            this.btnBrowseTicketLayout.Text = "...";
            this.btnBrowseTicketLayout.UseVisualStyleBackColor = true;
            this.btnBrowseTicketLayout.Click += new System.EventHandler(this.btnBrowseTicketLayout_Click);
            // 
            // txtTicketCurrentLayout
            // 
            this.txtTicketCurrentLayout.Location = new System.Drawing.Point(90, 35);
            this.txtTicketCurrentLayout.MaxLength = 256;
            this.txtTicketCurrentLayout.Name = "txtTicketCurrentLayout";
            this.txtTicketCurrentLayout.ReadOnly = true;
            this.txtTicketCurrentLayout.Size = new System.Drawing.Size(462, 20);
            this.txtTicketCurrentLayout.TabIndex = 19;
            this.txtTicketCurrentLayout.TabStop = false;
            // 
            // lblCurrentLayout
            // 
            this.lblCurrentLayout.AutoSize = true;
            this.lblCurrentLayout.Location = new System.Drawing.Point(8, 38);
            this.lblCurrentLayout.Name = "lblCurrentLayout";
            this.lblCurrentLayout.Size = new System.Drawing.Size(79, 13);
            this.lblCurrentLayout.TabIndex = 18;
            this.lblCurrentLayout.Text = "Current Layout:";
            // 
            // btnAddLine
            // 
            this.btnAddLine.Location = new System.Drawing.Point(716, 65);
            this.btnAddLine.Name = "btnAddLine";
            this.btnAddLine.Size = new System.Drawing.Size(75, 23);
            this.btnAddLine.TabIndex = 1;
            this.btnAddLine.Text = "Add Line";
            this.btnAddLine.UseVisualStyleBackColor = true;
            this.btnAddLine.Click += new System.EventHandler(this.btnAddLine_Click);
            // 
            // vbrTicket
            // 
            this.vbrTicket.Location = new System.Drawing.Point(704, 65);
            this.vbrTicket.Name = "vbrTicket";
            this.vbrTicket.Size = new System.Drawing.Size(13, 409);
            this.vbrTicket.TabIndex = 13;
            this.vbrTicket.Visible = false;
            this.vbrTicket.Scroll += new System.Windows.Forms.ScrollEventHandler(this.vbrTicket_Scroll);
            // 
            // uclTicketGrid1
            // 
            this.uclTicketGrid1.BackColor = System.Drawing.Color.Transparent;
            this.uclTicketGrid1.Location = new System.Drawing.Point(273, 67);
            this.uclTicketGrid1.Name = "uclTicketGrid1";
            this.uclTicketGrid1.Size = new System.Drawing.Size(418, 18);
            this.uclTicketGrid1.TabIndex = 14;
            this.uclTicketGrid1.Visible = false;
            // 
            // uclFieldTreeView1
            // 
            this.uclFieldTreeView1.Dock = System.Windows.Forms.DockStyle.Left;
            this.uclFieldTreeView1.Location = new System.Drawing.Point(0, 65);
            this.uclFieldTreeView1.Name = "uclFieldTreeView1";
            this.uclFieldTreeView1.Size = new System.Drawing.Size(266, 411);
            this.uclFieldTreeView1.TabIndex = 5;
            this.uclFieldTreeView1.WMRequirement = "";
            this.uclFieldTreeView1.WMRequirementName = "";
            // 
            // uclTicket
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.uclTicketGrid1);
            this.Controls.Add(this.btnTicketSaveAs);
            this.Controls.Add(this.btnTicketCancel);
            this.Controls.Add(this.btnAddLine);
            this.Controls.Add(this.btnTicketSave);
            this.Controls.Add(this.uclFieldTreeView1);
            this.Controls.Add(this.pnlSelect);
            this.Controls.Add(this.pnlTicket);
            this.Controls.Add(this.vbrTicket);
            this.Name = "uclTicket";
            this.Size = new System.Drawing.Size(791, 476);
            this.cmuTicketLine.ResumeLayout(false);
            this.cmuField.ResumeLayout(false);
            this.pnlSelect.ResumeLayout(false);
            this.pnlSelect.PerformLayout();
            this.ResumeLayout(false);
        }
        #endregion

        #region Public Properties
        /// <summary>
        /// True while there are edits that have not been written by a successful save.
        /// </summary>
        public bool IsDirty
        {
            get
            {
                return _blnDirty;
            }
        }
        #endregion

        # region Context Menu Events
        /// <summary>
        /// Handles every item in the Functions submenu that LoadMenus adds. Clearing all checks and
        /// then checking the sender makes the items act as a single choice. It also leaves the
        /// sender checked even if CheckOnClick had just toggled an already checked item off.
        /// </summary>
        private void tsiFunction_Click(object sender, EventArgs e)
        {
            ToolStripMenuItem tsiSelected = null;

            try
            {
                _log.Debug("START: tsiFunction_Click");

                tsiSelected = (ToolStripMenuItem)sender;

                foreach (ToolStripMenuItem tsiFunction in mimFunctions.DropDownItems)
                {
                    tsiFunction.Checked = false;
                }

                tsiSelected.Checked = true;

                // Saves the item's Tag, the function ID as a string, into the Function column of
                // the label's row.
                AddFunction(this._lblSource, tsiSelected);
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: tsiFunction_Click");
            }
        }

        /// <summary>
        /// Same single-choice pattern as tsiFunction_Click, for the Conditionals submenu. The
        /// item's Tag goes into the Conditional column.
        /// </summary>
        private void tsiConditional_Click(object sender, EventArgs e)
        {
            ToolStripMenuItem tsiSelected = null;

            try
            {
                _log.Debug("START: tsiConditional_Click");

                tsiSelected = (ToolStripMenuItem)sender;

                foreach (ToolStripMenuItem tsiConditional in mimConditionals.DropDownItems)
                {
                    tsiConditional.Checked = false;
                }

                tsiSelected.Checked = true;

                AddConditional(this._lblSource, tsiSelected);
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: tsiConditional_Click");
            }
        }

        /// <summary>
        /// Stores the item's Tag ("0", "1" or "2") in the row and aligns the visible label to
        /// match. The switch checks the item's Text, so renaming a menu item in InitializeComponent
        /// would store the code but skip the alignment.
        /// </summary>
        private void mimJustify_Click(object sender, EventArgs e)
        {
            ToolStripMenuItem tsiSelected = null;

            try
            {
                _log.Debug("START: mimJustify_Click");

                tsiSelected = (ToolStripMenuItem)sender;

                foreach (ToolStripMenuItem tsiJustify in mimJustify.DropDownItems)
                {
                    tsiJustify.Checked = false;
                }

                tsiSelected.Checked = true;

                AddJustify(this._lblSource, tsiSelected);

                switch (tsiSelected.Text)
                {
                    case "Left":
                        _lblSource.TextAlign = ContentAlignment.MiddleLeft;
                        break;

                    case "Center":
                        _lblSource.TextAlign = ContentAlignment.MiddleCenter;
                        break;

                    case "Right":
                        _lblSource.TextAlign = ContentAlignment.MiddleRight;
                        break;
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: mimJustify_Click");
            }
        }

        /// <summary>
        /// Attached to cmuField.Opening in LoadMenus. It records which label the menu opened on and
        /// sets the check marks in all three submenus from that label's row. Tags and column values
        /// are compared as strings. A source control that is not a Label makes the cast throw, and
        /// the exception is only logged.
        /// </summary>
        private void cmuTicket_Opening(object sender, System.ComponentModel.CancelEventArgs e)
        {
            try
            {
                _log.Debug("START: cmuTicket_Opening");

                // When SourceControl is null the previous _lblSource is kept. If that is also
                // null, the next loop throws, the exception is logged, and the check marks are
                // left unchanged.
                if (this.cmuField.SourceControl != null)
                {
                    _lblSource = (Label)(this.cmuField.SourceControl);
                }

                foreach (ToolStripMenuItem tsiFunction in this.mimFunctions.DropDownItems)
                {
                    if (tsiFunction.Tag.ToString() == ((DataRow)_lblSource.Tag)[TICKET_XML_FILE_FUNCTION].ToString())
                    {
                        tsiFunction.Checked = true;
                    }

                    else
                    {
                        tsiFunction.Checked = false;
                    }
                }

                foreach (ToolStripMenuItem tsiConditional in this.mimConditionals.DropDownItems)
                {
                    if (tsiConditional.Tag.ToString() == ((DataRow)_lblSource.Tag)[TICKET_XML_FILE_CONDITIONAL].ToString())
                    {
                        tsiConditional.Checked = true;
                    }

                    else
                    {
                        tsiConditional.Checked = false;
                    }
                }

                foreach (ToolStripMenuItem tsiJustify in this.mimJustify.DropDownItems)
                {
                    if (tsiJustify.Tag.ToString() == ((DataRow)_lblSource.Tag)[TICKET_XML_FILE_JUSTIFY].ToString())
                    {
                        tsiJustify.Checked = true;
                    }

                    else
                    {
                        tsiJustify.Checked = false;
                    }
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: cmuTicket_Opening");
            }
        }

        /// <summary>
        /// Replaces any existing tracker with a new one around the clicked label, bounded by
        /// pnlTicket. The tracker reports each move or resize through ControlChange, which writes
        /// the geometry back to the row.
        /// </summary>
        private void mimResize_Click(object sender, EventArgs e)
        {
            Label lblField = null;

            try
            {
                _log.Debug("START: mimResize_Click");

                if (this.cmuField.SourceControl != null)
                {
                    lblField = (Label)this.cmuField.SourceControl;

                    lblField.BringToFront();
                    // Releases the mouse capture the label took when it was right-clicked, so the
                    // new tracker can receive the mouse.
                    lblField.Capture = false;

                    // Removing a delegate made with new works because delegates with the same
                    // target and method are equal. Unsubscribing first stops a discarded tracker
                    // from still writing to a row.
                    if (this.Controls.Contains(_recTracker))
                    {
                        _recTracker.ControlChange -= new RectTracker.RectTracker.dlgControlChange(_recTracker_ControlChange);
                        this.Controls.Remove(_recTracker);
                    }

                    _recTracker = new RectTracker.RectTracker(lblField, this.pnlTicket);
                    _recTracker.ControlChange += new RectTracker.RectTracker.dlgControlChange(_recTracker_ControlChange);
                    // The tracker is a child of this control, not of pnlTicket, so BringToFront
                    // puts it above the whole panel.
                    this.Controls.Add(_recTracker);
                    _recTracker.BringToFront();

                    _recTracker.Draw();
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: mimResize_Click");
            }
        }

        /// <summary>
        /// Removes the clicked label and deletes its row. A field and its caption label each have
        /// their own row, so deleting one leaves the other. Select calls elsewhere use current rows
        /// only, so a deleted row is skipped by redraw and save.
        /// </summary>
        private void mimDelete_Click(object sender, EventArgs e)
        {
            Label lblField = null;
            DataRow rowField = null;

            try
            {
                _log.Debug("START: mimDelete_Click");

                if (this.cmuField.SourceControl != null)
                {
                    lblField = (Label)this.cmuField.SourceControl;
                    lblField.Visible = false;

                    if (this.Controls.Contains(_recTracker))
                    {
                        _recTracker.ControlChange -= new RectTracker.RectTracker.dlgControlChange(_recTracker_ControlChange);
                        this.Controls.Remove(_recTracker);
                    }

                    this.pnlTicket.Controls.Remove(lblField);

                    rowField = (DataRow)lblField.Tag;

                    rowField.Delete();

                    _blnDirty = true;

                    lblField.Dispose();
                    lblField = null;
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: mimDelete_Click");
            }
        }

        /// <summary>
        /// Adds a line at the bottom and then pushes every field at or below the cursor's line down
        /// by one line. DrawTicket then rebuilds all labels from the shifted rows.
        /// </summary>
        private void mimLineInsert_Click(object sender, EventArgs e)
        {
            int intTop = 0;

            try
            {
                _log.Debug("START: mimLineInsert_Click");

                // Adds the extra line first so that fields on the bottom line still have a line to
                // move into. The call also marks the layout dirty.
                btnAddLine_Click(null, null);

                intTop = this.PointToClient(Control.MousePosition).Y;

                // Snaps the cursor to a line boundary and then goes up one line. With
                // pnlTicket.Top 65 and cursor Y 118: (118-65)/20 = 2.65, which rounds to 3, times
                // 20 is 60, minus 20 is 40. Every field with Top >= 40 then moves to Top + 20.
                // Ties round away from zero, so Y 115 gives 2.5, then 3, then 40 as well.
                intTop = (Convert.ToInt32((Math.Round(Convert.ToDouble(intTop - pnlTicket.Top) / LINE_HEIGHT, MidpointRounding.AwayFromZero)) * LINE_HEIGHT)) - LINE_HEIGHT;

                // Top is a string column, so the value is parsed before comparing. The loop checks
                // every row, so the sort order does not affect the result.
                foreach (DataRow rowField in _dstTicket.Tables["Field"].Select("", "Top ASC"))
                {
                    if (Convert.ToInt32(rowField[TICKET_XML_FILE_TOP].ToString()) >= intTop)
                    {
                        rowField[TICKET_XML_FILE_TOP] = Convert.ToInt32(rowField[TICKET_XML_FILE_TOP].ToString()) + LINE_HEIGHT;
                    }
                }

                // The tracker's label is about to be disposed by DrawTicket, so the tracker is
                // detached first.
                if (this.Controls.Contains(_recTracker))
                {

                    _recTracker.ControlChange -= new RectTracker.RectTracker.dlgControlChange(_recTracker_ControlChange);
                    this.Controls.Remove(_recTracker);
                }

                DrawTicket();
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: mimLineInsert_Click");
            }
        }

        /// <summary>
        /// Deletes the fields on the line under the cursor, moves the lower fields up one line,
        /// removes the bottom line and redraws.
        /// </summary>
        private void mimLineDelete_Click(object sender, EventArgs e)
        {
            int intTop = 0;

            try
            {
                _log.Debug("START: mimLineDelete_Click");

                intTop = this.PointToClient(Control.MousePosition).Y;
                // Same snapping as insert, but 40 is subtracted. With pnlTicket.Top 65 and cursor
                // Y 118: 53/20 = 2.65, which rounds to 3, times 20 is 60, minus 40 gives line Top
                // 20.
                intTop = (Convert.ToInt32((Math.Round(Convert.ToDouble(intTop - pnlTicket.Top) / LINE_HEIGHT, MidpointRounding.AwayFromZero)) * LINE_HEIGHT)) - 40;

                // The filter compares the string Top column with the quoted number, so it matches
                // only rows stored exactly as "20", for example. The user is asked to confirm only
                // when such rows exist, and answering No leaves everything unchanged.
                if (_dstTicket.Tables["Field"].Select("Top = '" + intTop.ToString() + "'").Length > 0)
                {
                    if (MessageBox.Show("Fields exist on the line to be deleted.  Are you sure?", "EZCommand", MessageBoxButtons.YesNo) == DialogResult.No)
                    {
                        return;
                    }
                }

                foreach (DataRow rowField in _dstTicket.Tables["Field"].Select("Top = '" + intTop.ToString() + "'"))
                {
                    rowField.Delete();
                }

                // Commits the deletions so that those rows are gone before the shift. This also
                // commits every other pending change in the Field table.
                _dstTicket.Tables["Field"].AcceptChanges();

                foreach (DataRow rowField in _dstTicket.Tables["Field"].Select("", "Top ASC"))
                {
                    // Rows strictly below the deleted line move up 20. With line Top 20, a field
                    // at Top 60 moves to 40.
                    if (Convert.ToInt32(rowField[TICKET_XML_FILE_TOP].ToString()) > intTop)
                    {
                        rowField[TICKET_XML_FILE_TOP] = Convert.ToInt32(rowField[TICKET_XML_FILE_TOP].ToString()) - LINE_HEIGHT;
                    }
                }

                if (this.Controls.Contains(_recTracker))
                {
                    _recTracker.ControlChange -= new RectTracker.RectTracker.dlgControlChange(_recTracker_ControlChange);
                    this.Controls.Remove(_recTracker);
                }

                // Shrinks the panel and lowers RowCount. DrawTicket then rebuilds the lines from
                // that lower count.
                RemoveTicketLine();

                DrawTicket();
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: mimLineDelete_Click");
            }
        }
        #endregion

        #region Drag and Drop Events
        /// <summary>
        /// Accepts only TreeNode payloads from the field tree. The node's Tag must be
        /// "fieldID|languageID", because AddControl splits it on '|'.
        /// </summary>
        private void pnlTicket_DragDrop(object sender, DragEventArgs e)
        {
            int intX = 0;
            int intY = 0;
            TreeNode tnFieldNode = null;

            try
            {
                _log.Debug("START: pnlTicket_DragDrop");

                if (e.Data.GetDataPresent(typeof(TreeNode)))
                {
                    // The cursor position is taken relative to this control and moved 10 pixels up
                    // and left. AddControl then snaps Y to a line and X to a character column.
                    intX = this.PointToClient(Control.MousePosition).X - 10;
                    intY = this.PointToClient(Control.MousePosition).Y - 10;

                    tnFieldNode = (TreeNode)e.Data.GetData(typeof(TreeNode));

                    // sender is pnlTicket, so AddControl uses the panel's location to turn these
                    // coordinates into panel coordinates. The last argument true creates a field,
                    // which can also add its caption label.
                    AddControl((Control)sender, null, null, tnFieldNode.Tag.ToString(), tnFieldNode.Text, intX, intY, true);

                    _blnDirty = true;
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: pnlTicket_DragDrop");
            }
        }

        /// <summary>
        /// Allows every effect for any payload. Filtering happens in pnlTicket_DragDrop, which
        /// ignores anything that is not a TreeNode.
        /// </summary>
        private void pnlTicket_DragEnter(object sender, DragEventArgs e)
        {
            try
            {
                _log.Debug("START: pnlTicket_DragEnter");

                e.Effect = DragDropEffects.All;
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: pnlTicket_DragEnter");
            }
        }

        /// <summary>
        /// Raised by the tracker after a move or resize. It copies the label's panel-relative
        /// geometry into its row, where the int values are stored as text in the string columns.
        /// </summary>
        private void _recTracker_ControlChange(Control ctlChanged)
        {
            DataRow rowField = null;

            try
            {
                _log.Debug("START: _recTracker_ControlChange");

                rowField = (DataRow)ctlChanged.Tag;
                rowField[TICKET_XML_FILE_TOP] = ctlChanged.Top;
                rowField[TICKET_XML_FILE_LEFT] = ctlChanged.Left;
                rowField[TICKET_XML_FILE_WIDTH] = ctlChanged.Width;
                rowField[TICKET_XML_FILE_HEIGHT] = ctlChanged.Height;

                _blnDirty = true;
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: _recTracker_ControlChange");
            }
        }
        #endregion

        #region Control Events
        /// <summary>
        /// Opens a different layout file. If there are unsaved edits the user is asked first: Yes
        /// saves, No discards, Cancel stops.
        /// </summary>
        private void btnBrowseTicketLayout_Click(object sender, EventArgs e)
        {
            string strCurrentConfiguration = "";
            string strTest = "";
            int dlgResult = 0;
            FileInfo objConfigFile = null;
            try
            {
                string strPath;

                _log.Debug("START: btnBrowseTicketLayout_Click");

                if (_blnDirty == true)
                {
                    dlgResult = (int)MessageBox.Show("Current configuration has been changed.  Would you like to save first?", "EZCommand", MessageBoxButtons.YesNoCancel);

                    switch (dlgResult)
                    {
                        case (int)DialogResult.No:
                            break;

                        case (int)DialogResult.Yes:
                            SaveTicketConfiguration(txtTicketCurrentLayout.Text);
                            // Still dirty after the save means the save failed or the Save As
                            // dialog was cancelled, so nothing is opened and no edits are lost.
                            if (_blnDirty == true)
                            {
                                return;
                            }
                            break;

                        case (int)DialogResult.Cancel:
                            return;
                    }
                }

                // "None" marks a layout that has never been saved. Otherwise the dialog opens in
                // the current file's folder, or in the configuration path when the text has no
                // backslash.
                if (txtTicketCurrentLayout.Text != "None")
                {
                    int i = txtTicketCurrentLayout.Text.LastIndexOf(@"\");
                    if (i != -1)
                    {
                        strTest = txtTicketCurrentLayout.Text.Substring(0, i);
                        strCurrentConfiguration = SystemFrameworkCS.clsFunctions.ShowFileOpenBrowser("EZCommand: Open Ticket Configuration File", strTest, "Ticket|*.xml");
                    }
                    else
                    {
                        strCurrentConfiguration = SystemFrameworkCS.clsFunctions.ShowFileOpenBrowser("EZCommand: Open Ticket Configuration File", this._strConfigurationPath, "Ticket|*.xml");
                    }

                }

                else
                {
                    // For an unsaved layout, the folder remembered from the last successful open
                    // is used. A stored value of "-1" falls back to the configuration path.
                    strPath = clsFunctions.ReadPeristantSetting("EZCommand", "NONE", "TicketConfigPath");

                    if (strPath == "-1")
                    {
                        strPath = this._strConfigurationPath;
                    }

                    strCurrentConfiguration = clsFunctions.ShowFileOpenBrowser("EZCommand: Open Ticket Configuration File", strPath, "Ticket|*.xml");

                }


                // An empty result means the dialog was cancelled. The folder is remembered only
                // after a file has been chosen and loaded.
                if (strCurrentConfiguration != "")
                {
                    LoadTicketConfiguration(strCurrentConfiguration);

                    objConfigFile = new FileInfo(strCurrentConfiguration);
                    clsFunctions.SavePeristantSetting("EZCommand", "NONE", "TicketConfigPath", objConfigFile.DirectoryName);
                }

            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: btnBrowseTicketLayout_Click");
            }
        }

        /// <summary>
        /// Chooses the language file that supplies the text shown in the field tree. Layout
        /// browsing is re-enabled only when a file is picked and a region is selected, so
        /// cancelling leaves it disabled.
        /// </summary>
        private void btnBrowseLanguageFile_Click(object sender, EventArgs e)
        {
            string strLanguageFile = "";
            string strTest = "";
            int dlgResult = 0;
            FileInfo objConfigFile = null;

            try
            {
                _log.Debug("START: btnBrowseLanguageFile_Click");

                btnBrowseTicketLayout.Enabled = false;
                if (_blnDirty == true)
                {
                    dlgResult = (int)MessageBox.Show("Current configuration has been changed.  Would you like to save first?", "EZCommand", MessageBoxButtons.YesNoCancel);

                    switch (dlgResult)
                    {
                        case (int)DialogResult.No:
                            break;

                        case (int)DialogResult.Yes:
                            // Same save-first rule as for layouts: if the save leaves the layout
                            // dirty, the language file is not changed.
                            SaveTicketConfiguration(txtTicketCurrentLayout.Text);
                            if (_blnDirty == true)
                            {
                                return;
                            }
                            break;

                        case (int)DialogResult.Cancel:
                            return;
                    }
                }

                if (txtLanguageFile.Text != "")
                {
                    int i = txtLanguageFile.Text.LastIndexOf(@"\");
                    if (i != -1)
                    {
                        strTest = txtLanguageFile.Text.Substring(0, i);
                        strLanguageFile = SystemFrameworkCS.clsFunctions.ShowFileOpenBrowser("EZCommand: Open Ticket Language File", strTest, "Language|*.lng");
                    }
                    else
                    {
                        strLanguageFile = SystemFrameworkCS.clsFunctions.ShowFileOpenBrowser("EZCommand: Open Ticket Language File", this._strConfigurationPath, "Language|*.lng");
                    }

                }

                else
                {

                    // Same fallback as the layout path, using the "TicketLangPath" setting.
                    string strPath = clsFunctions.ReadPeristantSetting("EZCommand", "NONE", "TicketLangPath");

                    if (strPath == "-1")
                    {
                        strPath = this._strConfigurationPath;
                    }

                    strLanguageFile = clsFunctions.ShowFileOpenBrowser("EZCommand: Open Ticket Language File", strPath, "Language|*.lng");
                }


                if (strLanguageFile != "")
                {
                    txtLanguageFile.Text = strLanguageFile;

                    if (cboRegion.SelectedValue != null)
                    {
                        // Reloads the field tree with the new language file for the current
                        // region. It also writes the region into the Region row again.
                        cboRegion_SelectedIndexChanged(null, null);
                        btnBrowseTicketLayout.Enabled = true;
                    }


                    objConfigFile = new FileInfo(strLanguageFile);
                    clsFunctions.SavePeristantSetting("EZCommand", "NONE", "TicketLangPath", objConfigFile.DirectoryName);
                }

            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: btnBrowseLanguageFile_Click");
            }
        }

        /// <summary>
        /// The "Saving ticket file..." status is raised before Save, which reports the outcome
        /// through another UpdateStatus call.
        /// </summary>
        private void btnTicketSave_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnTicketSave_Click");

                UpdateStatus("Saving ticket file...", true, false, false);
                Save();
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: btnTicketSave_Click");
            }
        }

        /// <summary>
        /// Asks for a target file and saves both the XML and the .tkt there. The chosen path
        /// becomes the current layout once SaveTicketConfiguration returns, whatever its outcome.
        /// Cancelling only reports a status.
        /// </summary>
        private void btnTicketSaveAs_Click(object sender, EventArgs e)
        {
            string strFile = "";

            try
            {
                _log.Debug("START: btnTicketSaveAs_Click");

                strFile = SystemFrameworkCS.clsFunctions.ShowFileSaveBrowser("EZCommand", this._strConfigurationPath, "Configuration|*.xml");

                if (strFile != "")
                {
                    SaveTicketConfiguration(strFile);

                    txtTicketCurrentLayout.Text = strFile;
                }

                else
                {
                    UpdateStatus("User cancelled ticket save", false, false, true);
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: btnTicketSaveAs_Click");
            }
        }

        /// <summary>
        /// Throws away unsaved edits. A layout never saved is rebuilt empty. A saved layout is
        /// reloaded from its file.
        /// </summary>
        private void btnTicketCancel_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnTicketCancel_Click");

                if (this.txtTicketCurrentLayout.Text == "None")
                {
                    // Detaches the tracker before its label is disposed.
                    if (this.Controls.Contains(_recTracker))
                    {
                        _recTracker.ControlChange -= new RectTracker.RectTracker.dlgControlChange(_recTracker_ControlChange);
                        this.Controls.Remove(_recTracker);
                    }

                    for (int i = 0; i < pnlTicket.Controls.Count; i++)
                    {
                        pnlTicket.Controls[i].Visible = false;
                        pnlTicket.Controls[i].Dispose();
                    }

                    pnlTicket.Controls.Clear();
                    // Resets the line count before InitializeForm adds the first line again.
                    _intTicketLines = 0;

                    // InitializeForm attaches the drag handlers again, so they are removed here to
                    // keep just one of each.
                    DragDropShutdown();
                    InitializeForm();
                }

                else
                {
                    LoadTicketConfiguration(txtTicketCurrentLayout.Text);
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: btnTicketCancel_Click");
            }
        }

        /// <summary>
        /// Appends one line at the bottom and marks the layout dirty. mimLineInsert_Click also uses
        /// it.
        /// </summary>
        private void btnAddLine_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnAddLine_Click");

                AddTicketLine();

                _blnDirty = true;
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: btnAddLine_Click");
            }
        }

        /// <summary>
        /// Reloads the field tree for the selected region and records the selection in the single
        /// Region row, so the region is saved with the layout.
        /// </summary>
        private void cboRegion_SelectedIndexChanged(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: cboRegion_SelectedIndexChanged");

                LoadFields();

                _dstTicket.Tables["Region"].Rows[0]["Region"] = this.cboRegion.SelectedValue;
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: cboRegion_SelectedIndexChanged");
            }
        }

        /// <summary>
        /// Attached to pnlTicket and to every label. A click anywhere on the ticket removes the
        /// tracker. Setting it to null also stops vbrTicket_Scroll from moving it.
        /// </summary>
        private void ctl_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: ctl_Click");

                if (this.Controls.Contains(_recTracker))
                {
                    _recTracker.ControlChange -= new RectTracker.RectTracker.dlgControlChange(_recTracker_ControlChange);
                    this.Controls.Remove(_recTracker);
                    _recTracker = null;
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: ctl_Click");
            }
        }

        /// <summary>
        /// Scrolls by moving the whole panel by the negative of the change. Going from 0 to 20
        /// moves pnlTicket up 20 pixels. The tracker sits on this control, outside the panel, so it
        /// is moved by the same amount.
        /// </summary>
        private void vbrTicket_Scroll(object sender, ScrollEventArgs e)
        {
            try
            {
                _log.Debug("START: vbrTicket_Scroll");

                pnlTicket.Top = pnlTicket.Top - (e.NewValue - e.OldValue);

                if (_recTracker != null)
                {
                    _recTracker.Top = _recTracker.Top - (e.NewValue - e.OldValue);
                    _recTracker.MoveOffset(e.NewValue - e.OldValue);
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: vbrTicket_Scroll");
            }
        }
        #endregion

        #region Private Methods
        /// <summary>
        /// Resets the editor to an empty one-line layout: sizes the panel, attaches click and drag
        /// handlers, draws the first line and builds a new layout DataSet. The constructor and the
        /// cancel of an unsaved layout both use it.
        /// </summary>
        private void InitializeForm()
        {
            DataRow rowField = null;
            DataTable tblField = null;

            try
            {
                _log.Debug("START: InitializeForm");

                pnlTicket.Height = LINE_HEIGHT;
                pnlTicket.Click += new EventHandler(ctl_Click);

                DragDropSetup();

                // A tracker attached only to pnlTicket. Here it is used just to read the pixel
                // width of the longest ticket line from its character map.
                _recTracker = new RectTracker.RectTracker(pnlTicket);

                pnlTicket.Width = _recTracker.PixelToCharMap[_recTracker.MaxTicketLineSize];

                // Because this runs before the new DataSet is created, the RowCount written at the
                // end of AddTicketLine does not reach the new Rows table, which is set to "1"
                // below.
                this.AddTicketLine();

                _dstTicket = new DataSet("Field");

                tblField = new DataTable("Field");
                _dstTicket.Tables.Add(tblField);
                // All stored columns are strings, so code that reads them parses with Convert and
                // code that writes ints stores them as text.
                tblField.Columns.Add(TICKET_XML_FILE_FIELD_ID, System.Type.GetType("System.String"));
                tblField.Columns.Add(TICKET_XML_FILE_LABEL_FIELD_ID, System.Type.GetType("System.String"));
                tblField.Columns.Add(TICKET_XML_FILE_LANGUAGE_ID, System.Type.GetType("System.String"));
                tblField.Columns.Add(TICKET_XML_FILE_TOP, System.Type.GetType("System.String"));
                tblField.Columns.Add(TICKET_XML_FILE_LEFT, System.Type.GetType("System.String"));
                tblField.Columns.Add(TICKET_XML_FILE_HEIGHT, System.Type.GetType("System.String"));
                tblField.Columns.Add(TICKET_XML_FILE_WIDTH, System.Type.GetType("System.String"));
                tblField.Columns.Add(TICKET_XML_FILE_JUSTIFY, System.Type.GetType("System.String"));
                tblField.Columns.Add(TICKET_XML_FILE_CONDITIONAL, System.Type.GetType("System.String"));
                tblField.Columns.Add(TICKET_XML_FILE_FUNCTION, System.Type.GetType("System.String"));
                // Computed columns that convert Top and Left to Int32. DrawTicket and
                // SaveTicketConfiguration sort on them.
                tblField.Columns.Add(TICKET_SORT_FIELD_TOP, System.Type.GetType("System.Int32"), TICKET_XML_FILE_TOP);
                tblField.Columns.Add(TICKET_SORT_FIELD_LEFT, System.Type.GetType("System.Int32"), TICKET_XML_FILE_LEFT);

                tblField = new DataTable("Region");
                _dstTicket.Tables.Add(tblField);
                tblField.Columns.Add("Region", System.Type.GetType("System.String"));
                rowField = tblField.NewRow();
                tblField.Rows.Add(rowField);
                // The Region table always has exactly one row. Region changes and
                // LoadTicketConfiguration read and write Rows[0]. Before LoadRegions has bound the
                // combo box, the selected value is null.
                rowField["Region"] = this.cboRegion.SelectedValue;

                tblField = new DataTable("Rows");
                _dstTicket.Tables.Add(tblField);
                tblField.Columns.Add("RowCount", typeof(string));
                rowField = tblField.NewRow();
                tblField.Rows.Add(rowField);
                rowField["RowCount"] = "1";

                uclTicketGrid1 = new uclTicketGrid(pnlTicket);
                pnlTicket.Controls.Add(uclTicketGrid1);
                uclTicketGrid1.BorderStyle = BorderStyle.None;
                uclTicketGrid1.Size = new Size(this.pnlTicket.Width, LINE_HEIGHT);
                uclTicketGrid1.Location = new Point(0, 0);
                uclTicketGrid1.SendToBack();
                

                // "None" is the marker that the save, browse and cancel paths test for a layout
                // that has no file yet.
                txtTicketCurrentLayout.Text = "None";

                //slf load
                clsSLF slfHandle;
                slfHandle = new clsSLF();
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

        /// <summary>
        /// Only logs. All the setup happens in the overload that takes a path.
        /// </summary>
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

        /// <summary>
        /// Called when the editor is shown. It loads the field configuration, regions, field tree
        /// and menus on the first call only. On every call it updates the fallback folder and
        /// removes any leftover tracker.
        /// </summary>
        public void Activate(string strConfigurationPath)
        {
            try
            {
                _log.Debug("START: Activate");

                if (_blnVisited == false)
                {
                    clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
                    LoadRegions();
                    LoadFields();
                    LoadMenus();

                    _blnVisited = true;
                }

                _strConfigurationPath = strConfigurationPath;

                if (this.Controls.Contains(_recTracker))
                {
                    _recTracker.ControlChange -= new RectTracker.RectTracker.dlgControlChange(_recTracker_ControlChange);
                    this.Controls.Remove(_recTracker);
                }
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

        /// <summary>
        /// Attaches the drop handlers to pnlTicket. DragDropShutdown removes them, and each reset
        /// calls it before this runs again.
        /// </summary>
        private void DragDropSetup()
        {
            try
            {
                _log.Debug("START: DragDropSetup");

                pnlTicket.DragEnter += new DragEventHandler(pnlTicket_DragEnter);
                pnlTicket.DragDrop += new DragEventHandler(pnlTicket_DragDrop);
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

        /// <summary>
        /// Removes the handlers attached by DragDropSetup. The new delegates compare equal to the
        /// attached ones, so the removal works.
        /// </summary>
        private void DragDropShutdown()
        {
            try
            {
                _log.Debug("START: DragDropShutdown");

                pnlTicket.DragEnter -= new DragEventHandler(pnlTicket_DragEnter);
                pnlTicket.DragDrop -= new DragEventHandler(pnlTicket_DragDrop);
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

        /// <summary>
        /// Binds the region combo box to the first shared region table, using column ID as the
        /// value and column Name as the text.
        /// </summary>
        private void LoadRegions()
        {
            try
            {
                _log.Debug("START: LoadRegions");

                cboRegion.ValueMember = TICKET_XML_FILE_ID;
                cboRegion.DisplayMember = TICKET_XML_FILE_NAME;
                cboRegion.DataSource = clsVariables._clsFields.Regions.Tables[0];
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: LoadRegions");
            }
        }

        /// <summary>
        /// Does nothing until a region is selected and a language file is set. Then it fills the
        /// tree with the shared field list for that region, with text from the language file.
        /// </summary>
        private void LoadFields()
        {
            try
            {
                _log.Debug("START: LoadFields");

                if (cboRegion.SelectedValue != null && txtLanguageFile.Text.Trim() != "")
                {
                    uclFieldTreeView1.WMRequirement = cboRegion.SelectedValue.ToString();
                    uclFieldTreeView1.WMRequirementName = cboRegion.Text;
                    uclFieldTreeView1.LoadFields(clsVariables._clsFields.Fields, txtLanguageFile.Text, true);
                }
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

        /// <summary>
        /// Attaches the Opening handler and adds one submenu item per conditional and per function.
        /// Each item's Text is the Name and its Tag the ID string. Those Tags are what Opening
        /// compares with the row values and what the click handlers store. Calling it again would
        /// duplicate both the items and the handler.
        /// </summary>
        public void LoadMenus()
        {
            ToolStripItem tsiMenu = null;

            try
            {
                _log.Debug("START: LoadMenus");

                cmuField.Opening += new System.ComponentModel.CancelEventHandler(cmuTicket_Opening);

                foreach (DataRow rowConditional in clsVariables._clsFields.Conditionals.Tables[0].Rows)
                {
                    tsiMenu = mimConditionals.DropDownItems.Add(rowConditional[TICKET_XML_FILE_NAME].ToString());
                    tsiMenu.Tag = rowConditional[TICKET_XML_FILE_ID].ToString();
                    ((ToolStripMenuItem)tsiMenu).CheckOnClick = true;
                    tsiMenu.Click += new EventHandler(tsiConditional_Click);
                }

                foreach (DataRow rowFunction in clsVariables._clsFields.Functions.Tables[0].Rows)
                {
                    tsiMenu = mimFunctions.DropDownItems.Add(rowFunction[TICKET_XML_FILE_NAME].ToString());
                    tsiMenu.Tag = rowFunction[TICKET_XML_FILE_ID].ToString();
                    ((ToolStripMenuItem)tsiMenu).CheckOnClick = true;
                    tsiMenu.Click += new EventHandler(tsiFunction_Click);
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: LoadMenus");
            }
        }

        /// <summary>
        /// Replaces the current layout with the one in the file, then shows the file as current and
        /// clears the dirty flag. If any step throws, the exception is logged and the steps after
        /// it do not run.
        /// </summary>
        private void LoadTicketConfiguration(string strFQN)
        {
            try
            {
                _log.Debug("START: LoadTicketConfiguration");

                if (this.Controls.Contains(_recTracker))
                {
                    _recTracker.ControlChange -= new RectTracker.RectTracker.dlgControlChange(_recTracker_ControlChange);
                    this.Controls.Remove(_recTracker);
                }

                // Empties the rows of every table but keeps the schema, so ReadXml loads into the
                // existing columns.
                _dstTicket.Clear();

                // DTD processing is turned off and no resolver is set, so the reader does not
                // process DTDs or fetch external resources while loading.
                XmlReaderSettings xrsTicket = new XmlReaderSettings();
                xrsTicket.DtdProcessing = DtdProcessing.Prohibit;
                xrsTicket.XmlResolver = null;

                using (XmlReader xrdTicket = XmlReader.Create(strFQN, xrsTicket))
                {
                    _dstTicket.ReadXml(xrdTicket);
                }

                // Drops whichever intTop/intLeft columns are present and adds them again as Int32
                // expressions over Top and Left, so the sort columns always have that definition
                // after a read.
                if (_dstTicket.Tables["Field"].Columns.Contains(TICKET_SORT_FIELD_TOP))
                    _dstTicket.Tables["Field"].Columns.Remove(TICKET_SORT_FIELD_TOP);

                _dstTicket.Tables["Field"].Columns.Add(TICKET_SORT_FIELD_TOP, System.Type.GetType("System.Int32"), TICKET_XML_FILE_TOP);

                if (_dstTicket.Tables["Field"].Columns.Contains(TICKET_SORT_FIELD_LEFT))
                    _dstTicket.Tables["Field"].Columns.Remove(TICKET_SORT_FIELD_LEFT);

                _dstTicket.Tables["Field"].Columns.Add(TICKET_SORT_FIELD_LEFT, System.Type.GetType("System.Int32"), TICKET_XML_FILE_LEFT);

                // The file must contain a Region row. Changing the selection raises
                // SelectedIndexChanged, which reloads the field tree before DrawTicket asks it for
                // label text.
                cboRegion.SelectedValue = _dstTicket.Tables["Region"].Rows[0]["Region"];

                txtTicketCurrentLayout.Text = strFQN;

                _blnDirty = false;
                // Called after _blnDirty is cleared. Neither AddTicketLine nor the restoring
                // AddControl marks the layout dirty, so a freshly loaded layout stays clean.
                DrawTicket();
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: LoadTicketConfiguration");
            }
        }

        /// <summary>
        /// Rebuilds the panel from the DataSet: removes every child, resets position and scroll
        /// bar, adds RowCount lines and then creates one label per current Field row. For RowCount
        /// 3, the height goes from 20 to 80 and separators are drawn at 20, 40 and 60.
        /// </summary>
        private void DrawTicket()
        {
            int intTicketLineCount = 0;
            Control ctlRemoved = null;
            try
            {
                _log.Debug("START: DrawTicket");

                intTicketLineCount = pnlTicket.Controls.Count;

                // Removes the last child on each pass, so the shrinking collection never has to be
                // indexed past its end. Each removed control is also disposed.
                for (int i = 0; i < intTicketLineCount; i++)
                {
                    ctlRemoved = pnlTicket.Controls[pnlTicket.Controls.Count - 1];
                    this.pnlTicket.Controls.Remove(ctlRemoved);
                    ctlRemoved.Dispose();
                }

                pnlTicket.Top = PANEL_TOP;
                pnlTicket.Height = LINE_HEIGHT;
                vbrTicket.Visible = false;
                vbrTicket.Maximum = LINE_HEIGHT;

                _intTicketLines = 0;
                // Each AddTicketLine writes the running count into RowCount, so after the loop it
                // equals the original value again.
                int intRowCount = Convert.ToInt32(_dstTicket.Tables["Rows"].Rows[0]["RowCount"]);
                for (int i = 0; i < intRowCount; i++)
                {
                    AddTicketLine();
                }

                // Rows are drawn deepest first, so the first label grows the panel to full depth
                // and the others seldom need to.
                foreach (DataRow rowField in _dstTicket.Tables["Field"].Select("", "intTop DESC"))
                {
                    AddControl(rowField);
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: DrawTicket");
            }
        }

        /// <summary>
        /// Writes the layout twice: the DataSet as XML at strFQN, then a .tkt file beside it with
        /// one SLF record per field in line order. Both "None" and a Save As cancel leave the
        /// layout dirty, as does any failure after the XML write, which the save-first prompts rely
        /// on. Any SLF file that was opened is closed in finally, including after the early
        /// returns.
        /// </summary>
        private void SaveTicketConfiguration(string strFQN)
        {
            byte intLine = 0;
            byte bytLine = 0;
            byte bytSubLine = 0;
            string strLCPFile = "";
            FileInfo finConfigFile = null;
            FileInfo finLCPFile = null;
            SLF.clsSLF.LCPFSTicketRecord rcdTicket;
            SLF.clsSLF clsSLF = null;
            ManagedSLF.SLFFile slfFile = null;
            Label lblTicket = null;

            try
            {
                _log.Debug("START: SaveTicketConfiguration");

                // A layout without a file goes through Save As, which calls back here with the
                // chosen path.
                if (strFQN == "None")
                {
                    btnTicketSaveAs_Click(null, null);
                    return;
                }

                _dstTicket.WriteXml(strFQN);

                finConfigFile = new FileInfo(strFQN);
                // Same folder and name with a .tkt extension: C:\t\a.xml gives C:\t\a.tkt.
                strLCPFile = finConfigFile.Directory + @"\" + finConfigFile.Name.Replace(finConfigFile.Extension, ".tkt");

                finLCPFile = new FileInfo(strLCPFile);
                // An existing .tkt is deleted before OpenSLFFile is called.
                if (finLCPFile.Exists)
                {
                    finLCPFile.Delete();
                }

                clsSLF = new SLF.clsSLF();
                slfFile = clsSLF.OpenSLFFile(strLCPFile);

                // Only the XML has been written at this point. The layout stays dirty and no
                // record is written.
                if (slfFile == null)
                {
                    UpdateStatus("Could not create the " + finLCPFile.Name + " file", false, false, true);
                    return;
                }

                lblTicket = new Label();
                lblTicket.Font = new Font("Courier New", 12);
                // Scratch label with the fields' font, used to convert pixel distances into
                // character counts.
                foreach (System.Data.DataRow rowSave in _dstTicket.Tables["Field"].Select("", "intTop ASC, intLeft ASC"))
                {
                    rcdTicket = new SLF.clsSLF.LCPFSTicketRecord();
                    intLine = (byte)(Convert.ToInt32(rowSave[TICKET_XML_FILE_TOP]) / LINE_HEIGHT);

                    // bytSubLine counts fields within one line and restarts at 0 whenever the
                    // sorted rows reach a new line.
                    if (intLine != bytLine)
                    {
                        bytLine = intLine;
                        bytSubLine = 0;
                    }

                    rcdTicket.shtLine_LineOrdinal = Convert.ToUInt16((bytSubLine++ * 256) + bytLine);
                    rcdTicket.intFieldID = 0;

                    rcdTicket.shtLanguageID = 0;
                    // The literal 999999 leaves both the field ID and the language ID at 0.
                    if (rowSave[TICKET_XML_FILE_FIELD_ID].ToString() != "999999")
                    {
                        // A row with no field ID is a caption label. If it also has a label ID,
                        // its field ID is normalised to "-1" and its language ID is written.
                        if (rowSave[TICKET_XML_FILE_FIELD_ID].ToString() == "-1" || rowSave[TICKET_XML_FILE_FIELD_ID].ToString() == "")
                        {
                            if (rowSave[TICKET_XML_FILE_LABEL_FIELD_ID].ToString() != "-1" &
                                rowSave[TICKET_XML_FILE_LABEL_FIELD_ID].ToString() != "")
                            {
                                rowSave[TICKET_XML_FILE_FIELD_ID] = "-1";
                                rcdTicket.shtLanguageID = Convert.ToUInt16(Convert.ToInt32(rowSave[TICKET_XML_FILE_LANGUAGE_ID]));
                            }
                        }

                        else
                        {
                            // These normalising writes change the DataSet after the XML was
                            // written, so they appear in the file only on the next save.
                            rowSave[TICKET_XML_FILE_LABEL_FIELD_ID] = "-1";

                            string fieldId = rowSave[TICKET_XML_FILE_FIELD_ID].ToString();

                            // Only the part before the first comma is written, so "120,3" gives
                            // 120. A value above 65535 fails the UInt16 conversion, and the catch
                            // reports the save as failed.
                            if (fieldId.Contains(","))
                                fieldId = fieldId.Split(',')[0];

                            rcdTicket.intFieldID = Convert.ToUInt16(fieldId);
                        }
                    }

                    // Left and Width are both stored as character counts. The scratch label is
                    // given the pixel width, and CalculateNumCharFit works out how many characters
                    // fit. Convert.ToByte throws if the count is above 255.
                    lblTicket.Width = Convert.ToInt32(rowSave[TICKET_XML_FILE_LEFT]);
                    rcdTicket.bytLeft = Convert.ToByte(clsVariables._clsFields.CalculateNumCharFit(lblTicket));

                    lblTicket.Width = Convert.ToInt32(rowSave[TICKET_XML_FILE_WIDTH]);
                    rcdTicket.bytWidth = Convert.ToByte(clsVariables._clsFields.CalculateNumCharFit(lblTicket));

                    rcdTicket.bytJustify = Convert.ToByte(Convert.ToInt32(rowSave[TICKET_XML_FILE_JUSTIFY]));
                    rcdTicket.bytConditional = Convert.ToByte(Convert.ToInt32(rowSave[TICKET_XML_FILE_CONDITIONAL]));
                    rcdTicket.bytFunction = Convert.ToByte(Convert.ToInt32(rowSave[TICKET_XML_FILE_FUNCTION]));

                    // A failed write stops the save at this record. Records already written stay
                    // in the file, and the layout stays dirty.
                    if (clsSLF.WriteRecordToFile(slfFile, rcdTicket) == false)
                    {
                        UpdateStatus("Ticket file save failed", false, false, true);
                        return;
                    }
                }

                // Reached only when no exception was thrown and every record was written.
                _blnDirty = false;
                UpdateStatus("Ticket file saved successfully", false, false, false);
            }

            catch (Exception ex)
            {
                // Any exception, including a failed conversion of a row value, is reported as a
                // failed save, and _blnDirty stays true.
                UpdateStatus("Ticket file save failed", false, false, true);
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                if ((clsSLF != null) && (slfFile != null))
                {
                    clsSLF.CloseSLFFile(slfFile);
                }

                _log.Debug("END: SaveTicketConfiguration");
            }
        }
        #endregion

        #region ifcUserControl Members
        /// <summary>
        /// UpdateStatus is invoked without a null check, so with no subscriber the call throws
        /// inside the caller's try and is only logged.
        /// </summary>
        public event dlgStatus UpdateStatus;
        public event dlgCommunicationFailed CommunicationFailed;
        public event dlgClear ConfigurationClear;
        public event dlgSave ConfigurationSave;

        /// <summary>
        /// Clears by the same route as the Cancel button. blnUpdateForm is not read.
        /// </summary>
        public void Clear(bool blnUpdateForm)
        {
            try
            {
                _log.Debug("START: Clear");

                btnTicketCancel_Click(null, null);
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

        /// <summary>
        /// Uses Save As when the layout has no file yet, otherwise overwrites the current file.
        /// </summary>
        public void Save()
        {
            try
            {
                _log.Debug("START: Save");

                if (txtTicketCurrentLayout.Text == "None")
                {
                    btnTicketSaveAs_Click(null, null);
                }

                else
                {
                    SaveTicketConfiguration(txtTicketCurrentLayout.Text);
                }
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

        /// <summary>
        /// Only logs.
        /// </summary>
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

        /// <summary>
        /// Returns true from the try block. The final return false is reached only if the debug log
        /// call throws.
        /// </summary>
        public bool RetrieveDataFromLCR(Control.ControlCollection ccnControls)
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

        #region Public Methods
        /// <summary>
        /// Appends one line: the panel grows by 20, and a 1-pixel separator and a grid strip are
        /// placed at the new line's Top. The scroll bar's Maximum is updated from the height before
        /// the growth. With vbrTicket 409 pixels high and a panel height of 420: Maximum = 420 -
        /// (409 - 20) = 31 and the bar is shown. The height then becomes 440 and Maximum 51.
        /// </summary>
        public void AddTicketLine()
        {
            Panel pnlTicketLine = null;

            try
            {
                _log.Debug("START: AddTicketLine");

                if (pnlTicket.Height >= vbrTicket.Height)
                {
                    vbrTicket.Maximum = pnlTicket.Height - (vbrTicket.Height - LINE_HEIGHT);

                    if (vbrTicket.Visible == false)
                    {
                        vbrTicket.Visible = true;
                    }
                }

                pnlTicket.Height = pnlTicket.Height + LINE_HEIGHT;
                vbrTicket.Maximum = vbrTicket.Maximum + LINE_HEIGHT;

                pnlTicketLine = new Panel();
                pnlTicket.Controls.Add(pnlTicketLine);
                pnlTicketLine.BorderStyle = BorderStyle.FixedSingle;
                pnlTicketLine.Size = new Size(pnlTicket.Width, 1);
                pnlTicketLine.Location = new Point(0, ++_intTicketLines * LINE_HEIGHT);

                uclTicketGrid uclGridLine = new uclTicketGrid(pnlTicket);
                pnlTicket.Controls.Add(uclGridLine);
                uclGridLine.BorderStyle = BorderStyle.None;
                uclGridLine.Size = new Size(pnlTicket.Width, LINE_HEIGHT);
                uclGridLine.Location = new Point(0, _intTicketLines * LINE_HEIGHT);
                uclGridLine.SendToBack();

                // Stores the line count so that DrawTicket can rebuild the same number of lines
                // after a save and reload.
                _dstTicket.Tables["Rows"].Rows[0]["RowCount"] = _intTicketLines;
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: AddTicketLine");
            }
        }

        /// <summary>
        /// Removes the bottom line. The panel shrinks by 20, the lowest separator is removed, and
        /// RowCount drops by one. The grid strip for that line is not removed here, so
        /// mimLineDelete_Click calls DrawTicket next. The scroll bar is hidden every time.
        /// </summary>
        public void RemoveTicketLine()
        {
            int intMaximumLow = 0;
            Panel pnlTicketLine = null;

            try
            {
                _log.Debug("START: RemoveTicketLine");

                pnlTicket.Height = pnlTicket.Height - LINE_HEIGHT;
                vbrTicket.Visible = false;

                foreach (Control ctlTicketLine in pnlTicket.Controls)
                {
                    // Matches the exact type name "Panel", so it finds only the separators. Labels
                    // and grid strips have other type names.
                    if (ctlTicketLine.GetType().Name == "Panel")
                    {
                        if (ctlTicketLine.Top > intMaximumLow)
                        {
                            intMaximumLow = ctlTicketLine.Top;
                            pnlTicketLine = (Panel)ctlTicketLine;
                        }
                    }
                }

                // The panel shrinks by a further 20 when the lowest separator is within 409 + 20 =
                // 429 pixels. With separators at 20, 40 and 60, the lowest is 60, so the panel
                // shrinks by 40 in total.
                if (intMaximumLow <= vbrTicket.Height + LINE_HEIGHT)
                {
                    pnlTicket.Height = pnlTicket.Height - LINE_HEIGHT;
                }

                if (pnlTicketLine != null)
                {
                    pnlTicket.Controls.Remove(pnlTicketLine);
                    pnlTicketLine.Dispose();
                    pnlTicketLine = null;
                }

                _intTicketLines--;
                _dstTicket.Tables["Rows"].Rows[0]["RowCount"] = _intTicketLines;

                _blnDirty = true;
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: RemoveTicketLine");
            }
        }

        /// <summary>
        /// Writes the justify code from the menu item's Tag into the label's row. The label's Tag
        /// must be a DataRow from the Field table, otherwise the cast throws and is logged.
        /// </summary>
        public void AddJustify(Label lblClicked, ToolStripItem tsiSelected)
        {
            DataRow rowField = null;

            try
            {
                _log.Debug("START: AddJustify");

                rowField = (DataRow)lblClicked.Tag;
                rowField[TICKET_XML_FILE_JUSTIFY] = tsiSelected.Tag;

                _blnDirty = true;
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: AddJustify");
            }
        }

        /// <summary>
        /// Stores the function ID from the item's Tag in the Function column and marks the layout
        /// dirty.
        /// </summary>
        public void AddFunction(Label lblClicked, ToolStripItem tsiSelected)
        {
            DataRow rowField = null;

            try
            {
                _log.Debug("START: AddFunction");

                rowField = (DataRow)lblClicked.Tag;
                rowField[TICKET_XML_FILE_FUNCTION] = tsiSelected.Tag;

                _blnDirty = true;
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: AddFunction");
            }
        }

        /// <summary>
        /// Stores the conditional ID from the item's Tag in the Conditional column and marks the
        /// layout dirty.
        /// </summary>
        public void AddConditional(Label lblClicked, ToolStripItem tsiSelected)
        {
            DataRow rowField = null;

            try
            {
                _log.Debug("START: AddConditional");

                rowField = (DataRow)lblClicked.Tag;
                rowField[TICKET_XML_FILE_CONDITIONAL] = tsiSelected.Tag;

                _blnDirty = true;
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: AddConditional");
            }
        }

        /// <summary>
        /// Creates a label and its Field row from a drop. With blnField true it places a field, and
        /// if the field has a language ID it calls itself with blnField false to add a caption
        /// label at column 0. That call pushes the field to the right of the caption. lblDropField
        /// and rowAddField are used only in the caption call. strTag must be "fieldID|languageID".
        /// If it has no '|', the exception comes after the label and its row have already been
        /// added.
        /// </summary>
        public void AddControl(Control sender, Label lblDropField, DataRow rowAddField, string strTag, string strText, int intX, int intY, bool blnField)
        {
            string strField = "";
            DataRow rowField = null;

            try
            {
                _log.Debug("START: AddControl - Manual");

                Label lblText = new Label();
                lblText.Click += new EventHandler(ctl_Click);
                lblText.Font = new Font("Courier New", 12);
                // Newlines are trimmed only at the ends. Captions are yellow, and fields that have
                // no text are light green.
                lblText.Text = strText.Trim(new char[] { '\n' });

                if (blnField == false)
                {
                    lblText.BackColor = Color.Yellow;
                }

                else
                {
                    if (strText == "")
                    {
                        lblText.BackColor = Color.LightGreen;
                    }
                }

                lblText.BorderStyle = BorderStyle.FixedSingle;

                // A caption shorter than 5 characters gets one extra character of width: "Qty" is
                // measured as 4 characters.
                int lengthText = lblText.Text.Length;
                if (!blnField && lengthText < 5)
                    ++lengthText;

                lblText.Width = clsVariables._clsFields.FindTicketFieldPixelWidthByCharacterLength(lblText, lengthText);

                lblText.Height = FIELD_HEIGHT;

                if (blnField == true)
                {
                    lblText.TextAlign = ContentAlignment.MiddleRight;
                }

                else
                {
                    lblText.TextAlign = ContentAlignment.MiddleLeft;
                }

                lblText.Visible = true;
                lblText.ContextMenuStrip = cmuField;

                // Snaps Y to the nearest line with the default banker's rounding. With
                // pnlTicket.Top 65 and intY 108: 43/20 = 2.15, which rounds to 2, times 20 is 40,
                // plus 65 is 105. After sender's Y is subtracted below, the label's Top is 40. An
                // exact half such as 2.5 rounds to 2 here, unlike the line menu handlers.
                intY = (Convert.ToInt32(Math.Round((Convert.ToDouble(intY - pnlTicket.Top)) / LINE_HEIGHT) * LINE_HEIGHT) + pnlTicket.Top);

                // For a drop right of the panel's left edge, X becomes the first PixelToCharMap
                // entry, from 1 to 35, that is larger than the offset. That entry is used directly
                // as the panel-relative Left. If no entry is larger, intX is used unchanged.
                if (intX - sender.Location.X > 0)
                {
                    for (int i = 1; i <= 35; i++)
                    {
                        if (intX - sender.Location.X < (clsVariables._clsFields.PixelToCharMap[i]))
                        {
                            intX = clsVariables._clsFields.PixelToCharMap[i];
                            break;
                        }
                    }

                    lblText.Location = new Point(intX, intY - sender.Location.Y);
                }

                else
                {
                    // A drop at or left of the panel's edge keeps its raw offset. The caption call
                    // takes this branch, because intX is pnlTicket.Left, which gives a Left of 0.
                    lblText.Location = new Point(intX - sender.Location.X, intY - sender.Location.Y);
                }

                // In the caption call, the field label is moved right to start where the caption
                // ends and kept inside the panel. A 50-pixel caption at 0 moves a field at Left 30
                // to 50. The field row's Left is updated to match.
                if (!blnField)
                {
                    if (lblDropField.Left < (lblText.Left + lblText.Width))               /*to avoid overlapping*/
                        lblDropField.Left = (lblText.Left + lblText.Width);

                    if ((lblDropField.Left + lblDropField.Width) > pnlTicket.Width)        /*to fit inside the panelDevice */
                        lblDropField.Left = pnlTicket.Width - lblDropField.Width;

                    rowAddField[TICKET_XML_FILE_LEFT] = lblDropField.Left;
                }

                pnlTicket.Controls.Add(lblText);

                strField = strTag.Split('|')[0].ToString();
                // Tables[0] is the Field table, the first table added to the DataSet.
                rowField = _dstTicket.Tables[0].NewRow();
                _dstTicket.Tables[0].Rows.Add(rowField);

                if (blnField == true)
                {
                    rowField[TICKET_XML_FILE_FIELD_ID] = strField;
                    rowField[TICKET_XML_FILE_LABEL_FIELD_ID] = "-1";
                }

                else
                {
                    rowField[TICKET_XML_FILE_FIELD_ID] = "-1";
                    rowField[TICKET_XML_FILE_LABEL_FIELD_ID] = strField;
                    lblText.BringToFront();
                }

                rowField[TICKET_XML_FILE_LANGUAGE_ID] = strTag.ToString().Split('|')[1].ToString();
                rowField[TICKET_XML_FILE_TOP] = lblText.Top;
                rowField[TICKET_XML_FILE_LEFT] = lblText.Left;

                if (blnField == true)
                {
                    // Fields default to right justify and captions to left, matching the TextAlign
                    // set above.
                    rowField[TICKET_XML_FILE_JUSTIFY] = JUSTIFY_RIGHT;
                }

                else
                {
                    rowField[TICKET_XML_FILE_JUSTIFY] = JUSTIFY_LEFT;
                }

                rowField[TICKET_XML_FILE_FUNCTION] = 0;
                rowField[TICKET_XML_FILE_CONDITIONAL] = clsVariables._clsFields.FindControlConditionalByID(strField);

                if ((blnField == true) && (strField.Equals("999999") == false))
                {
                    // For real fields the width is raised to the minimum from the shared field
                    // data for that ID. 999999 keeps the width measured from its text.
                    lblText.MinimumSize = new Size(clsVariables._clsFields.FindTicketControlMinimumWidthByID(strField, lblText), FIELD_HEIGHT);
                    lblText.Size = lblText.MinimumSize;
                }

                // Height and Width are recorded after the minimum width has been applied, so the
                // row matches the label as shown.
                rowField[TICKET_XML_FILE_HEIGHT] = lblText.Height;
                rowField[TICKET_XML_FILE_WIDTH] = lblText.Width;

                lblText.Tag = rowField;

                // Only a field, and only when its language ID is not "0", not empty and not
                // 999999, gets a caption. The caption call passes blnField false, so the recursion
                // stops after one level.
                if ((blnField == true) && (rowField[TICKET_XML_FILE_LANGUAGE_ID].ToString() != "0" && rowField[TICKET_XML_FILE_LANGUAGE_ID].ToString() !=""
                    && rowField[TICKET_XML_FILE_LANGUAGE_ID].ToString() != "999999"))
                {
                    AddControl(sender, lblText, rowField, strTag, strText, pnlTicket.Left, intY, false);
                }

                lblText.BringToFront();
                _blnDirty = true;
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: AddControl - Manual");
            }
        }

        /// <summary>
        /// Rebuilds one label from a stored row without marking the layout dirty. The row decides
        /// the type: an empty or "-1" field ID gives a yellow caption keyed by the label ID, and an
        /// empty or "-1" label ID gives a field keyed by the field ID. When both are "-1", the
        /// second test wins with ID "-1", and the label stays yellow.
        /// </summary>
        public void AddControl(DataRow rowRestore)
        {
            string strField = "";

            try
            {
                _log.Debug("START: AddControl - Restore");

                Label lblText = new Label();
                lblText.Click += new EventHandler(ctl_Click);
                lblText.Font = new Font("Courier New", 12);

                if (rowRestore[TICKET_XML_FILE_FIELD_ID].ToString() == "" || rowRestore[TICKET_XML_FILE_FIELD_ID].ToString() == "-1")
                {
                    strField = rowRestore[TICKET_XML_FILE_LABEL_FIELD_ID].ToString();
                    lblText.BackColor = Color.Yellow;
                }

                if (rowRestore[TICKET_XML_FILE_LABEL_FIELD_ID].ToString() == "" || rowRestore[TICKET_XML_FILE_LABEL_FIELD_ID].ToString() == "-1")
                {
                    strField = rowRestore[TICKET_XML_FILE_FIELD_ID].ToString();

                    // The text comes from the field tree, so it is empty until LoadFields has
                    // filled the tree for the region and language file. A field with no text is
                    // shown light green.
                    if (uclFieldTreeView1.GetFieldText(strField) == "")
                    {
                        lblText.BackColor = Color.LightGreen;
                    }
                }

                lblText.Text = uclFieldTreeView1.GetFieldText(strField);
                lblText.BorderStyle = BorderStyle.FixedSingle;
                lblText.Height = FIELD_HEIGHT;

                // Adds lines until the row's Top is no more than the panel height minus two lines.
                // From a height of 40 and Top 100, five lines are added, bringing the height to
                // 140.
                while (pnlTicket.Height - (2 * LINE_HEIGHT) < Convert.ToInt32(rowRestore[TICKET_XML_FILE_TOP].ToString()))
                {
                    AddTicketLine();
                }

                lblText.Location = new Point(Convert.ToInt32(rowRestore[TICKET_XML_FILE_LEFT].ToString()),
                    Convert.ToInt32(rowRestore[TICKET_XML_FILE_TOP].ToString()));
                lblText.Size = new Size(Convert.ToInt32(rowRestore[TICKET_XML_FILE_WIDTH].ToString()),
                    Convert.ToInt32(rowRestore[TICKET_XML_FILE_HEIGHT].ToString()));
                lblText.Visible = true;

                pnlTicket.Controls.Add(lblText);

                lblText.ContextMenuStrip = cmuField;
                // Keeps the loaded row as the label's Tag, so later edits write straight into the
                // DataSet that was read.
                lblText.Tag = rowRestore;
                lblText.BringToFront();

                // Any Justify value other than "0", "1" or "2" leaves the label's default
                // alignment.
                switch (rowRestore[TICKET_XML_FILE_JUSTIFY].ToString())
                {
                    case "0":
                        lblText.TextAlign = ContentAlignment.MiddleLeft;
                        break;

                    case "1":
                        lblText.TextAlign = ContentAlignment.MiddleCenter;
                        break;

                    case "2":
                        lblText.TextAlign = ContentAlignment.MiddleRight;
                        break;
                }
            }

            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }

            finally
            {
                _log.Debug("END: AddControl - Restore");
            }
        }
        #endregion
    }
}
