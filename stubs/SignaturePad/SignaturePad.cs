// Stands in for the signature pad device and its capture control: a white panel signed with the
// mouse (left button held down draws a stroke). Value hands the signature back as its strokes
// ("x,y x,y ...;" per stroke, empty when nothing is signed), Clear wipes it, and SaveImage writes
// what was drawn as a JPEG image for the reports to overlay.
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;
using System.Linq;
using System.Windows.Forms;

namespace SignaturePad
{
    public class SignaturePad : Panel
    {
        readonly List<List<Point>> strokes = new List<List<Point>>();

        public SignaturePad()
        {
            BackColor = Color.White;
            BorderStyle = BorderStyle.FixedSingle;
            DoubleBuffered = true;
        }

        /// <summary>The strokes signed, one "x,y x,y ...;" group per stroke; empty when unsigned.</summary>
        public string Value => string.Concat(strokes.Where(s => s.Count > 0).Select(s => string.Join(" ", s.Select(p => p.X + "," + p.Y)) + ";"));

        public void Clear() { strokes.Clear(); Invalidate(); }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            if (e.Button == MouseButtons.Left) strokes.Add(new List<Point> { e.Location });
        }

        protected override void OnMouseMove(MouseEventArgs e)
        {
            base.OnMouseMove(e);
            if (e.Button == MouseButtons.Left && strokes.Count > 0) { strokes[strokes.Count - 1].Add(e.Location); Invalidate(); }
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Draw(e.Graphics);
        }

        void Draw(Graphics g)
        {
            g.SmoothingMode = SmoothingMode.AntiAlias;
            using (var pen = new Pen(Color.Black, 2))
                foreach (var s in strokes)
                    if (s.Count > 1) g.DrawLines(pen, s.ToArray());
                    else if (s.Count == 1) g.FillEllipse(Brushes.Black, s[0].X - 1, s[0].Y - 1, 3, 3);
        }

        /// <summary>Writes the signature, black on white at the panel's size, as a JPEG file.</summary>
        public void SaveImage(string path)
        {
            using (var bmp = new Bitmap(ClientSize.Width, ClientSize.Height))
            {
                using (var g = Graphics.FromImage(bmp)) { g.Clear(Color.White); Draw(g); }
                // The programs write Windows paths; elsewhere the image is saved where they point.
                bmp.Save(System.IO.Path.DirectorySeparatorChar == '/' ? path.Replace('\\', '/') : path, ImageFormat.Jpeg);
            }
        }
    }
}
