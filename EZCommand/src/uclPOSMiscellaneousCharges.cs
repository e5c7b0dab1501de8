/*
 * A WinForms page for editing 16 POS miscellaneous charges (name, unit price, tax category) and
 * moving them between an LCR and the shared configuration in clsVariables._clsConfiguration. When
 * clsVariablesCS._clsLCRComm is connected, fields are read from and written to the LCR; otherwise
 * they are filled from the configuration. Both combo boxes rebuild their drop-down rows in
 * BeforeOpen from language combo lists and configuration lookups. Their SelChange handlers store
 * the chosen numbers in POSMiscNumber and POSTaxNumber and refresh the dependent fields. The flags
 * _blnDoNotReload and _blnRetrievingData stop a reload from being triggered by code that is itself
 * setting combo text or clearing fields.
 */
using System;
using System.Data;
using System.Drawing;
using System.Text;
using System.Windows.Forms;

using C1.Win.C1List;

using LCRComm;
using SystemFrameworkCS;

using LCR_FIELDS = LCRComm.clsLCPAPI.LCR_FIELDS;

namespace EZCommand
{
  /// <summary>
  /// The host drives this page through Activate, Clear, Save, PopulateConfigFields and
  /// EnableApplyToLCR. It is expected to subscribe to all four events, because the events are
  /// invoked directly without a null check.
  /// </summary>
  public class uclPOSMiscellaneousCharges : System.Windows.Forms.UserControl, ifcUserControl
  {
    /// <summary>
    /// Every method logs START/END debug lines here. Caught exceptions are logged and swallowed
    /// rather than rethrown, so callers never see failures.
    /// </summary>
    private NLog.Logger _log = NLog.LogManager.GetCurrentClassLogger();
    /// <summary>
    /// Owns the tooltip created in InitializeComponent, so disposing this container releases it.
    /// </summary>
    private System.ComponentModel.IContainer components;
    private Button btnPOSMiscCancel;
    private TextBox txtPOSMiscTaxCategoryName;
    private Label lblPOSTaxTaxCategoryName;
    private Label lblPOSTaxTaxCategoryNumber;
    private TextBox txtPOSMiscMiscellaneousChargeName;
    private Label lblPOSMiscMiscellaneousChargeName;
    private Label lblPOSMiscMiscellaneousChargeNumber;
    private C1.Win.C1List.C1Combo cboPOSMiscMiscellaneousChargeNumber;
    private C1.Win.C1List.C1Combo cboPOSMiscTaxCategoryNumber;
    private TextBox txtPOSMiscMiscellaneousChargeAmount;
    private Label lblPOSMiscMiscellaneousChargeAmount;
    private Button btnPOSMiscApplyToLCR;
    private ToolTip ttpPOSMisc;

    /// <summary>
    /// Releases the component container (the tooltip) before the base control disposes its child
    /// controls.
    /// </summary>
    protected override void Dispose(bool disposing)
    {
      if (disposing && components != null)
      {
        components.Dispose();
      }
      base.Dispose(disposing);
    }

