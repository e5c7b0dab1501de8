/*
 * Paints a DateTimePicker's face itself so the background can take BackColor when enabled and
 * BackDisabledColor when disabled, then draws the text in black and a drop-down button unless
 * CustomFormat contains "HH".
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace DateTimePickerWithBackColor {
    internal class BCDateTimePicker : DateTimePicker {
        private Color _backDisabledColor;

        public BCDateTimePicker() {
            // Important !
            SetStyle(ControlStyles.UserPaint, true);
            _backDisabledColor = Color.FromKnownColor(KnownColor.Control);
        }

        [Browsable(true)]
        public override Color BackColor {
            get { return base.BackColor; }
            set { base.BackColor = value; }
        }

        [Browsable(true),
        Category("Appearance"), Description("The background color of the component when disabled")]
        public Color BackDisabledColor {
            get { return _backDisabledColor; }
            set { _backDisabledColor = value; }
        }

        protected override void OnPaint(PaintEventArgs e) {
            Graphics gr = CreateGraphics();
            Rectangle r = ClientRectangle;
            // The button box is 17 by 20 pixels at the right edge, so a width of 120 puts it at x
            // 103, whatever the control's height.
            r = new Rectangle(r.Width - 17, 0, 17, 20);
            Brush b; ComboBoxState state;
            if (Enabled) {
                b = new SolidBrush(BackColor); state = ComboBoxState.Normal;
            } else {
                b = new SolidBrush(_backDisabledColor); state = ComboBoxState.Disabled;
            }
            // The fill leaves the bottom 4 pixels unpainted.
            gr.FillRectangle(b, 0, 0, ClientRectangle.Width, ClientRectangle.Height - 4);
            gr.DrawString(Text, Font, Brushes.Black, 0, 2);
            if (CustomFormat == null || !CustomFormat.Contains("HH")) {
                ComboBoxRenderer.DrawDropDownButton(gr, r, state);
            }
            // Drawing goes through CreateGraphics rather than e.Graphics, so both that object and
            // the brush are disposed here.
            gr.Dispose(); b.Dispose();
        }

    }
}
