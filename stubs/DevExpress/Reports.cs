// Stands in for DevExpress.XtraReports.UI and DevExpress.XtraPrinting: a report fills its data
// source, binds its controls to the rows and lays each band out as lines of text (fifteen characters
// and six lines to the inch); Print puts the text into the printer's spool folder, ExportToPdf
// writes it as a PDF of plain text pages.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Data.Common;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Text;
using DevExpress.Utils;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraPrinting
{
    /// <summary>
    /// XtraReport's pipeline runs Layout, then Body, then RenderBand, then Place for each control,
    /// drawing onto a Canvas of character lines. Pagination then splits the body blocks by the line
    /// room left after the margin, header and footer bands. Fill queries the DataAdapter at most
    /// once per report (the filled flag), and only when the bound table has no rows. Print and
    /// ExportToPdf reuse the pages from CreateDocument and only lay the report out again when no
    /// document exists yet. PdfExportOptions.Select trims the pages before TextPdf writes them.
    /// </summary>
    public enum TextAlignment { TopLeft, TopCenter, TopRight, MiddleLeft, MiddleCenter, MiddleRight, BottomLeft, BottomCenter, BottomRight, TopJustify, MiddleJustify, BottomJustify }
    public enum ImageSizeMode { Normal, StretchImage, ZoomImage, Squeeze, AutoSize, CenterImage }
    public enum PdfJpegImageQuality { Lowest, Low, Medium, High, Highest }

    public struct PaddingInfo
    {
        public PaddingInfo(int left, int right, int top, int bottom, float dpi) { Left = left; Right = right; Top = top; Bottom = bottom; Dpi = dpi; }
        public int Left { get; set; }
        public int Right { get; set; }
        public int Top { get; set; }
        public int Bottom { get; set; }
        public float Dpi { get; set; }
    }

    public class PdfDocumentOptions
    {
        public string Application { get; set; } = "";
    }

    public class PdfExportOptions
    {
        public bool Compressed { get; set; } = true;
        public PdfJpegImageQuality ImageQuality { get; set; } = PdfJpegImageQuality.Highest;
        /// <summary>No font is ever embedded: the text is set in the PDF standard font Courier.</summary>
        public string NeverEmbeddedFonts { get; set; } = "";
        public PdfDocumentOptions DocumentOptions { get; } = new PdfDocumentOptions();
        /// <summary>Pages to export, e.g. "1, 3-5"; empty for all.</summary>
        public string PageRange { get; set; } = "";

        internal List<List<string>> Select(List<List<string>> pages)
        {
            if (string.IsNullOrWhiteSpace(PageRange)) return pages;
            var keep = new SortedSet<int>();
            foreach (var part in PageRange.Split(','))
            {
                var ends = part.Split('-');
                if (int.TryParse(ends[0].Trim(), out int a))
                {
                    int b = ends.Length > 1 && int.TryParse(ends[1].Trim(), out int e) ? e : a;
                    for (int i = a; i <= b; i++) keep.Add(i);
                }
            }
            return keep.Where(i => i >= 1 && i <= pages.Count).Select(i => pages[i - 1]).ToList();
        }
    }

    public class ExportOptions
    {
        public PdfExportOptions Pdf { get; } = new PdfExportOptions();
    }

    public class PrintingSystem
    {
        public bool ShowMarginsWarning { get; set; } = true;
    }

    /// <summary>Printers are folders: SPOOL_ROOT (or ~/spool) / printer name / one file per job.</summary>
    static class Spool
    {
        static int jobs;
        public static string Root
        {
            get
            {
                string r = Environment.GetEnvironmentVariable("SPOOL_ROOT");
                return string.IsNullOrEmpty(r) ? Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "spool") : r;
            }
        }
        public static string Write(string printer, string job, string text)
        {
            if (string.IsNullOrWhiteSpace(printer)) printer = "default";
            string safe = new string(printer.Select(c => Path.GetInvalidFileNameChars().Contains(c) || c == '\\' || c == '/' ? '_' : c).ToArray()).Trim('_', ' ');
            string dir = Path.Combine(Root, safe.Length > 0 ? safe : "default");
            Directory.CreateDirectory(dir);
            string file = Path.Combine(dir, string.Format("{0:yyyyMMdd-HHmmss-fff}-{1}-{2}.txt", DateTime.Now, System.Threading.Interlocked.Increment(ref jobs), job));
            File.WriteAllText(file, text, new UTF8Encoding(false));
            return file;
        }
    }

    /// <summary>Writes pages of text lines as a PDF in the standard Courier font.</summary>
    static class TextPdf
    {
        public static void Write(string path, List<List<string>> pages, bool landscape, PdfExportOptions options = null)
        {
            float w = landscape ? 792 : 612, h = landscape ? 612 : 792, margin = 36;
            int widest = Math.Max(1, pages.SelectMany(p => p).Select(l => l.Length).DefaultIfEmpty(1).Max());
            int tallest = Math.Max(1, pages.Select(p => p.Count).DefaultIfEmpty(1).Max());
            float size = Math.Min(10, (w - 2 * margin) / (widest * 0.6f)), lead = Math.Min(12, (h - 2 * margin) / tallest);
            size = Math.Min(size, lead);
            bool compress = options?.Compressed ?? false;
            var latin = Encoding.GetEncoding("iso-8859-1");
            using (var fs = new FileStream(path, FileMode.Create, FileAccess.Write))
            {
                var offsets = new List<long>();
                void raw(string s) { var b = latin.GetBytes(s); fs.Write(b, 0, b.Length); }
                void obj(string body) { offsets.Add(fs.Position); raw((offsets.Count) + " 0 obj\n" + body + "\nendobj\n"); }
                raw("%PDF-1.4\n%\u00e2\u00e3\u00cf\u00d3\n");
                int n = pages.Count == 0 ? 1 : pages.Count;
                string kids = string.Join(" ", Enumerable.Range(0, n).Select(i => (5 + 2 * i) + " 0 R"));
                obj("<< /Type /Catalog /Pages 2 0 R >>");
                obj("<< /Type /Pages /Kids [" + kids + "] /Count " + n + " >>");
                obj("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>");
                obj("<< /Producer (" + Esc(options?.DocumentOptions.Application ?? "") + ") >>");
                for (int i = 0; i < n; i++)
                {
                    var sb = new StringBuilder();
                    sb.AppendFormat(System.Globalization.CultureInfo.InvariantCulture, "BT /F1 {0:0.##} Tf {1:0.##} TL {2} {3:0.##} Td\n", size, lead, margin, h - margin - size);
                    if (i < pages.Count) foreach (var line in pages[i]) sb.Append('(').Append(Esc(line)).Append(") Tj T*\n");
                    sb.Append("ET");
                    byte[] content = latin.GetBytes(sb.ToString());
                    if (compress) content = Zlib(content);
                    obj("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " + w + " " + h + "] /Resources << /Font << /F1 3 0 R >> >> /Contents " + (6 + 2 * i) + " 0 R >>");
                    offsets.Add(fs.Position);
                    raw(offsets.Count + " 0 obj\n<< /Length " + content.Length + (compress ? " /Filter /FlateDecode" : "") + " >>\nstream\n");
                    fs.Write(content, 0, content.Length);
                    raw("\nendstream\nendobj\n");
                }
                long xref = fs.Position;
                var x = new StringBuilder("xref\n0 " + (offsets.Count + 1) + "\n0000000000 65535 f \n");
                foreach (var o in offsets) x.Append(o.ToString("D10")).Append(" 00000 n \n");
                x.Append("trailer\n<< /Size " + (offsets.Count + 1) + " /Root 1 0 R /Info 4 0 R >>\nstartxref\n" + xref + "\n%%EOF\n");
                raw(x.ToString());
            }
        }
        static string Esc(string s)
        {
            var sb = new StringBuilder();
            foreach (char c in s) { if (c == '\\' || c == '(' || c == ')') sb.Append('\\').Append(c); else sb.Append(c > 255 || c < 32 ? '?' : c); }
            return sb.ToString();
        }
        static byte[] Zlib(byte[] data)
        {
            using (var ms = new MemoryStream())
            {
                ms.WriteByte(0x78); ms.WriteByte(0x9C);
                using (var z = new System.IO.Compression.DeflateStream(ms, System.IO.Compression.CompressionMode.Compress, true)) z.Write(data, 0, data.Length);
                uint a = 1, b = 0;
                foreach (byte d in data) { a = (a + d) % 65521; b = (b + a) % 65521; }
                uint adler = (b << 16) | a;
                ms.WriteByte((byte)(adler >> 24)); ms.WriteByte((byte)(adler >> 16)); ms.WriteByte((byte)(adler >> 8)); ms.WriteByte((byte)adler);
                return ms.ToArray();
            }
        }
    }
}