    /// <summary>
    /// Both combos use DropdownList style, AddItem data mode and ';' as the item separator.
    /// BeforeOpen depends on this when it adds ';'-joined rows that split into columns. The Cancel
    /// button is captioned "Restore".
    /// </summary>
    private void InitializeComponent()
    {
      this.components = new System.ComponentModel.Container();
      System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(EZCommand.uclPOSMiscellaneousCharges));
      this.btnPOSMiscCancel = new Button();
      this.txtPOSMiscTaxCategoryName = new TextBox();
      this.lblPOSTaxTaxCategoryName = new Label();
      this.lblPOSTaxTaxCategoryNumber = new Label();
      this.txtPOSMiscMiscellaneousChargeName = new TextBox();
      this.lblPOSMiscMiscellaneousChargeName = new Label();
      this.lblPOSMiscMiscellaneousChargeNumber = new Label();
      this.cboPOSMiscMiscellaneousChargeNumber = new C1.Win.C1List.C1Combo();
      this.cboPOSMiscTaxCategoryNumber = new C1.Win.C1List.C1Combo();
      this.txtPOSMiscMiscellaneousChargeAmount = new TextBox();
      this.lblPOSMiscMiscellaneousChargeAmount = new Label();
      this.btnPOSMiscApplyToLCR = new Button();
      this.ttpPOSMisc = new System.Windows.Forms.ToolTip(this.components);
      ((System.ComponentModel.ISupportInitialize)this.cboPOSMiscMiscellaneousChargeNumber).BeginInit();
      ((System.ComponentModel.ISupportInitialize)this.cboPOSMiscTaxCategoryNumber).BeginInit();
      this.SuspendLayout();
      // 
      // btnPOSMiscCancel
      // 
      this.btnPOSMiscCancel.Location = new System.Drawing.Point(592, 417);
      this.btnPOSMiscCancel.Name = "btnPOSMiscCancel";
      this.btnPOSMiscCancel.Size = new System.Drawing.Size(84, 23);
      this.btnPOSMiscCancel.TabIndex = 5;
      this.btnPOSMiscCancel.Text = "Restore";
      this.btnPOSMiscCancel.UseVisualStyleBackColor = true;
      this.btnPOSMiscCancel.Click += new System.EventHandler(this.btnPOSMiscCancel_Click);
      // 
      // txtPOSMiscTaxCategoryName
      // 
      this.txtPOSMiscTaxCategoryName.AccessibleName = "Tax Category Name";
      this.txtPOSMiscTaxCategoryName.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.txtPOSMiscTaxCategoryName.Location = new System.Drawing.Point(366, 122);
      this.txtPOSMiscTaxCategoryName.Name = "txtPOSMiscTaxCategoryName";
      this.txtPOSMiscTaxCategoryName.ReadOnly = true;
      this.txtPOSMiscTaxCategoryName.Size = new System.Drawing.Size(191, 20);
      this.txtPOSMiscTaxCategoryName.TabIndex = 4;
      this.txtPOSMiscTaxCategoryName.TabStop = false;
      // 
      // lblPOSTaxTaxCategoryName
      // 
      this.lblPOSTaxTaxCategoryName.AutoSize = true;
      this.lblPOSTaxTaxCategoryName.Location = new System.Drawing.Point(261, 125);
      this.lblPOSTaxTaxCategoryName.Name = "lblPOSTaxTaxCategoryName";
      this.lblPOSTaxTaxCategoryName.Size = new System.Drawing.Size(104, 13);
      this.lblPOSTaxTaxCategoryName.TabIndex = 32;
      this.lblPOSTaxTaxCategoryName.Text = "Tax Category Name:";
      // 
      // lblPOSTaxTaxCategoryNumber
      // 
      this.lblPOSTaxTaxCategoryNumber.AutoSize = true;
      this.lblPOSTaxTaxCategoryNumber.Location = new System.Drawing.Point(252, 99);
      this.lblPOSTaxTaxCategoryNumber.Name = "lblPOSTaxTaxCategoryNumber";
      this.lblPOSTaxTaxCategoryNumber.Size = new System.Drawing.Size(113, 13);
      this.lblPOSTaxTaxCategoryNumber.TabIndex = 30;
      this.lblPOSTaxTaxCategoryNumber.Text = "Tax Category Number:";
      // 
      // txtPOSMiscMiscellaneousChargeName
      // 
      this.txtPOSMiscMiscellaneousChargeName.AccessibleName = "Miscellaneous Charge Name";
      this.txtPOSMiscMiscellaneousChargeName.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.txtPOSMiscMiscellaneousChargeName.Location = new System.Drawing.Point(366, 42);
      this.txtPOSMiscMiscellaneousChargeName.Name = "txtPOSMiscMiscellaneousChargeName";
      this.txtPOSMiscMiscellaneousChargeName.Size = new System.Drawing.Size(191, 20);
      this.txtPOSMiscMiscellaneousChargeName.TabIndex = 1;
      // 
      // lblPOSMiscMiscellaneousChargeName
      // 
      this.lblPOSMiscMiscellaneousChargeName.AutoSize = true;
      this.lblPOSMiscMiscellaneousChargeName.Location = new System.Drawing.Point(220, 45);
      this.lblPOSMiscMiscellaneousChargeName.Name = "lblPOSMiscMiscellaneousChargeName";
      this.lblPOSMiscMiscellaneousChargeName.Size = new System.Drawing.Size(145, 13);
      this.lblPOSMiscMiscellaneousChargeName.TabIndex = 40;
      this.lblPOSMiscMiscellaneousChargeName.Text = "Miscellaneous Charge Name:";
      // 
      // lblPOSMiscMiscellaneousChargeNumber
      // 
      this.lblPOSMiscMiscellaneousChargeNumber.AutoSize = true;
      this.lblPOSMiscMiscellaneousChargeNumber.Location = new System.Drawing.Point(211, 19);
      this.lblPOSMiscMiscellaneousChargeNumber.Name = "lblPOSMiscMiscellaneousChargeNumber";
      this.lblPOSMiscMiscellaneousChargeNumber.Size = new System.Drawing.Size(154, 13);
      this.lblPOSMiscMiscellaneousChargeNumber.TabIndex = 38;
      this.lblPOSMiscMiscellaneousChargeNumber.Text = "Miscellaneous Charge Number:";
      // 
      // cboPOSMiscMiscellaneousChargeNumber
      // 
      this.cboPOSMiscMiscellaneousChargeNumber.AccessibleName = "Miscellaneous Charge Number";
      this.cboPOSMiscMiscellaneousChargeNumber.AddItemSeparator = ';';
      this.cboPOSMiscMiscellaneousChargeNumber.AllowColMove = false;
      this.cboPOSMiscMiscellaneousChargeNumber.AllowSort = false;
      this.cboPOSMiscMiscellaneousChargeNumber.AlternatingRows = true;
      this.cboPOSMiscMiscellaneousChargeNumber.AutoSize = false;
      this.cboPOSMiscMiscellaneousChargeNumber.Caption = "";
      this.cboPOSMiscMiscellaneousChargeNumber.CaptionHeight = 17;
      this.cboPOSMiscMiscellaneousChargeNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
      this.cboPOSMiscMiscellaneousChargeNumber.ColumnCaptionHeight = 17;
      this.cboPOSMiscMiscellaneousChargeNumber.ColumnFooterHeight = 17;
      this.cboPOSMiscMiscellaneousChargeNumber.ColumnHeaders = false;
      this.cboPOSMiscMiscellaneousChargeNumber.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
      this.cboPOSMiscMiscellaneousChargeNumber.ContentHeight = 15;
      this.cboPOSMiscMiscellaneousChargeNumber.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
      this.cboPOSMiscMiscellaneousChargeNumber.DeadAreaBackColor = System.Drawing.Color.Empty;
      this.cboPOSMiscMiscellaneousChargeNumber.DefColWidth = 20;
      this.cboPOSMiscMiscellaneousChargeNumber.DropdownPosition = C1.Win.C1List.DropdownPositionEnum.AlignToLeft;
      this.cboPOSMiscMiscellaneousChargeNumber.EditorBackColor = System.Drawing.SystemColors.Window;
      this.cboPOSMiscMiscellaneousChargeNumber.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.cboPOSMiscMiscellaneousChargeNumber.EditorForeColor = System.Drawing.SystemColors.WindowText;
      this.cboPOSMiscMiscellaneousChargeNumber.EditorHeight = 15;
      this.cboPOSMiscMiscellaneousChargeNumber.ExtendRightColumn = true;
      this.cboPOSMiscMiscellaneousChargeNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.cboPOSMiscMiscellaneousChargeNumber.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSMiscMiscellaneousChargeNumber.Images"))));
      this.cboPOSMiscMiscellaneousChargeNumber.ItemHeight = 15;
      this.cboPOSMiscMiscellaneousChargeNumber.Location = new System.Drawing.Point(366, 15);
      this.cboPOSMiscMiscellaneousChargeNumber.MatchEntryTimeout = ((long)(2000));
      this.cboPOSMiscMiscellaneousChargeNumber.MaxDropDownItems = ((short)(20));
      this.cboPOSMiscMiscellaneousChargeNumber.MaxLength = 32767;
      this.cboPOSMiscMiscellaneousChargeNumber.MouseCursor = System.Windows.Forms.Cursors.Default;
      this.cboPOSMiscMiscellaneousChargeNumber.Name = "cboPOSMiscMiscellaneousChargeNumber";
      this.cboPOSMiscMiscellaneousChargeNumber.RowSubDividerColor = System.Drawing.Color.DarkGray;
      this.cboPOSMiscMiscellaneousChargeNumber.Size = new System.Drawing.Size(51, 21);
      this.cboPOSMiscMiscellaneousChargeNumber.TabIndex = 0;
      this.cboPOSMiscMiscellaneousChargeNumber.PropBag = resources.GetString("cboPOSMiscMiscellaneousChargeNumber.PropBag");
      this.cboPOSMiscMiscellaneousChargeNumber.SelChange += new System.ComponentModel.CancelEventHandler(this.cboPOSMiscMiscellaneousChargeNumber_SelChange);
      this.cboPOSMiscMiscellaneousChargeNumber.BeforeOpen += new System.ComponentModel.CancelEventHandler(this.cboPOSMiscMiscellaneousChargeNumber_BeforeOpen);
      // 
      // cboPOSMiscTaxCategoryNumber
      // 
      this.cboPOSMiscTaxCategoryNumber.AccessibleName = "Tax Category Number";
      this.cboPOSMiscTaxCategoryNumber.AddItemSeparator = ';';
      this.cboPOSMiscTaxCategoryNumber.AlternatingRows = true;
      this.cboPOSMiscTaxCategoryNumber.AutoSize = false;
      this.cboPOSMiscTaxCategoryNumber.Caption = "";
      this.cboPOSMiscTaxCategoryNumber.CaptionHeight = 17;
      this.cboPOSMiscTaxCategoryNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal;
      this.cboPOSMiscTaxCategoryNumber.ColumnCaptionHeight = 17;
      this.cboPOSMiscTaxCategoryNumber.ColumnFooterHeight = 17;
      this.cboPOSMiscTaxCategoryNumber.ColumnHeaders = false;
      this.cboPOSMiscTaxCategoryNumber.ComboStyle = C1.Win.C1List.ComboStyleEnum.DropdownList;
      this.cboPOSMiscTaxCategoryNumber.ContentHeight = 15;
      this.cboPOSMiscTaxCategoryNumber.DataMode = C1.Win.C1List.DataModeEnum.AddItem;
      this.cboPOSMiscTaxCategoryNumber.DeadAreaBackColor = System.Drawing.Color.Empty;
      this.cboPOSMiscTaxCategoryNumber.DefColWidth = 20;
      this.cboPOSMiscTaxCategoryNumber.EditorBackColor = System.Drawing.SystemColors.Window;
      this.cboPOSMiscTaxCategoryNumber.EditorFont = new System.Drawing.Font("Microsoft Sans Serif", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.cboPOSMiscTaxCategoryNumber.EditorForeColor = System.Drawing.SystemColors.WindowText;
      this.cboPOSMiscTaxCategoryNumber.EditorHeight = 15;
      this.cboPOSMiscTaxCategoryNumber.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.cboPOSMiscTaxCategoryNumber.Images.Add(((System.Drawing.Image)(resources.GetObject("cboPOSMiscTaxCategoryNumber.Images"))));
      this.cboPOSMiscTaxCategoryNumber.ItemHeight = 15;
      this.cboPOSMiscTaxCategoryNumber.Location = new System.Drawing.Point(366, 95);
      this.cboPOSMiscTaxCategoryNumber.MatchEntryTimeout = ((long)(2000));
      this.cboPOSMiscTaxCategoryNumber.MaxDropDownItems = ((short)(10));
      this.cboPOSMiscTaxCategoryNumber.MaxLength = 32767;
      this.cboPOSMiscTaxCategoryNumber.MouseCursor = System.Windows.Forms.Cursors.Default;
      this.cboPOSMiscTaxCategoryNumber.Name = "cboPOSMiscTaxCategoryNumber";
      this.cboPOSMiscTaxCategoryNumber.RowSubDividerColor = System.Drawing.Color.DarkGray;
      this.cboPOSMiscTaxCategoryNumber.Size = new System.Drawing.Size(142, 21);
      this.cboPOSMiscTaxCategoryNumber.TabIndex = 3;
      this.cboPOSMiscTaxCategoryNumber.PropBag = resources.GetString("cboPOSMiscTaxCategoryNumber.PropBag");
      // 
      // txtPOSMiscMiscellaneousChargeAmount
      // 
      this.txtPOSMiscMiscellaneousChargeAmount.AccessibleName = "Miscellaneous Unit Price";
      this.txtPOSMiscMiscellaneousChargeAmount.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      this.txtPOSMiscMiscellaneousChargeAmount.Location = new System.Drawing.Point(366, 68);
      this.txtPOSMiscMiscellaneousChargeAmount.Name = "txtPOSMiscMiscellaneousChargeAmount";
      this.txtPOSMiscMiscellaneousChargeAmount.Size = new System.Drawing.Size(70, 20);
      this.txtPOSMiscMiscellaneousChargeAmount.TabIndex = 2;
      // 
      // lblPOSMiscMiscellaneousChargeAmount
      // 
      this.lblPOSMiscMiscellaneousChargeAmount.AutoSize = true;
      this.lblPOSMiscMiscellaneousChargeAmount.Location = new System.Drawing.Point(239, 71);
      this.lblPOSMiscMiscellaneousChargeAmount.Name = "lblPOSMiscMiscellaneousChargeAmount";
      this.lblPOSMiscMiscellaneousChargeAmount.Size = new System.Drawing.Size(126, 13);
      this.lblPOSMiscMiscellaneousChargeAmount.TabIndex = 2;
      this.lblPOSMiscMiscellaneousChargeAmount.Text = "Miscellaneous Unit Price:";
      // 
      // btnPOSMiscApplyToLCR
      // 
      this.btnPOSMiscApplyToLCR.Location = new System.Drawing.Point(682, 417);
      this.btnPOSMiscApplyToLCR.Name = "btnPOSMiscApplyToLCR";
      this.btnPOSMiscApplyToLCR.Size = new System.Drawing.Size(84, 23);
      this.btnPOSMiscApplyToLCR.TabIndex = 6;
      this.btnPOSMiscApplyToLCR.Text = "Apply To LCR";
      this.ttpPOSMisc.SetToolTip(this.btnPOSMiscApplyToLCR, "Save field values on this window to LCR");
      this.btnPOSMiscApplyToLCR.UseVisualStyleBackColor = true;
      this.btnPOSMiscApplyToLCR.Click += new System.EventHandler(this.btnPOSMiscApplyToLCR_Click);
      // 
      // uclPOSMiscellaneousCharges
      // 
      this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
      this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
      this.Controls.Add(this.btnPOSMiscApplyToLCR);
      this.Controls.Add(this.cboPOSMiscMiscellaneousChargeNumber);
      this.Controls.Add(this.txtPOSMiscMiscellaneousChargeAmount);
      this.Controls.Add(this.lblPOSMiscMiscellaneousChargeAmount);
      this.Controls.Add(this.cboPOSMiscTaxCategoryNumber);
      this.Controls.Add(this.txtPOSMiscMiscellaneousChargeName);
      this.Controls.Add(this.lblPOSMiscMiscellaneousChargeName);
      this.Controls.Add(this.lblPOSMiscMiscellaneousChargeNumber);
      this.Controls.Add(this.btnPOSMiscCancel);
      this.Controls.Add(this.txtPOSMiscTaxCategoryName);
      this.Controls.Add(this.lblPOSTaxTaxCategoryName);
      this.Controls.Add(this.lblPOSTaxTaxCategoryNumber);
      this.Name = "uclPOSMiscellaneousCharges";
      this.Size = new System.Drawing.Size(769, 443);
      ((System.ComponentModel.ISupportInitialize)this.cboPOSMiscMiscellaneousChargeNumber).EndInit();
      ((System.ComponentModel.ISupportInitialize)this.cboPOSMiscTaxCategoryNumber).EndInit();
      this.ResumeLayout(false);
      this.PerformLayout();
    }

