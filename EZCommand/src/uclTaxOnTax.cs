/*
 * Edits one tax's tax-on-tax bit mask, where ten check boxes A to J each stand for one bit. The
 * mask is read and written through clsVariablesCS._clsLCRComm by tax index. Setting TaxIDIndex
 * while EnableForm is true runs InitializeForm. InitializeForm loads that tax's mask into the
 * boxes, disables the tax's own box, and disables every tax whose stored mask already includes
 * this tax. Save rebuilds the mask from the boxes, writes it with SetTaxOnTax and closes the
 * hosting Form, while Cancel only closes it.
 */
using System;
using System.Windows.Forms;

namespace EZCommand
{
    public class uclTaxOnTax : UserControl
    {
        private NLog.Logger _log = NLog.LogManager.GetCurrentClassLogger();

        /// <summary>
        /// Tax A is bit 2, and each later letter is the next bit, up to J at bit 11. So the bit for
        /// tax index n (A = 0) is TAX_ID_A_BIT &lt;&lt; n, which InitializeForm relies on; for
        /// example, index 3 gives 0x4 &lt;&lt; 3 = 0x20 = TAX_ID_D_BIT.
        /// </summary>
        private const uint TAX_ID_A_BIT = 0x00000004;  // tax on tax bit mask constant values that indicate when tax on tax is being used
        private const uint TAX_ID_B_BIT = 0x00000008;
        private const uint TAX_ID_C_BIT = 0x00000010;
        private const uint TAX_ID_D_BIT = 0x00000020;
        private const uint TAX_ID_E_BIT = 0x00000040;
        private const uint TAX_ID_F_BIT = 0x00000080;
        private const uint TAX_ID_G_BIT = 0x00000100;
        private const uint TAX_ID_H_BIT = 0x00000200;
        private const uint TAX_ID_I_BIT = 0x00000400;
        private const uint TAX_ID_J_BIT = 0x00000800;

        private System.ComponentModel.IContainer components;
        private System.Windows.Forms.CheckBox chkTaxOnTaxA;
        private System.Windows.Forms.CheckBox chkTaxOnTaxB;
        private System.Windows.Forms.CheckBox chkTaxOnTaxC;
        private System.Windows.Forms.CheckBox chkTaxOnTaxJ;
        private System.Windows.Forms.CheckBox chkTaxOnTaxI;
        private System.Windows.Forms.CheckBox chkTaxOnTaxH;
        private System.Windows.Forms.CheckBox chkTaxOnTaxG;
        private System.Windows.Forms.CheckBox chkTaxOnTaxF;
        private System.Windows.Forms.CheckBox chkTaxOnTaxE;
        private System.Windows.Forms.CheckBox chkTaxOnTaxD;
        private System.Windows.Forms.Button btnTaxOnTaxSave;
        private System.Windows.Forms.Button btnTaxOnTaxCancel;

        private byte _bytTaxIDIndex;  // index ID that tax on tax is currently being checked
        public byte TaxIDIndex  // holds value when tax on tax changing
        {
            get { return _bytTaxIDIndex; }
            // InitializeForm runs only if EnableForm is already true, so the host must set
            // EnableForm first. Only values 0 to 9 correspond to a check box.
            set
            {
                _bytTaxIDIndex = value;
                if (_blnEnableForm)
                    InitializeForm();
            }
        }
        
        private bool _blnEnableForm;  // indicates if everything has initialized that the form needs on the user control's parent form 
        /// <summary>
        /// This flag only gates the TaxIDIndex setter; turning it on later does not load the boxes
        /// by itself.
        /// </summary>
        public bool EnableForm
        {
            get { return _blnEnableForm; }
            set { _blnEnableForm = value; }
        }

        private uint _intTaxOnTaxSelected; // if everything returns in the save fn, then this value will have updated values
        /// <summary>
        /// Holds the mask read by InitializeForm until Save replaces it with the mask built from
        /// the checked boxes. After Cancel it still holds the loaded value.
        /// </summary>
        public uint TaxOnTaxSelected
        {
            get { return _intTaxOnTaxSelected; }
        }

        public uclTaxOnTax()
        {
            try
            {
                _log.Debug("START: uclTaxOnTax");

                InitializeComponent();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: uclTaxOnTax");
            }
        }

        ~uclTaxOnTax()
        {
        }