namespace DevExpress.XtraReports.UI
{
    public class XRBinding
    {
        public XRBinding(string propertyName, object dataSource, string dataMember) { PropertyName = propertyName; DataSource = dataSource; DataMember = dataMember; }
        public string PropertyName { get; }
        public object DataSource { get; }
        public string DataMember { get; }
    }

    public class XRBindingCollection : List<XRBinding> { }
    public class XRControlCollection : List<XRControl> { }

    public class StylePriority
    {
        public bool UseTextAlignment { get; set; } = true;
        public bool UseFont { get; set; } = true;
    }

    /// <summary>A report element placed by LocationFloat/SizeF in hundredths of an inch.</summary>
    public class XRControl : Component
    {
        public string Name { get; set; } = "";
        public PointFloat LocationFloat { get; set; }
        public SizeF SizeF { get; set; }
        public float HeightF { get => SizeF.Height; set => SizeF = new SizeF(SizeF.Width, value); }
        public PaddingInfo Padding { get; set; }
        public TextAlignment TextAlignment { get; set; }
        public Font Font { get; set; }
        public bool Visible { get; set; } = true;
        public virtual string Text { get; set; } = "";
        public bool CanGrow { get; set; } = true;
        /// <summary>
        /// Neither CanShrink nor KeepTogether is read anywhere in this stub's layout, unlike
        /// DevExpress, where CanShrink lets a control shrink to its content and KeepTogether keeps
        /// a control's content on one page. Of the three flags, only CanGrow changes the output
        /// here: with CanGrow false, wrapped text is cut to the control's height.
        /// </summary>
        public bool CanShrink { get; set; }
        public bool KeepTogether { get; set; }
        public StylePriority StylePriority { get; } = new StylePriority();
        public XRBindingCollection DataBindings { get; } = new XRBindingCollection();
        public XRControlCollection Controls { get; } = new XRControlCollection();
        public event PrintEventHandler BeforePrint;
        /// <summary>False when a BeforePrint handler cancels this element for this print (a handler may
        /// also set Visible, which is read after it).</summary>
        internal bool RaiseBeforePrint()
        {
            var e = new PrintEventArgs();
            BeforePrint?.Invoke(this, e);
            return !e.Cancel;
        }
    }