    /// <summary>
    /// Set by Activate after the one-time field configuration and event setup. PopulateConfigFields
    /// reads it but does not set it.
    /// </summary>
    private bool _blnVisited;
    /// <summary>
    /// Raised around programmatic combo text changes and field clears, so the charge SelChange
    /// handler returns at once instead of reloading fields.
    /// </summary>
    private bool _blnDoNotReload;
    /// <summary>
    /// True for the whole of RetrieveDataFromLCR (reset in its finally). While it is set, SelChange
    /// skips its own clear and nested retrieve.
    /// </summary>
    private bool _blnRetrievingData;
    public event dlgStatus UpdateStatus;
    public event dlgCommunicationFailed CommunicationFailed;
    public event dlgClear ConfigurationClear;
    public event dlgSave ConfigurationSave;
    /// <summary>
    /// Reflects the shared configuration's dirty state, not anything tracked by this page.
    /// </summary>
    public bool IsDirty
    {
      get
      {
        return clsVariables._clsConfiguration.IsDirty;
      }
    }
    /// <summary>
    /// Widens both drop-downs to 450 pixels. The tax combo handlers are wired here, while the
    /// charge combo handlers are wired in InitializeComponent. A failure is logged, so construction
    /// still completes.
    /// </summary>
    public uclPOSMiscellaneousCharges(uclPOSTax uclPOSTax1)
    {
      try
      {
        _log.Debug("START: uclPOSMiscellaneousCharges");
        InitializeComponent();
        cboPOSMiscMiscellaneousChargeNumber.DropDownWidth = 450;
        cboPOSMiscMiscellaneousChargeNumber.DropdownPosition = DropdownPositionEnum.AlignToLeft;
        cboPOSMiscTaxCategoryNumber.DropDownWidth = 450;
        cboPOSMiscTaxCategoryNumber.DropdownPosition = DropdownPositionEnum.AlignToLeft;
        cboPOSMiscTaxCategoryNumber.BeforeOpen += new System.ComponentModel.CancelEventHandler(cboPOSMiscTaxCategoryNumber_BeforeOpen);
        cboPOSMiscTaxCategoryNumber.SelChange += new System.ComponentModel.CancelEventHandler(cboPOSMiscTaxCategoryNumber_SelChange);
      }
      catch (System.Exception ex)
      {
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _log.Debug("END: uclPOSMiscellaneousCharges");
      }
    }

