/*
 * Adds a DataGridView button column whose cells carry an Enabled flag. The column installs the
 * flag-carrying cell as its template, and Clone copies the flag into each cell the grid makes from
 * that template. When Enabled is false the cell skips the base painting and draws its own greyed
 * button over the cell background and border.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;

namespace NewLoader
{
    /// <summary>
    /// A button column whose cells can be disabled: a disabled cell paints a greyed button, and
    /// its owner ignores clicks on it by reading Enabled.
    /// </summary>
    public class DataGridViewDisableButtonColumn : DataGridViewButtonColumn
    {
        public DataGridViewDisableButtonColumn()
        {
            // Cells for new rows are cloned from this template, so it must be the subclass for
            // them to have Enabled at all.
            this.CellTemplate = new DataGridViewDisableButtonCell();
        }
    }

    public class DataGridViewDisableButtonCell : DataGridViewButtonCell
    {
        private bool _blnEnabled = true;

        public bool Enabled
        {
            get { return _blnEnabled; }
            set { _blnEnabled = value; }
        }

        // New rows get their cells by cloning the column's template.
        public override object Clone()
        {
            // The new instance starts with the field's default of true, so the flag has to be
            // copied across explicitly or every cloned cell would be enabled.
            DataGridViewDisableButtonCell cell = (DataGridViewDisableButtonCell)base.Clone();
            cell.Enabled = this.Enabled;
            return cell;
        }

        protected override void Paint(Graphics graphics, Rectangle clipBounds, Rectangle cellBounds, int rowIndex,
                                      DataGridViewElementStates elementState, object value, object formattedValue,
                                      string errorText, DataGridViewCellStyle cellStyle,
                                      DataGridViewAdvancedBorderStyle advancedBorderStyle, DataGridViewPaintParts paintParts)
        {
            if (_blnEnabled)
            {
                base.Paint(graphics, clipBounds, cellBounds, rowIndex, elementState, value, formattedValue,
                           errorText, cellStyle, advancedBorderStyle, paintParts);
                return;
            }

            using (SolidBrush brsBackground = new SolidBrush(cellStyle.BackColor))
            {
                graphics.FillRectangle(brsBackground, cellBounds);
            }
            PaintBorder(graphics, clipBounds, cellBounds, cellStyle, advancedBorderStyle);

            // The button sits inside the cell borders: BorderWidths gives the left, top, right and
            // bottom widths in X, Y, Width and Height. For a 100×22 cell with widths 0, 0, 1, 1
            // the button is 99×21 at the cell's origin.
            Rectangle rctButton = cellBounds;
            Rectangle rctBorder = this.BorderWidths(advancedBorderStyle);
            rctButton.X += rctBorder.X;
            rctButton.Y += rctBorder.Y;
            rctButton.Width -= rctBorder.Width + rctBorder.X;
            rctButton.Height -= rctBorder.Height + rctBorder.Y;
            // Drawn unfocused in the Disabled state; a null formatted value gives an empty
            // caption.
            ButtonRenderer.DrawButton(graphics, rctButton, Convert.ToString(formattedValue), cellStyle.Font,
                                      false, PushButtonState.Disabled);
        }
    }
}