    public class XRLabel : XRControl
    {
        public bool AutoWidth { get; set; }
    }
    public class XRCheckBox : XRControl { public bool Checked { get; set; } }
    public class XRLine : XRControl { }
    public class XRPanel : XRControl { }
    public class XRPictureBox : XRControl
    {
        public Image Image { get; set; }
        public ImageSizeMode Sizing { get; set; }
    }
    public class XRPageInfo : XRControl
    {
        public string Format { get; set; } = "";
    }
    public class XRSubreport : XRControl { public XtraReport ReportSource { get; set; } }

    public class XRTableCellCollection : List<XRTableCell> { }
    public class XRTableRowCollection : List<XRTableRow> { }
    public class XRTableCell : XRLabel { public double Weight { get; set; } = 1; }
    public class XRTableRow : XRControl
    {
        public XRTableCellCollection Cells { get; } = new XRTableCellCollection();
        public double Weight { get; set; } = 1;
    }
    public class XRTable : XRControl, ISupportInitialize
    {
        public XRTableRowCollection Rows { get; } = new XRTableRowCollection();
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class Band : XRControl { }
    public class DetailBand : Band { }
    public class TopMarginBand : Band { }
    public class BottomMarginBand : Band { }
    public class PageHeaderBand : Band { }
    public class PageFooterBand : Band { }
    public class ReportHeaderBand : Band { }
    public class ReportFooterBand : Band { }
    public class GroupHeaderBand : Band { public int Level { get; set; } }
    public class GroupFooterBand : Band { public int Level { get; set; } }
    public class BandCollection : List<Band> { }