    ~uclPOSMiscellaneousCharges()
    {
    }

    public new void Dispose()
    {
      base.Dispose();
    }

    //  Control events
    private void btnPOSMiscApplyToLCR_Click(object sender, System.EventArgs e)
    {
      try
      {
        _log.Debug("START: btnPOSMiscApplyToLCR_Click");
        // Save runs only if the button holds focus when Click fires.
        if(btnPOSMiscApplyToLCR.Focused)
          Save();
      }
      catch (System.Exception ex)
      {
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _log.Debug("END: btnPOSMiscApplyToLCR_Click");
      }
    }

    private void btnPOSMiscCancel_Click(object sender, System.EventArgs e)
    {
      try
      {
        _log.Debug("START: btnPOSMiscCancel_Click");
        // Clear(true) runs only if the Restore button holds focus when Click fires.
        if(btnPOSMiscCancel.Focused)
          Clear(true);
      }
      catch (System.Exception ex)
      {
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _log.Debug("END: btnPOSMiscCancel_Click");
      }
    }

    /// <summary>
    /// Rebuilds the charge list every time it opens. It adds one row per charge 1 to 16 with five
    /// fields: number, name, price, tax category text and tax group name. On success it puts the
    /// previous selection back.
    /// </summary>
    private void cboPOSMiscMiscellaneousChargeNumber_BeforeOpen(object sender, System.ComponentModel.CancelEventArgs e)
    {
      byte bytI = 0;
      string strText = "";
      string strNumber = "";
      string strCurrent = "";
      string strTextTax = "";
      DataRow[] drControl = null;
      DataRow[] drField = null;
      String strList = null;
      SLF.clsSLF objSLF = null;
      string[] strList1;
      byte bytCount1;
      String strList2 = null;
      string[] strList3;
      byte bytCount3;

      try
      {
        _log.Debug("START: cboPOSMiscMiscellaneousChargeNumber_BeforeOpen");
        if(clsVariablesCS._clsLCRComm.IsConnected)
          UpdateStatus("Retrieving POS misc charge summary...", true, false, false);

        // The current texts are saved before ClearItems empties the list, so the selection can be
        // restored afterward.
        strCurrent = cboPOSMiscMiscellaneousChargeNumber.Text;
        strTextTax = cboPOSMiscTaxCategoryNumber.Text;

        // Clear AddItem list
        cboPOSMiscMiscellaneousChargeNumber.ClearItems();

        //Get ComboList values
        drControl = clsVariables._clsFields.Fields.Tables["Control"].Select("Name = '" + cboPOSMiscMiscellaneousChargeNumber.Name + "'");
        // Lookup chain: a Control row by control name, then a Controls row by Controls_Id, then a
        // Field row by Field_Id. The first '|'-separated part of the field's LanguageListID
        // selects the language combo list. With no Control row, nothing is rebuilt and the list
        // stays empty.
        if (drControl.Length > 0)
        {
          drField = clsVariables._clsFields.Fields.Tables["Controls"].Select("Controls_Id = " + drControl[0]["Controls_Id"].ToString());
          //  Get field record based on control.FieldId
          drField = clsVariables._clsFields.Fields.Tables["Field"].Select("Field_Id = " + drField[0]["Field_Id"].ToString());

          objSLF = null;
          objSLF = new SLF.clsSLF();
          objSLF.LoadLanguageFile(clsVariablesCS._strLanguageFile);
          objSLF.LoadComboList(ref strList, Convert.ToInt32(drField[0]["LanguageListID"].ToString().Split('|')[0]));
          // The '|'-separated list is copied into a fixed 50-slot array, so it can hold at most 50
          // entries.
          strList1 = new String[50];
          bytCount1 = 0;
          foreach(string str1 in strList.Split('|'))
            strList1[bytCount1++] = str1;

          // The tax combo's language list is loaded the same way and becomes strList3, which is
          // indexed below by each charge's stored tax group value.
          drControl = clsVariables._clsFields.Fields.Tables["Control"].Select("Name = '" + this.cboPOSMiscTaxCategoryNumber.Name + "'");
          if (drControl.Length > 0)
          {
            drField = clsVariables._clsFields.Fields.Tables["Controls"].Select("Controls_Id = " + drControl[0]["Controls_Id"].ToString());
            //  Get field record based on control.FieldId
            drField = clsVariables._clsFields.Fields.Tables["Field"].Select("Field_Id = " + drField[0]["Field_Id"].ToString());

            objSLF.LoadComboList(ref strList2, Convert.ToInt32(drField[0]["LanguageListID"].ToString().Split('|')[0]));
            strList3 = new string[50];
            bytCount3 = 0;
            foreach(string str1 in strList2.Split('|'))
              strList3[bytCount3++] = str1;

            bytI = 1;
            // Charge numbers shown here run from 1 to 16.
            for (bytI = 1; bytI <= 16; bytI++)
            {
              strNumber = "";
              strNumber += bytI.ToString();
              strText = clsVariables._clsConfiguration.POSMiscellaneousChargeFieldLookup(bytI.ToString(), LCR_FIELDS.LCR_FIELD_MISC_CHARGE_NAME, true, false);
              strNumber += ";" + strText;
              // A charge with an empty name gets three empty fields, so every row still has five
              // columns.
              if (strText == "")
                strNumber += ";;;";
              else
              {
                strNumber += ";" + clsVariables._clsConfiguration.POSMiscellaneousChargeFieldLookup(bytI.ToString(), LCR_FIELDS.LCR_FIELD_MISC_CHARGE_UNIT_PRICE, false, false);

                // The stored tax group is 0-based. It indexes strList3 directly, and the same
                // value plus 1 is the 1-based tax category number passed to the name lookup. For
                // example, a stored "2" shows strList3[2] and looks up category "3". A non-numeric
                // value throws, and the catch below reports the failure.
                strText = clsVariables._clsConfiguration.POSMiscellaneousChargeFieldLookup(bytI.ToString(), LCR_FIELDS.LCR_FIELD_MISC_CHARGE_TAX_GROUP, false, false);
                //Multi-Table Lookup
                strNumber += ";" + strList3[Convert.ToInt32(strText)];

                strText = (Convert.ToInt32(strText) + 1).ToString();

                strNumber += ";" + clsVariables._clsConfiguration.POSTaxCategoryFieldLookup(strText, LCR_FIELDS.LCR_FIELD_TAX_GROUP_NAME, true, false);
              }

              cboPOSMiscMiscellaneousChargeNumber.AddItem(strNumber);
            }
          }

          if(clsVariablesCS._clsLCRComm.IsConnected)
          {
            clsVariables._clsConfiguration.POSMiscellaneousChargeFieldLookup(strCurrent, LCR_FIELDS.LCR_FIELD_MISC_CHARGE_NAME, true, false);
            clsVariables._clsConfiguration.POSTaxCategoryFieldLookup(strTextTax, LCR_FIELDS.LCR_FIELD_TAX_GROUP_NAME, true, false);
          }

          cboPOSMiscMiscellaneousChargeNumber.DropDownWidth = 440;
          cboPOSMiscMiscellaneousChargeNumber.ExtendRightColumn =  true;
          cboPOSMiscMiscellaneousChargeNumber.ColumnHeaders = true;
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].Height = 5000;

          // Column order matches the row layout built above: #, Name, Price, Tax #, Tax Name.
          cboPOSMiscMiscellaneousChargeNumber.Columns[0].Caption = "#";
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[0].Width = 30;
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[0].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[0].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;



          cboPOSMiscMiscellaneousChargeNumber.Columns[1].Caption = "Name";
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[1].Width = 100;
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[1].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[1].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;

          cboPOSMiscMiscellaneousChargeNumber.Columns[2].Caption = "Price";
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[2].Width = 60;
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[2].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[2].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;

          cboPOSMiscMiscellaneousChargeNumber.Columns[3].Caption = "Tax #";
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[3].Width = 120;
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[3].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[3].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;

          cboPOSMiscMiscellaneousChargeNumber.Columns[4].Caption = "Tax Name";
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[4].Width = 100;
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[4].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
          cboPOSMiscMiscellaneousChargeNumber.Splits[0].DisplayColumns[4].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;
          
          // Restores the earlier selection with reloading suppressed, so opening the list does not
          // clear and re-read the fields.
          _blnDoNotReload = true;
          cboPOSMiscMiscellaneousChargeNumber.Text = strCurrent;
          _blnDoNotReload = false;

          if(clsVariablesCS._clsLCRComm.IsConnected)
            UpdateStatus("POS misc charge retrieved successfully", false, false, false);
        }

      }
      catch (System.Exception ex)
      {
        // Reached whenever building the list throws, even when not connected.
        UpdateStatus("Failed to retrieve POS misc charge summary", false, false, true);
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _log.Debug("END: cboPOSMiscMiscellaneousChargeNumber_BeforeOpen");
      }
    }

