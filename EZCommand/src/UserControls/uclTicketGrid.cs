using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace EZCommand.UserControls
{
    /// <summary>
    /// One line band of the ticket layout: draws a dotted mark at every character cell of the
    /// ticket panel it lies on, and lets clicks and drops through to that panel.
    /// </summary>
    public class uclTicketGrid : UserControl
    {
        private const int WM_NCHITTEST = 0x84;
        private const int HTTRANSPARENT = -1;

        private Panel _pnlTicket;

        public uclTicketGrid()
        {
            this.SetStyle(ControlStyles.SupportsTransparentBackColor | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw, true);
            this.BackColor = Color.Transparent;
        }

        public uclTicketGrid(Panel pnlTicket) : this()
        {
            _pnlTicket = pnlTicket;
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);

            // the ticket's fixed font: the same cell width the field labels are sized by
            int intCell = EZCommand.clsVariables._clsFields != null ? EZCommand.clsVariables._clsFields.PixelToCharMap[1] : 0;
            if (intCell <= 0) return;

            using (Pen pen = new Pen(Color.LightGray))
            {
                pen.DashStyle = DashStyle.Dot;
                for (int x = intCell; x < this.Width; x += intCell)
                {
                    e.Graphics.DrawLine(pen, x, 0, x, this.Height - 1);
                }
            }
        }

        protected override void WndProc(ref Message m)
        {
            // mouse and drag events go to the ticket panel underneath
            if (m.Msg == WM_NCHITTEST && _pnlTicket != null)
            {
                m.Result = (IntPtr)HTTRANSPARENT;
                return;
            }
            base.WndProc(ref m);
        }
    }
}