    public class PrinterSettingsUsing
    {
        public bool UseLandscape { get; set; }
    }

    public class XtraReport : Component, ISupportInitialize
    {
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
        const float Cpi = 15, Lpi = 6;
        List<List<string>> document;
        bool filled;

        public BandCollection Bands { get; } = new BandCollection();
        public object DataAdapter { get; set; }
        public string DataMember { get; set; } = "";
        public object DataSource { get; set; }
        public PrinterSettingsUsing DefaultPrinterSettingsUsing { get; } = new PrinterSettingsUsing();
        public ExportOptions ExportOptions { get; } = new ExportOptions();
        public PrintingSystem PrintingSystem { get; } = new PrintingSystem();
        public Font Font { get; set; }
        public bool Landscape { get; set; }
        public Margins Margins { get; set; } = new Margins(100, 100, 100, 100);
        public int PageHeight { get; set; } = 1100;
        public int PageWidth { get; set; } = 850;
        /// <summary>
        /// These three flags are never read here: Print shows no status dialog and no margin
        /// warning, and no preview exists.
        /// </summary>
        public bool ShowPreviewMarginLines { get; set; } = true;
        public bool ShowPrintMarginsWarning { get; set; } = true;
        public bool ShowPrintStatusDialog { get; set; } = true;
        public string Version { get; set; } = "";

        int Columns => (int)(((Landscape ? Math.Max(PageWidth, PageHeight) : PageWidth) - Margins.Left - Margins.Right) * Cpi / 100);
        int LinesPerPage => Math.Max(10, (int)(((Landscape ? Math.Min(PageWidth, PageHeight) : PageHeight) - Margins.Top - Margins.Bottom) * Lpi / 100));

        /// <summary>Fills the data source, binds the rows and lays the pages out.</summary>
        public void CreateDocument() { document = Layout(); }

        /// <summary>Prints the document as one job into the printer's spool folder.</summary>
        public void Print(string printerName)
        {
            var pages = document ?? Layout();
            Spool.Write(printerName, GetType().Name, string.Join("\f", pages.Select(p => string.Join(Environment.NewLine, p) + Environment.NewLine)));
        }

        public void ExportToPdf(string path) => TextPdf.Write(path, ExportOptions.Pdf.Select(document ?? Layout()), Landscape, ExportOptions.Pdf);

        // --- data ---
        DataTable Table
        {
            get
            {
                string member = DataMember.Length > 0 ? DataMember : BoundTable(Bands);
                if (DataSource is DataSet ds) return ds.Tables.Contains(member) ? ds.Tables[member] : ds.Tables.Count > 0 ? ds.Tables[0] : null;
                return DataSource as DataTable ?? (DataSource as DataView)?.Table;
            }
        }

        /// <summary>With no DataMember, the table the controls' bindings name ("Table.field").</summary>
        static string BoundTable(IEnumerable<XRControl> controls)
        {
            foreach (var c in controls)
            {
                var b = c.DataBindings.FirstOrDefault(x => (x.DataMember ?? "").Contains('.'));
                if (b != null) return b.DataMember.Substring(0, b.DataMember.IndexOf('.'));
                string inner = BoundTable(c.Controls);
                if (inner.Length > 0) return inner;
            }
            return "";
        }