    /// <summary>
    /// Works out which charge number is being selected and stores it in POSMiscNumber. It then
    /// clears the page and reloads it, from the LCR when connected or from the configuration when
    /// not.
    /// </summary>
    private void cboPOSMiscMiscellaneousChargeNumber_SelChange(object sender, System.ComponentModel.CancelEventArgs e)
    {
      string strCurrent = "";
      try
      {
        _log.Debug("START: cboPOSMiscMiscellaneousChargeNumber_SelChange");
        // These return early when the change came from code, when the list has not been built yet,
        // or when there is nothing to select.
        if(_blnDoNotReload)
          return;

        if (cboPOSMiscMiscellaneousChargeNumber.ListCount == 0)
          return;

        // WillChangeToText holds the incoming selection. When it is empty, the current Text is
        // used instead.
        if (cboPOSMiscMiscellaneousChargeNumber.WillChangeToText == "")
        {
          if (cboPOSMiscMiscellaneousChargeNumber.Text == "")
            return;
          else
            strCurrent = cboPOSMiscMiscellaneousChargeNumber.Text;
        }
        else
          strCurrent = cboPOSMiscMiscellaneousChargeNumber.WillChangeToText;

        // Populate _clsConfiguration with current combo charge ID
        clsVariables._clsConfiguration.POSMiscNumber = Convert.ToInt32(strCurrent);

        // Skipped while RetrieveDataFromLCR is running, because that method has already cleared
        // the fields and is filling them.
        if(!_blnRetrievingData)
        {
          _blnDoNotReload = true;
          ClearFields(this.Controls);
          _blnDoNotReload = false;
        }

        if(clsVariablesCS._clsLCRComm.IsConnected)
        {
          // The LCR charge ID is 0-based, so selection "5" sends "4". If the set fails, the fields
          // are left cleared and are not reloaded.
          if(!clsVariablesCS._clsLCRComm.LCPSetField(LCR_FIELDS.LCR_FIELD_MISC_CHARGE_ID, (Convert.ToInt32(strCurrent.ToString()) - 1).ToString()))
          {
            UpdateStatus("Could not set Misc Charge ID in LCR", false, false, true);
            return;
          }

          if(!_blnRetrievingData)
          {
            _blnDoNotReload = true;
            RetrieveDataFromLCR(this.Controls);
            _blnDoNotReload = false;
          }
        } 
        else
        {
          // Offline path: fields come from the configuration, then the combo text is set back to
          // POSMiscNumber. Both steps run with reloading suppressed.
          _blnDoNotReload = true;
          clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
          cboPOSMiscMiscellaneousChargeNumber.Text = clsVariables._clsConfiguration.POSMiscNumber.ToString();
          _blnDoNotReload = false;
          txtPOSMiscTaxCategoryName.Text = clsVariables._clsConfiguration.POSTaxCategoryFieldLookup(cboPOSMiscTaxCategoryNumber.Text, LCR_FIELDS.LCR_FIELD_TAX_GROUP_NAME, true, true);
        }
      }
      catch (System.Exception ex)
      {
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _log.Debug("END: cboPOSMiscMiscellaneousChargeNumber_SelChange");
      }
    }

