// Stands in for DevExpress.Utils (appearance objects, alignments, PointFloat, KeyShortcut, tool
// tips, format info) and DevExpress.LookAndFeel (skins: taken, no effect).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.Utils
{
    /// <summary>
    /// Imitates the DevExpress appearance, tool tip, format and skin classes. Settings count only
    /// where the stub controls read them, so some, such as the tool tip controller, take no effect
    /// here as they would in DevExpress.
    /// </summary>
    public enum DefaultBoolean { True, False, Default }
    public enum HorzAlignment { Default, Near, Center, Far }
    public enum VertAlignment { Default, Top, Center, Bottom }
    public enum WordWrap { Default, Wrap, NoWrap }
    public enum FormatType { None, Numeric, DateTime, Custom }

    public class AppearanceOptions
    {
        public bool UseFont { get; set; }
        public bool UseForeColor { get; set; }
        public bool UseBackColor { get; set; }
        public bool UseTextOptions { get; set; }
    }

    public class TextOptions
    {
        readonly AppearanceObject owner;
        HorzAlignment h; VertAlignment v; WordWrap w;
        internal TextOptions(AppearanceObject owner) { this.owner = owner; }
        public HorzAlignment HAlignment { get => h; set { h = value; owner.Changed(); } }
        public VertAlignment VAlignment { get => v; set { v = value; owner.Changed(); } }
        public WordWrap WordWrap { get => w; set { w = value; owner.Changed(); } }
    }

    /// <summary>Font, colours and text options of a part of a control; a setter marks its Use option,
    /// and the owner applies the object whenever it changes.</summary>
    public class AppearanceObject
    {
        Font font; Color fore = Color.Empty, back = Color.Empty;
        public AppearanceObject() { Options = new AppearanceOptions(); TextOptions = new TextOptions(this); }
        public event EventHandler Change;
        internal void Changed() => Change?.Invoke(this, EventArgs.Empty);
        public AppearanceOptions Options { get; }
        public TextOptions TextOptions { get; }
        public Font Font { get => font; set { font = value; Options.UseFont = value != null; Changed(); } }
        public Color ForeColor { get => fore; set { fore = value; Options.UseForeColor = !value.IsEmpty; Changed(); } }
        public Color BackColor { get => back; set { back = value; Options.UseBackColor = !value.IsEmpty; Changed(); } }

        /// <summary>Applies the set parts to a WinForms control.</summary>
        internal void ApplyTo(Control c, bool colours = true)
        {
            if (font != null) c.Font = font;
            if (!colours) return;
            if (!fore.IsEmpty) c.ForeColor = fore;
            if (!back.IsEmpty) try { c.BackColor = back; } catch (ArgumentException) { }
        }

        internal ContentAlignment Alignment(ContentAlignment dflt)
        {
            int col = TextOptions.HAlignment == HorzAlignment.Center ? 1 : TextOptions.HAlignment == HorzAlignment.Far ? 2
                : TextOptions.HAlignment == HorzAlignment.Near ? 0 : Col(dflt);
            int row = TextOptions.VAlignment == VertAlignment.Center ? 1 : TextOptions.VAlignment == VertAlignment.Bottom ? 2
                : TextOptions.VAlignment == VertAlignment.Top ? 0 : Row(dflt);
            return (ContentAlignment)(1 << (row * 4 + col));
        }
        static int Col(ContentAlignment a) => (int)Math.Log((int)a, 2) % 4;
        static int Row(ContentAlignment a) => (int)Math.Log((int)a, 2) / 4;

        internal HorizontalAlignment HAlign(HorizontalAlignment dflt) =>
            TextOptions.HAlignment == HorzAlignment.Center ? HorizontalAlignment.Center
            : TextOptions.HAlignment == HorzAlignment.Far ? HorizontalAlignment.Right
            : TextOptions.HAlignment == HorzAlignment.Near ? HorizontalAlignment.Left : dflt;

        /// <summary>Lays this appearance's set parts over another (row styles combine this way).</summary>
        public void Combine(AppearanceObject other)
        {
            if (other == null || other == this) return;
            if (font == null && other.font != null) Font = other.font;
            if (fore.IsEmpty && !other.fore.IsEmpty) ForeColor = other.fore;
            if (back.IsEmpty && !other.back.IsEmpty) BackColor = other.back;
        }
    }

    public class SerializableAppearanceObject : AppearanceObject { }

    /// <summary>Ten named appearances used by a view (header panel, rows, focused row, …).</summary>
    public class AppearanceSet
    {
        readonly Dictionary<string, AppearanceObject> parts = new Dictionary<string, AppearanceObject>();
        public event EventHandler Change;
        protected AppearanceObject Get(string name)
        {
            if (!parts.TryGetValue(name, out var a)) { a = new AppearanceObject(); a.Change += (s, e) => Change?.Invoke(this, e); parts[name] = a; }
            return a;
        }
    }

    public struct PointFloat
    {
        public PointFloat(float x, float y) { X = x; Y = y; }
        public float X { get; set; }
        public float Y { get; set; }
    }

    public class KeyShortcut
    {
        public KeyShortcut(Keys key) { Key = key; }
        public Keys Key { get; }
        public bool IsExist => Key != Keys.None;
    }

    public class ToolTipItemCollection : List<string>
    {
        public new void Add(string text) => base.Add(text);
    }

    /// <summary>A tool tip of text lines; shown as the item's tool tip text.</summary>
    public class SuperToolTip
    {
        public ToolTipItemCollection Items { get; } = new ToolTipItemCollection();
        public override string ToString() => string.Join(Environment.NewLine, Items);
    }

    public class ToolTipController : Component
    {
        /// <summary>
        /// This controller has no properties and shows nothing, unlike DevExpress, where a
        /// ToolTipController sets how and when the tool tips of its bound controls appear.
        /// </summary>
        public ToolTipController() { }
        public ToolTipController(IContainer container) { container?.Add(this); }
    }

    public class FormatInfo
    {
        FormatType type; string format = "";
        internal event EventHandler Changed;
        public FormatType FormatType { get => type; set { type = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public string FormatString { get => format; set { format = value ?? ""; Changed?.Invoke(this, EventArgs.Empty); } }
        public string Format(object value)
        {
            if (value == null || value == DBNull.Value) return "";
            if (FormatType == FormatType.None || string.IsNullOrEmpty(FormatString)) return Convert.ToString(value);
            try
            {
                if (FormatType == FormatType.Numeric && !(value is IFormattable)) value = Convert.ToDecimal(value);
                if (FormatType == FormatType.DateTime && !(value is DateTime)) value = Convert.ToDateTime(value);
                return value is IFormattable f ? f.ToString(FormatString, null) : Convert.ToString(value);
            }
            catch (FormatException) { return Convert.ToString(value); }
            catch (InvalidCastException) { return Convert.ToString(value); }
        }
    }

    static class DXDefaults
    {
        /// <summary>The suite's own default font: its controls do not take their parent's font.</summary>
        public static readonly Font Font = new Font("Tahoma", 8.25f);
    }
}

namespace DevExpress.Utils.Drawing
{
    public enum ProgressAnimationMode { Default, Cycle, PingPong }
}

namespace DevExpress.LookAndFeel
{
    /// <summary>Skin settings: taken and kept, drawing stays the platform's own.</summary>
    public class UserLookAndFeel
    {
        public string SkinName { get; set; } = "";
        public bool UseDefaultLookAndFeel { get; set; } = true;
    }
}