        /// <summary>
        /// Hides Component.Dispose with new; it forwards to base.Dispose, which ends in
        /// Dispose(true) below.
        /// </summary>
        new public void Dispose()
        {
            base.Dispose();
        }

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
            this.chkTaxOnTaxA = new System.Windows.Forms.CheckBox();
            this.chkTaxOnTaxB = new System.Windows.Forms.CheckBox();
            this.chkTaxOnTaxC = new System.Windows.Forms.CheckBox();
            this.chkTaxOnTaxJ = new System.Windows.Forms.CheckBox();
            this.chkTaxOnTaxI = new System.Windows.Forms.CheckBox();
            this.chkTaxOnTaxH = new System.Windows.Forms.CheckBox();
            this.chkTaxOnTaxG = new System.Windows.Forms.CheckBox();
            this.chkTaxOnTaxF = new System.Windows.Forms.CheckBox();
            this.chkTaxOnTaxE = new System.Windows.Forms.CheckBox();
            this.chkTaxOnTaxD = new System.Windows.Forms.CheckBox();
            this.btnTaxOnTaxSave = new System.Windows.Forms.Button();
            this.btnTaxOnTaxCancel = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // chkTaxOnTaxA
            // 
            this.chkTaxOnTaxA.AutoSize = true;
            this.chkTaxOnTaxA.Location = new System.Drawing.Point(7, 9);
            this.chkTaxOnTaxA.Name = "chkTaxOnTaxA";
            this.chkTaxOnTaxA.Size = new System.Drawing.Size(33, 17);
            this.chkTaxOnTaxA.TabIndex = 0;
            this.chkTaxOnTaxA.Text = "A";
            this.chkTaxOnTaxA.UseVisualStyleBackColor = true;
            // 
            // chkTaxOnTaxB
            // 
            this.chkTaxOnTaxB.AutoSize = true;
            this.chkTaxOnTaxB.Location = new System.Drawing.Point(7, 32);
            this.chkTaxOnTaxB.Name = "chkTaxOnTaxB";
            this.chkTaxOnTaxB.Size = new System.Drawing.Size(33, 17);
            this.chkTaxOnTaxB.TabIndex = 1;
            this.chkTaxOnTaxB.Text = "B";
            this.chkTaxOnTaxB.UseVisualStyleBackColor = true;
            // 
            // chkTaxOnTaxC
            // 
            this.chkTaxOnTaxC.AutoSize = true;
            this.chkTaxOnTaxC.Location = new System.Drawing.Point(7, 55);
            this.chkTaxOnTaxC.Name = "chkTaxOnTaxC";
            this.chkTaxOnTaxC.Size = new System.Drawing.Size(33, 17);
            this.chkTaxOnTaxC.TabIndex = 2;
            this.chkTaxOnTaxC.Text = "C";
            this.chkTaxOnTaxC.UseVisualStyleBackColor = true;
            // 
            // chkTaxOnTaxJ
            // 
            this.chkTaxOnTaxJ.AutoSize = true;
            this.chkTaxOnTaxJ.Location = new System.Drawing.Point(7, 216);
            this.chkTaxOnTaxJ.Name = "chkTaxOnTaxJ";
            this.chkTaxOnTaxJ.Size = new System.Drawing.Size(31, 17);
            this.chkTaxOnTaxJ.TabIndex = 9;
            this.chkTaxOnTaxJ.Text = "J";
            this.chkTaxOnTaxJ.UseVisualStyleBackColor = true;
            // 
            // chkTaxOnTaxI
            // 
            this.chkTaxOnTaxI.AutoSize = true;
            this.chkTaxOnTaxI.Location = new System.Drawing.Point(7, 193);
            this.chkTaxOnTaxI.Name = "chkTaxOnTaxI";
            this.chkTaxOnTaxI.Size = new System.Drawing.Size(29, 17);
            this.chkTaxOnTaxI.TabIndex = 8;
            this.chkTaxOnTaxI.Text = "I";
            this.chkTaxOnTaxI.UseVisualStyleBackColor = true;
            // 
            // chkTaxOnTaxH
            // 
            this.chkTaxOnTaxH.AutoSize = true;
            this.chkTaxOnTaxH.Location = new System.Drawing.Point(7, 170);
            this.chkTaxOnTaxH.Name = "chkTaxOnTaxH";
            this.chkTaxOnTaxH.Size = new System.Drawing.Size(34, 17);
            this.chkTaxOnTaxH.TabIndex = 7;
            this.chkTaxOnTaxH.Text = "H";
            this.chkTaxOnTaxH.UseVisualStyleBackColor = true;
            // 
            // chkTaxOnTaxG
            // 
            this.chkTaxOnTaxG.AutoSize = true;
            this.chkTaxOnTaxG.Location = new System.Drawing.Point(7, 147);
            this.chkTaxOnTaxG.Name = "chkTaxOnTaxG";
            this.chkTaxOnTaxG.Size = new System.Drawing.Size(34, 17);
            this.chkTaxOnTaxG.TabIndex = 6;
            this.chkTaxOnTaxG.Text = "G";
            this.chkTaxOnTaxG.UseVisualStyleBackColor = true;
            // 
            // chkTaxOnTaxF
            // 
            this.chkTaxOnTaxF.AutoSize = true;
            this.chkTaxOnTaxF.Location = new System.Drawing.Point(7, 124);
            this.chkTaxOnTaxF.Name = "chkTaxOnTaxF";
            this.chkTaxOnTaxF.Size = new System.Drawing.Size(32, 17);
            this.chkTaxOnTaxF.TabIndex = 5;
            this.chkTaxOnTaxF.Text = "F";
            this.chkTaxOnTaxF.UseVisualStyleBackColor = true;
            // 
            // chkTaxOnTaxE
            // 
            this.chkTaxOnTaxE.AutoSize = true;
            this.chkTaxOnTaxE.Location = new System.Drawing.Point(7, 101);
            this.chkTaxOnTaxE.Name = "chkTaxOnTaxE";
            this.chkTaxOnTaxE.Size = new System.Drawing.Size(33, 17);
            this.chkTaxOnTaxE.TabIndex = 4;
            this.chkTaxOnTaxE.Text = "E";
            this.chkTaxOnTaxE.UseVisualStyleBackColor = true;
            // 
            // chkTaxOnTaxD
            // 
            this.chkTaxOnTaxD.AutoSize = true;
            this.chkTaxOnTaxD.Location = new System.Drawing.Point(7, 78);
            this.chkTaxOnTaxD.Name = "chkTaxOnTaxD";
            this.chkTaxOnTaxD.Size = new System.Drawing.Size(34, 17);
            this.chkTaxOnTaxD.TabIndex = 3;
            this.chkTaxOnTaxD.Text = "D";
            this.chkTaxOnTaxD.UseVisualStyleBackColor = true;
            // 
            // btnTaxOnTaxSave
            // 
            this.btnTaxOnTaxSave.Location = new System.Drawing.Point(88, 241);
            this.btnTaxOnTaxSave.Name = "btnTaxOnTaxSave";
            this.btnTaxOnTaxSave.Size = new System.Drawing.Size(75, 23);
            this.btnTaxOnTaxSave.TabIndex = 11;
            this.btnTaxOnTaxSave.Text = "Save";
            this.btnTaxOnTaxSave.UseVisualStyleBackColor = true;
            this.btnTaxOnTaxSave.Click += new System.EventHandler(this.btnTaxOnTaxSave_Click);
            // 
            // btnTaxOnTaxCancel
            // 
            this.btnTaxOnTaxCancel.Location = new System.Drawing.Point(7, 241);
            this.btnTaxOnTaxCancel.Name = "btnTaxOnTaxCancel";
            this.btnTaxOnTaxCancel.Size = new System.Drawing.Size(75, 23);
            this.btnTaxOnTaxCancel.TabIndex = 10;
            this.btnTaxOnTaxCancel.Text = "Cancel";
            this.btnTaxOnTaxCancel.UseVisualStyleBackColor = true;
            this.btnTaxOnTaxCancel.Click += new System.EventHandler(this.btnTaxOnTaxCancel_Click);
            // 
            // uclTaxOnTax
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.btnTaxOnTaxSave);
            this.Controls.Add(this.btnTaxOnTaxCancel);
            this.Controls.Add(this.chkTaxOnTaxD);
            this.Controls.Add(this.chkTaxOnTaxE);
            this.Controls.Add(this.chkTaxOnTaxF);
            this.Controls.Add(this.chkTaxOnTaxG);
            this.Controls.Add(this.chkTaxOnTaxH);
            this.Controls.Add(this.chkTaxOnTaxI);
            this.Controls.Add(this.chkTaxOnTaxJ);
            this.Controls.Add(this.chkTaxOnTaxC);
            this.Controls.Add(this.chkTaxOnTaxB);
            this.Controls.Add(this.chkTaxOnTaxA);
            this.Name = "uclTaxOnTax";
            this.Size = new System.Drawing.Size(170, 272);
            this.ResumeLayout(false);
            this.PerformLayout();
        }
        
        /* btnTaxOnTaxSave_Click
         */
        private void btnTaxOnTaxSave_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnTaxOnTaxSave_Click");

                // Starting from zero means only the ten A to J bits reach SetTaxOnTax, and other
                // bits in the loaded mask are not carried over. Disabled boxes still count,
                // because Enabled does not change Checked. For example, A and C checked gives 0x4
                // | 0x10 = 0x14.
                _intTaxOnTaxSelected = 0;  // clear previous data

                if (chkTaxOnTaxA.Checked)
                    _intTaxOnTaxSelected |= TAX_ID_A_BIT;
                if (chkTaxOnTaxB.Checked)
                    _intTaxOnTaxSelected |= TAX_ID_B_BIT;
                if (chkTaxOnTaxC.Checked)
                    _intTaxOnTaxSelected |= TAX_ID_C_BIT;
                if (chkTaxOnTaxD.Checked)
                    _intTaxOnTaxSelected |= TAX_ID_D_BIT;
                if (chkTaxOnTaxE.Checked)
                    _intTaxOnTaxSelected |= TAX_ID_E_BIT;
                if (chkTaxOnTaxF.Checked)
                    _intTaxOnTaxSelected |= TAX_ID_F_BIT;
                if (chkTaxOnTaxG.Checked)
                    _intTaxOnTaxSelected |= TAX_ID_G_BIT;
                if (chkTaxOnTaxH.Checked)
                    _intTaxOnTaxSelected |= TAX_ID_H_BIT;
                if (chkTaxOnTaxI.Checked)
                    _intTaxOnTaxSelected |= TAX_ID_I_BIT;
                if (chkTaxOnTaxJ.Checked)
                    _intTaxOnTaxSelected |= TAX_ID_J_BIT;

                // The mask is written before the form closes. If Parent is not a Form, the stored
                // value has already changed when the cast throws, and that exception is only
                // logged.
                SystemFrameworkCS.clsVariablesCS._clsLCRComm.SetTaxOnTax((int)TaxIDIndex, _intTaxOnTaxSelected);
                
                ((Form)this.Parent).Close();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnTaxOnTaxSave_Click");
            }
        }

        /// <summary>
        /// Nothing is written, so both the stored mask and TaxOnTaxSelected keep the values
        /// InitializeForm loaded.
        /// </summary>
        private void btnTaxOnTaxCancel_Click(object sender, EventArgs e)
        {
            try
            {
                _log.Debug("START: btnTaxOnTaxCancel_Click");
                
                ((Form)this.Parent).Close();
            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: btnTaxOnTaxCancel_Click");
            }
        }

        /*========================================================
         *Method Name:  InitializeForm
         *Parameters:   none
         *Return Value: none
         *Description:  This method initialize the form before user
         *              goes any further.  
         *Precondition: The indext must be set before this fn igo is called
         *Postcondition:None
         *Date Created: 
         *Modified Date:
         *Modified By:
         ========================================================*/
        private void InitializeForm()
        {
            uint intTempSel;

            try
            {
                _log.Debug("START: InitializeForm");

                // The stored mask for this index also stays as TaxOnTaxSelected if the user
                // cancels.
                _intTaxOnTaxSelected = SystemFrameworkCS.clsVariablesCS._clsLCRComm.GetTaxOnTax((int)TaxIDIndex);

                // The tax's own box is disabled and labelled so that it cannot be toggled; it
                // still shows as checked if its own bit is already set.
                DisableIndex(TaxIDIndex, true, false);

                // These checks only turn boxes on, so they rely on InitializeComponent leaving
                // every box unchecked.
                if ((_intTaxOnTaxSelected & TAX_ID_A_BIT) > 0)
                    chkTaxOnTaxA.Checked = true;

                if ((_intTaxOnTaxSelected & TAX_ID_B_BIT) > 0)
                    chkTaxOnTaxB.Checked = true;

                if ((_intTaxOnTaxSelected & TAX_ID_C_BIT) > 0)
                    chkTaxOnTaxC.Checked = true;

                if ((_intTaxOnTaxSelected & TAX_ID_D_BIT) > 0)
                    chkTaxOnTaxD.Checked = true;

                if ((_intTaxOnTaxSelected & TAX_ID_E_BIT) > 0)
                    chkTaxOnTaxE.Checked = true;

                if ((_intTaxOnTaxSelected & TAX_ID_F_BIT) > 0)
                    chkTaxOnTaxF.Checked = true;

                if ((_intTaxOnTaxSelected & TAX_ID_G_BIT) > 0)
                    chkTaxOnTaxG.Checked = true;

                if ((_intTaxOnTaxSelected & TAX_ID_H_BIT) > 0)
                    chkTaxOnTaxH.Checked = true;

                if ((_intTaxOnTaxSelected & TAX_ID_I_BIT) > 0)
                    chkTaxOnTaxI.Checked = true;

                if ((_intTaxOnTaxSelected & TAX_ID_J_BIT) > 0)
                    chkTaxOnTaxJ.Checked = true;

                // disable any value already selected
                for (int idx = 0; idx < 10; ++idx)  // check indices (currently 0-9)
                {
                    if (idx != TaxIDIndex)  // don't change value for self
                    {
                        intTempSel = SystemFrameworkCS.clsVariablesCS._clsLCRComm.GetTaxOnTax(idx);

                        // TAX_ID_A_BIT << TaxIDIndex is this tax's own bit. When editing C (index
                        // 2) that is 0x10; if tax A's stored mask contains 0x10, then A already
                        // uses C, so box A is disabled and labelled as a circular reference.
                        if ((intTempSel & (TAX_ID_A_BIT << TaxIDIndex)) != 0)  // if true, then cause circular ref, don't allow param to be changeable
                            DisableIndex(idx, false, true);  // it would cause circular ref if used
                    }
                }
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

        // blnCurrentIndex - indicates if to show user that the item is the currently selected.  default is off, need to set it to true to display message
        // blnBackSelected - indicates if to show user that the item would cause a circular reference.  default is off, need to set it to true to display message
        private void DisableIndex(int intIndex, bool blnCurrentIndex, bool blnBackSelected)
        {
            try
            {
                _log.Debug("START: DisableIndex");

                switch (intIndex)
                {
                    case 0:
                        chkTaxOnTaxA.Enabled = false;
                        if (blnCurrentIndex)
                            chkTaxOnTaxA.Text += " (currently selected)";
                        if (blnBackSelected)
                            chkTaxOnTaxA.Text += " (circular reference)";
                        break;
                    case 1:
                        chkTaxOnTaxB.Enabled = false;
                        if (blnCurrentIndex)
                            chkTaxOnTaxB.Text += " (currently selected)";
                        if (blnBackSelected)
                            chkTaxOnTaxB.Text += " (circular reference)";
                        break;
                    case 2:
                        chkTaxOnTaxC.Enabled = false;
                        if (blnCurrentIndex)
                            chkTaxOnTaxC.Text += " (currently selected)";
                        if (blnBackSelected)
                            chkTaxOnTaxC.Text += " (circular reference)";
                        break;
                    case 3:
                        chkTaxOnTaxD.Enabled = false;
                        if (blnCurrentIndex)
                            chkTaxOnTaxD.Text += " (currently selected)";
                        if (blnBackSelected)
                            chkTaxOnTaxD.Text += " (circular reference)";
                        break;
                    case 4:
                        chkTaxOnTaxE.Enabled = false;
                        if (blnCurrentIndex)
                            chkTaxOnTaxE.Text += " (currently selected)";
                        if (blnBackSelected)
                            chkTaxOnTaxE.Text += " (circular reference)";
                        break;
                    case 5:
                        chkTaxOnTaxF.Enabled = false;
                        if (blnCurrentIndex)
                            chkTaxOnTaxF.Text += " (currently selected)";
                        if (blnBackSelected)
                            chkTaxOnTaxF.Text += " (circular reference)";
                        break;
                    case 6:
                        chkTaxOnTaxG.Enabled = false;
                        if (blnCurrentIndex)
                            chkTaxOnTaxG.Text += " (currently selected)";
                        if (blnBackSelected)
                            chkTaxOnTaxG.Text += " (circular reference)";
                        break;
                    case 7:
                        chkTaxOnTaxH.Enabled = false;
                        if (blnCurrentIndex)
                            chkTaxOnTaxH.Text += " (currently selected)";
                        if (blnBackSelected)
                            chkTaxOnTaxH.Text += " (circular reference)";
                        break;
                    case 8:
                        chkTaxOnTaxI.Enabled = false;
                        if (blnCurrentIndex)
                            chkTaxOnTaxI.Text += " (currently selected)";
                        if (blnBackSelected)
                            chkTaxOnTaxI.Text += " (circular reference)";
                        break;
                    case 9:
                        chkTaxOnTaxJ.Enabled = false;
                        if (blnCurrentIndex)
                            chkTaxOnTaxJ.Text += " (currently selected)";
                        if (blnBackSelected)
                            chkTaxOnTaxJ.Text += " (circular reference)";
                        break;
                }

            }
            catch (Exception ex)
            {
                _log.ErrorException(ex.Message, ex);
            }
            finally
            {
                _log.Debug("END: DisableIndex");
            }
        }
    }
}