    /// <summary>
    /// Uses sender rather than a named field, so it can serve any C1Combo wired to it. Each row is
    /// an entry from the control's language list plus the tax group name looked up for that entry.
    /// </summary>
    public void cboPOSMiscTaxCategoryNumber_BeforeOpen(object sender, System.ComponentModel.CancelEventArgs e)
    {
      byte bytI = 0;
      string strText = "";
      string strCurrent = "";
      DataRow[] drControl = null;
      DataRow[] drField = null;
      C1.Win.C1List.C1Combo cboThis = (C1.Win.C1List.C1Combo)sender;
      String strList = null;
      SLF.clsSLF objSLF = null;
      string[] strList1;
      byte bytCount1;

      try
      {
        _log.Debug("START: cboPOSMiscTaxCategoryNumber_BeforeOpen");
        if(clsVariablesCS._clsLCRComm.IsConnected)
          UpdateStatus("Retrieving POS Misc tax category summary...", true, false, false);

        strCurrent = cboThis.Text;

        // Clear AddItem list
        cboThis.ClearItems();

        //Get ComboList values
        drControl = clsVariables._clsFields.Fields.Tables["Control"].Select("Name = '" + cboThis.Name + "'");
        if (drControl.Length > 0)
        {
          drField = clsVariables._clsFields.Fields.Tables["Controls"].Select("Controls_Id = " + drControl[0]["Controls_Id"].ToString());
          //  Get field record based on control.FieldId
          drField = clsVariables._clsFields.Fields.Tables["Field"].Select("Field_Id = " + drField[0]["Field_Id"].ToString());

          objSLF = null;
          objSLF = new SLF.clsSLF();
          objSLF.LoadLanguageFile(clsVariablesCS._strLanguageFile);
          objSLF.LoadComboList(ref strList, Convert.ToInt32(drField[0]["LanguageListID"].ToString().Split('|')[0]));
          strList1 = new String[50];
          bytCount1 = 0;
          foreach(string str1 in strList.Split('|'))
            strList1[bytCount1++] = str1;

          bytI = 0;
          // Each row is built with a leading ';' that Substring(1) then removes. For example,
          // entry "3" gives ";3;name" and then "3;name".
          for (bytI=0; bytI<bytCount1; bytI++)
            {
            strText = "";
            strText += ";" + strList1[bytI];
            strText += ";" + clsVariables._clsConfiguration.POSTaxCategoryFieldLookup(strList1[bytI].ToString(), LCR_FIELDS.LCR_FIELD_TAX_GROUP_NAME, true, false);

            cboThis.AddItem(strText.Substring(1));
          }

          cboThis.DropDownWidth = 450;
          cboThis.ExtendRightColumn =  true;
          // Raises the visible row count from the designer's 10 to 20 once the list is built.
          cboThis.MaxDropDownItems = 20;
          cboThis.ColumnHeaders = true;

          cboThis.Columns[0].Caption = "#";
          cboThis.Splits[0].DisplayColumns[0].Width = 120;
          cboThis.Splits[0].DisplayColumns[0].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
          cboThis.Splits[0].DisplayColumns[0].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;

          cboThis.Columns[1].Caption = "Name";
          cboThis.Splits[0].DisplayColumns[1].Width = 60;
          cboThis.Splits[0].DisplayColumns[1].HeadingStyle.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Center;
          cboThis.Splits[0].DisplayColumns[1].Style.HorizontalAlignment = C1.Win.C1List.AlignHorzEnum.Near;

          _blnDoNotReload = true;
          cboThis.Text = strCurrent;
          _blnDoNotReload = false;

          if(clsVariablesCS._clsLCRComm.IsConnected)
            UpdateStatus("POS Misc tax category summary retrieved successfully", false, false, false);
        }
      }
      catch (System.Exception ex)
      {
        UpdateStatus("Failed to retrieve POS Misc tax category summary", false, false, true);
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _log.Debug("END: cboPOSMiscTaxCategoryNumber_BeforeOpen");
      }
    }