        /// <summary>An empty bound table is filled once through the DataAdapter: an IDataAdapter fills the
        /// DataSet; a table adapter fills the table through its own data adapter, whose select
        /// command keeps the parameters of its last query.</summary>
        void Fill()
        {
            if (filled || DataAdapter == null) return;
            filled = true;
            var table = Table;
            if (table == null || table.Rows.Count > 0) return;
            if (DataAdapter is IDataAdapter da && DataSource is DataSet set) { da.Fill(set); return; }
            var prop = DataAdapter.GetType().GetProperty("Adapter", BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic);
            if (prop?.GetValue(DataAdapter, null) is DbDataAdapter inner && inner.SelectCommand != null) inner.Fill(table);
        }

        IList Rows()
        {
            Fill();
            if (DataSource is DataView dv) return dv;
            var t = Table;
            if (t != null) return t.DefaultView;
            if (DataSource is IListSource ls) return ls.GetList();
            return DataSource as IList;
        }

        object Bound(XRControl c, object row, out bool bound)
        {
            bound = false;
            var b = c.DataBindings.FirstOrDefault(x => x.PropertyName == "Text");
            if (b == null) return null;
            bound = true;
            if (row == null) return null;
            string member = b.DataMember ?? "";
            string prefix = DataMember + ".";
            string field = DataMember.Length > 0 && member.StartsWith(prefix, StringComparison.OrdinalIgnoreCase) ? member.Substring(prefix.Length)
                : member.Contains('.') ? member.Substring(member.IndexOf('.') + 1) : member;
            object v = null;
            if (row is DataRowView r) v = r.Row.Table.Columns.Contains(field) ? r[field] : null;
            else v = TypeDescriptor.GetProperties(row).Find(field, true)?.GetValue(row);
            return v == DBNull.Value ? null : v;
        }

        // --- layout ---
        class Canvas
        {
            public readonly List<char[]> Lines = new List<char[]>();
            readonly int width;
            public Canvas(int width, int height) { this.width = width; Grow(height); }
            void Grow(int n) { while (Lines.Count < n) Lines.Add(Enumerable.Repeat(' ', width).ToArray()); }
            public void Put(int x, int y, string s)
            {
                Grow(y + 1);
                for (int i = 0; i < s.Length; i++) if (x + i >= 0 && x + i < width) Lines[y][x + i] = s[i];
            }
            /// <summary>Whether s at (x, y) would write over text already there.</summary>
            public bool Taken(int x, int y, string s) =>
                y < Lines.Count && Enumerable.Range(0, s.Length).Any(i => s[i] != ' ' && x + i >= 0 && x + i < width && Lines[y][x + i] != ' ');
            public List<string> Text() => Lines.Select(l => new string(l).TrimEnd()).ToList();
        }

        static int Col(float units) => (int)Math.Round(units * Cpi / 100);
        static int Row(float units) => (int)Math.Round(units * Lpi / 100);

        static List<string> Wrap(string text, int width)
        {
            var result = new List<string>();
            foreach (var para in (text ?? "").Replace("\r\n", "\n").Split('\n'))
            {
                string rest = para;
                while (rest.Length > width && width > 0)
                {
                    int cut = rest.LastIndexOf(' ', width);
                    if (cut <= 0) cut = width;
                    result.Add(rest.Substring(0, cut).TrimEnd());
                    rest = rest.Substring(cut).TrimStart(' ');
                }
                result.Add(rest);
            }
            return result;
        }

