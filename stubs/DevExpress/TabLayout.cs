// Stands in for DevExpress.XtraTab (tab control and pages over the WinForms TabControl) and
// DevExpress.XtraLayout (a layout control that places each item's control where its item lies).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraTab
{
    /// <summary>
    /// Imitates the DevExpress tab control on top of the WinForms TabControl, and the layout
    /// control on top of a Panel. The layout control stretches each position in proportion to its
    /// own size.
    /// </summary>
    public class XtraTabPage : TabPage
    {
        public XtraTabPage() { Font = DXDefaults.Font; UseVisualStyleBackColor = true; }
    }

    public class PageAppearance
    {
        public AppearanceObject Header { get; } = new AppearanceObject();
        /// <summary>
        /// Nothing here reads or listens to PageClient, so its settings change nothing, whereas
        /// DevExpress paints the pages' client area with them.
        /// </summary>
        public AppearanceObject PageClient { get; } = new AppearanceObject();
    }

    /// <summary>Pages with their headers drawn in the header font; ShowTabHeader False hides the
    /// headers (pages are then switched by SelectedTabPage only).</summary>
    public class XtraTabControl : TabControl, ISupportInitialize
    {
        DefaultBoolean showHeader = DefaultBoolean.Default; int pageWidth;
        public XtraTabControl()
        {
            Font = DXDefaults.Font;
            DrawMode = TabDrawMode.OwnerDrawFixed;
            Appearance.Change += (s, e) => Appearance.ApplyTo(this, false);
            AppearancePage.Header.Change += (s, e) => Fit();
        }
        public new AppearanceObject Appearance { get; } = new AppearanceObject();
        public PageAppearance AppearancePage { get; } = new PageAppearance();
        public XtraTabPage SelectedTabPage { get => SelectedTab as XtraTabPage; set => SelectedTab = value; }
        public DefaultBoolean ShowTabHeader { get => showHeader; set { showHeader = value; Fit(); } }
        public int TabPageWidth { get => pageWidth; set { pageWidth = value; Fit(); } }

        void Fit()
        {
            var f = AppearancePage.Header.Font ?? Font;
            if (showHeader == DefaultBoolean.False) { TabStyle = TabAppearance.FlatButtons; SizeMode = TabSizeMode.Fixed; ItemSize = new Size(0, 1); return; }
            TabStyle = TabAppearance.Normal;
            SizeMode = pageWidth > 0 ? TabSizeMode.Fixed : TabSizeMode.Normal;
            ItemSize = new Size(pageWidth > 0 ? pageWidth : Math.Max(ItemSize.Width, 60), f.Height + 8);
        }
        TabAppearance TabStyle { get => base.Appearance; set => base.Appearance = value; }

        protected override void OnDrawItem(DrawItemEventArgs e)
        {
            if (showHeader == DefaultBoolean.False || e.Index < 0 || e.Index >= TabPages.Count) return;
            var f = AppearancePage.Header.Font ?? Font;
            var r = GetTabRect(e.Index);
            using (var b = new SolidBrush(e.Index == SelectedIndex ? SystemColors.Window : SystemColors.Control)) e.Graphics.FillRectangle(b, r);
            TextRenderer.DrawText(e.Graphics, TabPages[e.Index].Text, f, r, AppearancePage.Header.ForeColor.IsEmpty ? ForeColor : AppearancePage.Header.ForeColor,
                TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
        }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() => Fit();
    }
}

namespace DevExpress.XtraLayout.Utils
{
    public enum LayoutVisibility { Always, Never, OnlyInCustomization, OnlyInRuntime }

    public struct Padding
    {
        public Padding(int left, int right, int top, int bottom) { Left = left; Right = right; Top = top; Bottom = bottom; }
        public int Left { get; set; }
        public int Right { get; set; }
        public int Top { get; set; }
        public int Bottom { get; set; }
    }
}

namespace DevExpress.XtraLayout
{
    using DevExpress.XtraLayout.Utils;
    using Padding = DevExpress.XtraLayout.Utils.Padding;

    public enum SizeConstraintsType { Default, Custom, SupportHorzAlignment }
    public enum TextAlignModeItem { UseParentOptions, AutoSize, CustomSize, AutoSizeInGroups }

    /// <summary>A cell of the layout: Location and Size in the root group's coordinates.</summary>
    public class BaseLayoutItem : Component, ISupportInitialize
    {
        internal LayoutControl Owner;
        Point location; Size size; LayoutVisibility visibility;
        public string Name { get; set; } = "";
        public string Text { get; set; } = "";
        public string CustomizationFormText { get; set; } = "";
        public bool ShowInCustomizationForm { get; set; } = true;
        public bool TextVisible { get; set; } = true;
        public Size TextSize { get; set; }
        public TextAlignModeItem TextAlignMode { get; set; }
        public Padding Spacing { get; set; }
        public Padding Padding { get; set; } = new Padding(2, 2, 2, 2);
        public Point Location { get => location; set { location = value; Owner?.Relayout(); } }
        public Size Size { get => size; set { size = value; Owner?.Relayout(); } }
        public LayoutVisibility Visibility { get => visibility; set { visibility = value; Owner?.Relayout(); } }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() => Owner?.Relayout();
    }

    public class EmptySpaceItem : BaseLayoutItem { }

    public class LayoutControlItem : BaseLayoutItem
    {
        Size maxSize, minSize;
        public Control Control { get; set; }
        public ContentAlignment ControlAlignment { get; set; } = ContentAlignment.TopLeft;
        public int TextToControlDistance { get; set; }
        public SizeConstraintsType SizeConstraintsType { get; set; }
        public Size MaxSize { get => maxSize; set { maxSize = value; Owner?.Relayout(); } }
        /// <summary>
        /// MinSize is stored and triggers a relayout, but it never limits a control here, while
        /// DevExpress keeps an item with Custom size constraints at least this large.
        /// </summary>
        public Size MinSize { get => minSize; set { minSize = value; Owner?.Relayout(); } }
        internal Rectangle TextBounds { get; set; }
    }

    public class LayoutItemCollection : List<BaseLayoutItem> { }

    public class LayoutControlGroup : BaseLayoutItem
    {
        public LayoutControlGroup() { Padding = new Padding(0, 0, 0, 0); }
        public LayoutItemCollection Items { get; } = new LayoutItemCollection();
        public DefaultBoolean EnableIndentsWithoutBorders { get; set; } = DefaultBoolean.Default;
        public bool GroupBordersVisible { get; set; } = true;
    }

    /// <summary>Places the controls of the root group's items. When the control is sized other than
    /// designed, positions and sizes stretch in proportion (an item's MaxSize still caps its
    /// control); item captions are painted left of their controls.</summary>
    public class LayoutControl : Panel, ISupportInitialize
    {
        LayoutControlGroup root; bool busy, initializing;
        public LayoutControl() { Font = DXDefaults.Font; SetStyle(ControlStyles.ResizeRedraw, true); }
        public LayoutControlGroup Root { get => root; set { root = value; Relayout(); } }

        internal void Relayout()
        {
            if (root == null || busy || initializing) return;
            busy = true;
            try
            {
                foreach (var i in root.Items) i.Owner = this;
                int indent = root.GroupBordersVisible || root.EnableIndentsWithoutBorders == DefaultBoolean.True ? 10 : 0;
                var area = Rectangle.Inflate(ClientRectangle, -indent, -indent);
                float dw = Math.Max(1, root.Size.Width - 2 * indent), dh = Math.Max(1, root.Size.Height - 2 * indent);
                float fx = area.Width / dw, fy = area.Height / dh;
                if (fx <= 0 || fy <= 0) return;
                foreach (var item in root.Items)
                {
                    // Nested LayoutControlGroup items are skipped, so their controls are never
                    // placed, unlike DevExpress, which lays out nested groups and the items inside
                    // them.
                    if (!(item is LayoutControlItem it) || it.Control == null) continue;
                    bool show = it.Visibility == LayoutVisibility.Always || it.Visibility == LayoutVisibility.OnlyInRuntime;
                    it.Control.Visible = show;
                    if (!show) continue;
                    var r = Rectangle.FromLTRB(area.X + (int)(it.Location.X * fx), area.Y + (int)(it.Location.Y * fy),
                        area.X + (int)((it.Location.X + it.Size.Width) * fx), area.Y + (int)((it.Location.Y + it.Size.Height) * fy));
                    r = Rectangle.FromLTRB(r.Left + it.Spacing.Left + it.Padding.Left, r.Top + it.Spacing.Top + it.Padding.Top,
                        r.Right - it.Spacing.Right - it.Padding.Right, r.Bottom - it.Spacing.Bottom - it.Padding.Bottom);
                    it.TextBounds = Rectangle.Empty;
                    if (it.TextVisible && it.Text.Length > 0)
                    {
                        // Each caption is measured on its own here, so captions of neighbouring
                        // items do not share one width. In DevExpress, text alignment options such
                        // as UseParentOptions or AutoSizeInGroups can give captions a common width
                        // so their controls line up.
                        int tw = it.TextAlignMode == TextAlignModeItem.CustomSize && it.TextSize.Width > 0 ? it.TextSize.Width : TextRenderer.MeasureText(it.Text, Font).Width;
                        it.TextBounds = new Rectangle(r.X, r.Y, tw, r.Height);
                        r = Rectangle.FromLTRB(r.X + tw + it.TextToControlDistance, r.Y, r.Right, r.Bottom);
                    }
                    var size = r.Size;
                    if (it.SizeConstraintsType == SizeConstraintsType.Custom && it.MaxSize.Width > 0) size.Width = Math.Min(size.Width, it.MaxSize.Width);
                    if (it.SizeConstraintsType == SizeConstraintsType.Custom && it.MaxSize.Height > 0) size.Height = Math.Min(size.Height, it.MaxSize.Height);
                    int x = r.X, y = r.Y;
                    int col = (int)Math.Log((int)it.ControlAlignment, 2) % 4, row = (int)Math.Log((int)it.ControlAlignment, 2) / 4;
                    x += col * (r.Width - size.Width) / 2; y += row * (r.Height - size.Height) / 2;
                    it.Control.Bounds = new Rectangle(x, y, Math.Max(0, size.Width), Math.Max(0, size.Height));
                }
                Invalidate();
            }
            finally { busy = false; }
        }

        protected override void OnLayout(LayoutEventArgs e) { base.OnLayout(e); Relayout(); }
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (root == null) return;
            foreach (var item in root.Items)
                if (item is LayoutControlItem it && !it.TextBounds.IsEmpty && it.Control != null && it.Control.Visible)
                    TextRenderer.DrawText(e.Graphics, it.Text, Font, it.TextBounds, ForeColor, TextFormatFlags.VerticalCenter | TextFormatFlags.Left);
        }
        void ISupportInitialize.BeginInit() => initializing = true;
        void ISupportInitialize.EndInit() { initializing = false; Relayout(); }
    }
}