    /// <summary>
    /// Unlike the charge handler, this one does not check _blnDoNotReload. Any selection it handles
    /// updates POSTaxNumber and the tax name box.
    /// </summary>
    private void cboPOSMiscTaxCategoryNumber_SelChange(object sender, System.ComponentModel.CancelEventArgs e)
    {
      string strCurrent = "";
      C1.Win.C1List.C1Combo cboThis = (C1.Win.C1List.C1Combo)sender;
      try
      {
        _log.Debug("START: cboPOSMiscTaxCategoryNumber_SelChange");
        if (cboThis.ListCount == 0)
          return;

        if (cboThis.WillChangeToText == "")
        {
          if (cboThis.Text == "")
            return;
          else
            strCurrent = cboThis.Text;
        }
        else
          strCurrent = cboThis.WillChangeToText;

        // Populate _clsConfiguration with current combo tax category ID
        clsVariables._clsConfiguration.POSTaxNumber = Convert.ToInt32(strCurrent);

        // The box is blanked first, so it stays empty if the lookup throws.
        txtPOSMiscTaxCategoryName.Text = "";
        txtPOSMiscTaxCategoryName.Text = clsVariables._clsConfiguration.POSTaxCategoryFieldLookup(strCurrent, LCR_FIELDS.LCR_FIELD_TAX_GROUP_NAME, true, false);
      }
      catch (System.Exception ex)
      {
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _log.Debug("END: cboPOSMiscTaxCategoryNumber_SelChange");
      }
    }