        void Place(Canvas canvas, XRControl c, float ox, float oy, object row, int page, int pages)
        {
            if (!c.RaiseBeforePrint() || !c.Visible) return;
            float x = ox + c.LocationFloat.X, y = oy + c.LocationFloat.Y;
            int cx = Col(x), cy = Row(y), w = Math.Max(1, Col(c.SizeF.Width)), h = Math.Max(1, Row(c.SizeF.Height));
            switch (c)
            {
                case XRTable t:
                    float ry = y;
                    double rowWeights = t.Rows.Sum(r => r.Weight);
                    foreach (var r in t.Rows)
                    {
                        float rh = (float)(t.SizeF.Height * (rowWeights > 0 ? r.Weight / rowWeights : 1.0 / t.Rows.Count));
                        double cellWeights = r.Cells.Sum(k => k.Weight);
                        float rx = x;
                        foreach (var cell in r.Cells)
                        {
                            float cw = (float)(t.SizeF.Width * (cellWeights > 0 ? cell.Weight / cellWeights : 1.0 / r.Cells.Count));
                            var placed = new XRLabel { Text = cell.Text, TextAlignment = cell.TextAlignment, CanGrow = cell.CanGrow, SizeF = new SizeF(cw, rh), LocationFloat = new PointFloat(0, 0), Visible = cell.Visible };
                            placed.DataBindings.AddRange(cell.DataBindings);
                            Place(canvas, placed, rx, ry, row, page, pages);
                            rx += cw;
                        }
                        ry += rh;
                    }
                    return;
                case XRPanel p:
                    foreach (var child in p.Controls.OrderBy(k => k.LocationFloat.Y)) Place(canvas, child, x, y, row, page, pages);
                    return;
                case XRSubreport s:
                    if (s.ReportSource == null) return;
                    var lines = s.ReportSource.Body(1).SelectMany(l => l).ToList();
                    for (int i = 0; i < lines.Count; i++) canvas.Put(cx, cy + i, lines[i].Length > w ? lines[i].Substring(0, w) : lines[i]);
                    return;
                // A line comes out as a row of dashes on the text row at the middle of its height,
                // unlike DevExpress, which draws a graphic line. When that row already holds text,
                // the dashes move down until they write over nothing.
                case XRLine _:
                    string dashes = new string('-', w);
                    while (canvas.Taken(cx, cy + h / 2, dashes)) cy++;
                    canvas.Put(cx, cy + h / 2, dashes);
                    return;
                // A picture box prints nothing in this stub, unlike DevExpress, which draws its
                // Image.
                case XRPictureBox _:
                    return;
            }
            string text;
            if (c is XRPageInfo pi) text = pi.Format.Length > 0 ? string.Format(pi.Format, page, pages) : page.ToString();
            else
            {
                var v = Bound(c, row, out bool bound);
                text = bound ? Convert.ToString(v) : c.Text;
                if (c is XRCheckBox cb) text = (cb.Checked || (bound && v is bool bv && bv) ? "[X] " : "[ ] ") + (bound ? "" : c.Text);
            }
            int pad = Col(c.Padding.Left);
            int inner = Math.Max(1, w - pad - Col(c.Padding.Right));
            var wrapped = Wrap(text, inner);
            if (!c.CanGrow && wrapped.Count > h) wrapped = wrapped.Take(h).ToList();
            int top = cy;
            string a = c.TextAlignment.ToString();
            if (a.StartsWith("Middle")) top += Math.Max(0, (h - wrapped.Count) / 2);
            else if (a.StartsWith("Bottom")) top += Math.Max(0, h - wrapped.Count);
            var parts = wrapped.Select(t => t.Length > inner ? t.Substring(0, inner) : t)
                               .Select(s => (left: cx + pad + (a.EndsWith("Right") ? inner - s.Length : a.EndsWith("Center") ? (inner - s.Length) / 2 : 0), s)).ToList();
            // Controls less than a text line apart would round onto one line, and a grown label
            // reaches the next control: controls go top first (RenderBand), and a lower one (text
            // here, a line above) goes down to the first line where it writes over nothing.
            while (parts.Select((p, i) => canvas.Taken(p.left, top + i, p.s)).Any(t => t)) top++;
            for (int i = 0; i < parts.Count; i++) canvas.Put(parts[i].left, top + i, parts[i].s);
        }