    /// <summary>
    /// Meant to run on a BackgroundWorker passed as sender, and does nothing unless connected. It
    /// walks LCR charge IDs 15 down to 0 and loads each into the configuration under its 1-based
    /// number. Because the loop runs in descending order, the LCR is left at charge ID 0.
    /// </summary>
    public void PopulateConfigFields(object sender)
    {
      try
      {
        _log.Debug("START: PopulateConfigFields");
        if(clsVariablesCS._clsLCRComm.IsConnected)
        {
          System.ComponentModel.BackgroundWorker bwkThread = sender as System.ComponentModel.BackgroundWorker;

          // Loads the field configuration if the page was never activated. It leaves _blnVisited
          // unset, so Activate still runs its full first-visit setup later.
          if (!_blnVisited)
            clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);

          for (int misc = 15; misc >= 0; misc--)
          {
            //  Check to see if the thread loading the config file should
            //  be cancelled if form is about to close
            if (bwkThread.CancellationPending)
              return;							

            // A charge whose ID cannot be set in the LCR is skipped rather than aborting the loop.
            if (clsVariablesCS._clsLCRComm.LCPSetField(LCR_FIELDS.LCR_FIELD_MISC_CHARGE_ID, misc.ToString()))
              clsVariables._clsConfiguration.PopulateMiscChargeFields((misc + 1).ToString(), sender);
          }
        }
      }
      catch (System.Exception ex)
      {
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _log.Debug("END: PopulateConfigFields");
      }
    }

    //Control Methods
    public void Activate()
    {
      try
      {
        _log.Debug("START: Activate");
        if (!_blnVisited)
        {
          clsVariables._clsFields.LoadControlFieldConfiguration(this.Controls);
          clsVariables._clsConfiguration.FieldEventSetup(this.Controls);
          _blnVisited = true;
        }

        //  Either
        //  Retrieve data from LCR, or
        //  display default configuration, or
        //  retrieve configuration from file
        if (clsVariablesCS._clsLCRComm.IsConnected)
        {
          // The Restore tooltip states where Clear will take values from in the current mode.
          ttpPOSMisc.SetToolTip(btnPOSMiscCancel, "Restore field values from LCR");
          RetrieveDataFromLCR(this.Controls);
        }
        else
        {
          // An empty FQN means no configuration file is loaded, so Restore gives defaults.
          if (clsVariables._clsConfiguration.FQN == "")
            ttpPOSMisc.SetToolTip(btnPOSMiscCancel, "Restore defaults");
          else
            ttpPOSMisc.SetToolTip(btnPOSMiscCancel, "Restore field values from configuration file");

          clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
          cboPOSMiscMiscellaneousChargeNumber.Text = clsVariables._clsConfiguration.POSMiscNumber.ToString();
        }

        // The tax name is looked up after the fields are filled, so it matches the tax number now
        // in the combo.
        txtPOSMiscTaxCategoryName.Text = clsVariables._clsConfiguration.POSTaxCategoryFieldLookup(cboPOSMiscTaxCategoryNumber.Text, LCR_FIELDS.LCR_FIELD_TAX_GROUP_NAME, true, false);

        // Populate _clsConfiguration with current combo charge ID
        clsVariables._clsConfiguration.POSMiscNumber = Convert.ToInt32(cboPOSMiscMiscellaneousChargeNumber.Text);
        clsVariables._clsConfiguration.POSTaxNumber = Convert.ToInt32(cboPOSMiscTaxCategoryNumber.Text);
      }
      catch (System.Exception ex)
      {
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _log.Debug("END: Activate");
      }
    }

    /// <summary>
    /// Raises ConfigurationClear first. When offline, it then refills the page from the
    /// configuration and resyncs POSMiscNumber. When connected, this method reloads nothing itself.
    /// </summary>
    public void Clear(bool blnUpdateForm)
    {
      try
      {
        _log.Debug("START: Clear");
        // Raised before the offline refill, so whatever the host handler does to the configuration
        // is what the fields then show.
        ConfigurationClear(this, blnUpdateForm);

        if(!clsVariablesCS._clsLCRComm.IsConnected)
        {
          clsVariables._clsConfiguration.PopulateFieldData(this.Controls);
          cboPOSMiscMiscellaneousChargeNumber.Text = clsVariables._clsConfiguration.POSMiscNumber.ToString();
          txtPOSMiscTaxCategoryName.Text = clsVariables._clsConfiguration.POSTaxCategoryFieldLookup(cboPOSMiscTaxCategoryNumber.Text, LCR_FIELDS.LCR_FIELD_TAX_GROUP_NAME, true, true);

          clsVariables._clsConfiguration.POSMiscNumber = Convert.ToInt32(cboPOSMiscMiscellaneousChargeNumber.Text);
        }        
      }
      catch (System.Exception ex)
      {
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _log.Debug("END: Clear");
      }
    }

    /// <summary>
    /// Writes every control on the page to the LCR and reports the outcome. When offline, it does
    /// nothing.
    /// </summary>
    public void Save()
    {
      try
      {
        _log.Debug("START: Save");
        if(clsVariablesCS._clsLCRComm.IsConnected)
        {
          UpdateStatus("Writing Miscellaneous Charge fields to the LCR, please wait...", true, false, false);

          // LW_FAIL goes to the host as a communication failure. A partial success is reported
          // through the status line, and the failed fields are shown in red.
          switch (clsVariablesCS._clsLCRComm.WriteDataToLCR(this.Controls))
          {
            case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_FAIL:
              CommunicationFailed();
              break;

            case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED:
              UpdateStatus("Successfully wrote Miscellaneous Charge fields to the LCR", false, false, false);
              break;

            case LCRComm.LCRComm.LCR_WRITE_STATUS.LW_SUCCEED_WITH_ERRORS:
              UpdateStatus("Red fields show errors writing Miscellaneous Charge fields to the LCR", false, false, false);
              break;
          }
        }
      }
      catch (System.Exception ex)
      {
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _log.Debug("END: Save");
      }
    }

    //Misc Methods
    public void EnableApplyToLCR(bool blnEnable)
    {
      try
      {
        _log.Debug("START: EnableApplyToLCR");
        this.btnPOSMiscApplyToLCR.Enabled = blnEnable;
      }
      catch (System.Exception ex)
      {
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _log.Debug("END: EnableApplyToLCR");
      }
    }

    /// <summary>
    /// Returns false when not connected or when an exception occurs. Otherwise it returns true,
    /// even after LR_FAIL. On either success result, the charge number read into the combo is
    /// stored, and the configuration is updated from the controls.
    /// </summary>
    public bool RetrieveDataFromLCR(System.Windows.Forms.Control.ControlCollection ccnControls)
    {
      try
      {
        _log.Debug("START: RetrieveDataFromLCR");
        if (!clsVariablesCS._clsLCRComm.IsConnected)
          return false;

        _blnRetrievingData = true;
        // Clears this page's own controls, whichever collection was passed in.
        ClearFields(this.Controls);

        UpdateStatus("Retrieving Miscellaneous Charge fields from the LCR, please wait...", true, false, false);
        switch (clsVariablesCS._clsLCRComm.RetrieveDataFromLCR(ccnControls))
        {
          case LCRComm.LCRComm.LCR_READ_STATUS.LR_FAIL:
            CommunicationFailed();
            break;

          case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED:
            UpdateStatus("Successfully retrieved Miscellaneous Charge fields from the LCR", false, false, false);
            // After a read, the combo holds the charge number currently selected in the LCR. It is
            // copied to POSMiscNumber before the configuration is updated from the controls.
            clsVariables._clsConfiguration.POSMiscNumber = Convert.ToInt32(cboPOSMiscMiscellaneousChargeNumber.Text);
            clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
            break;

          case LCRComm.LCRComm.LCR_READ_STATUS.LR_SUCCEED_WITH_ERRORS:
            UpdateStatus("Red fields show errors retrieving Miscellaneous Charge fields from the LCR", false, false, false);
            clsVariables._clsConfiguration.POSMiscNumber = Convert.ToInt32(cboPOSMiscMiscellaneousChargeNumber.Text);
            clsVariables._clsConfiguration.UpdateConfiguration(ccnControls, false);
            break;
        }
        return true;
      }
      catch (System.Exception ex)
      {
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _blnRetrievingData = false;
        _log.Debug("END: RetrieveDataFromLCR");
      }
      return false;
    }

    /// <summary>
    /// Delegates to the LCR communication object, which resets the values in the given control
    /// collection. The charge SelChange handler relies on this before a reload.
    /// </summary>
    public void ClearFields(System.Windows.Forms.Control.ControlCollection ccnWalk)
    {
      try
      {
        _log.Debug("START: ClearFields");
        clsVariablesCS._clsLCRComm.ClearFields(ccnWalk);
      }
      catch (System.Exception ex)
      {
        _log.ErrorException(ex.Message, ex);
      }
      finally
      {
        _log.Debug("END: ClearFields");
      }
    }
  }
}