        List<string> RenderBand(Band band, object row, int page, int pages)
        {
            if (band == null || !band.RaiseBeforePrint() || !band.Visible) return new List<string>();
            var canvas = new Canvas(Math.Max(Columns, 1), Row(band.HeightF));
            foreach (var c in band.Controls.OrderBy(k => k.LocationFloat.Y)) Place(canvas, c, 0, 0, row, page, pages);
            return canvas.Text();
        }

        /// <summary>The body blocks: report header, group headers (outer first), one detail per row,
        /// group footers (inner first), report footer.</summary>
        List<List<string>> Body(int pages, int page = 1)
        {
            var rows = Rows();
            object first = rows != null && rows.Count > 0 ? rows[0] : null;
            var blocks = new List<List<string>>();
            blocks.Add(RenderBand(Bands.OfType<ReportHeaderBand>().FirstOrDefault(), first, page, pages));
            // Each group header prints once, before all rows, with the first row's data, and each
            // group footer prints once, after all rows, with the last row's data. Rows are never
            // split into groups, unlike DevExpress, which groups rows by the band's group fields
            // and repeats the header and footer for each group.
            foreach (var g in Bands.OfType<GroupHeaderBand>().OrderByDescending(g => g.Level)) blocks.Add(RenderBand(g, first, page, pages));
            var detail = Bands.OfType<DetailBand>().FirstOrDefault();
            if (rows == null || DataSource == null) blocks.Add(RenderBand(detail, null, page, pages));
            else foreach (var r in rows) blocks.Add(RenderBand(detail, r, page, pages));
            object last = rows != null && rows.Count > 0 ? rows[rows.Count - 1] : null;
            foreach (var g in Bands.OfType<GroupFooterBand>().OrderBy(g => g.Level)) blocks.Add(RenderBand(g, last, page, pages));
            blocks.Add(RenderBand(Bands.OfType<ReportFooterBand>().FirstOrDefault(), last, page, pages));
            return blocks;
        }

        List<List<string>> Layout()
        {
            var body = Body(1);
            var rows = Rows();
            object first = rows != null && rows.Count > 0 ? rows[0] : null;
            int Frame(int page, int pages) =>
                RenderBand(Bands.OfType<TopMarginBand>().FirstOrDefault(), first, page, pages).Count + RenderBand(Bands.OfType<PageHeaderBand>().FirstOrDefault(), first, page, pages).Count
                + RenderBand(Bands.OfType<PageFooterBand>().FirstOrDefault(), first, page, pages).Count + RenderBand(Bands.OfType<BottomMarginBand>().FirstOrDefault(), first, page, pages).Count;
            int room = Math.Max(5, LinesPerPage - Frame(1, 1));
            var bodies = new List<List<string>> { new List<string>() };
            foreach (var block in body)
            {
                var cur = bodies[bodies.Count - 1];
                if (cur.Count > 0 && cur.Count + block.Count > room) bodies.Add(cur = new List<string>());
                foreach (var line in block) { if (cur.Count >= room) bodies.Add(cur = new List<string>()); cur.Add(line); }
            }
            int total = bodies.Count;
            var pagesOut = new List<List<string>>();
            for (int i = 0; i < total; i++)
            {
                var page = new List<string>();
                page.AddRange(RenderBand(Bands.OfType<TopMarginBand>().FirstOrDefault(), first, i + 1, total));
                page.AddRange(RenderBand(Bands.OfType<PageHeaderBand>().FirstOrDefault(), first, i + 1, total));
                page.AddRange(bodies[i]);
                page.AddRange(RenderBand(Bands.OfType<PageFooterBand>().FirstOrDefault(), first, i + 1, total));
                page.AddRange(RenderBand(Bands.OfType<BottomMarginBand>().FirstOrDefault(), first, i + 1, total));
                pagesOut.Add(page);
            }
            return pagesOut;
        }
    }
}
