// Stands in for DevExpress.XtraEditors.Repository (the editors' Properties objects),
// DevExpress.XtraEditors.Controls (editor buttons, item collections, event args, enums) and
// DevExpress.XtraEditors.Mask.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Mask;

namespace DevExpress.XtraEditors
{
    /// <summary>
    /// RepositoryItem and its subclasses hold editor settings and signal each change through
    /// OnChanged, which raises PropertiesChanged. Property setters and the Changed events of the
    /// appearance objects, button collections and item collections all call it, except between
    /// BeginInit and EndInit, after which EndInit raises it once. MaskProperties supplies Accepts
    /// and Format so an editor can check and display typed text. The lookup item reads rows from a
    /// DataTable, a DataSet's first table, an IListSource or an IList.
    /// </summary>
    public enum ImageLocation { Default, TopLeft, TopCenter, TopRight, MiddleLeft, MiddleCenter, MiddleRight, BottomLeft, BottomCenter, BottomRight }
    public enum LabelAutoSizeMode { Default, None, Horizontal, Vertical }
    public enum LabelLineOrientation { Default, Horizontal, Vertical }
    public enum LineLocation { Default, Top, Bottom, Left, Right, Center }
}

namespace DevExpress.XtraEditors.Mask
{
    public enum MaskType { None, DateTime, DateTimeAdvancingCaret, Numeric, RegEx, Regular, Simple, Custom }

    public class MaskProperties
    {
        public string EditMask { get; set; } = "";
        public MaskType MaskType { get; set; }

        /// <summary>True when an editor may hold this text under the mask.</summary>
        public bool Accepts(string text)
        {
            if (string.IsNullOrEmpty(text) || string.IsNullOrEmpty(EditMask)) return true;
            switch (MaskType)
            {
                case MaskType.RegEx:
                    return System.Text.RegularExpressions.Regex.IsMatch(text, "^(?:" + EditMask + ")$");
                case MaskType.Numeric:
                    bool decimals = EditMask.Length > 1 && EditMask.Substring(1) != "0" && char.ToLower(EditMask[0]) != 'd';
                    string numberChars = "0123456789" + (decimals ? "." : "") + ",";
                    for (int i = 0; i < text.Length; i++)
                        if (numberChars.IndexOf(text[i]) < 0 && !(i == 0 && text[i] == '-')) return false;
                    return !decimals || text.IndexOf('.') == text.LastIndexOf('.');
                case MaskType.DateTime:
                    foreach (char c in text) if (!char.IsDigit(c) && "/-.: ".IndexOf(c) < 0) return false;
                    return true;
            }
            // Only the RegEx, Numeric and DateTime masks are checked here, and DateTime checks
            // only the characters used. Simple, Regular, Custom and DateTimeAdvancingCaret masks
            // accept any text in this stub, unlike DevExpress, which enforces them as the user
            // types.
            return true;
        }

        /// <summary>The text a numeric mask shows for a typed number (n2 gives 1,234.50).</summary>
        public string Format(string text)
        {
            if (MaskType != MaskType.Numeric || string.IsNullOrEmpty(text)) return text;
            if (!decimal.TryParse(text, out var d)) return text;
            // "d" (whole digits) is a format of whole numbers only: the number is taken as one.
            return EditMask.StartsWith("d", StringComparison.OrdinalIgnoreCase) ? ((long)decimal.Truncate(d)).ToString(EditMask) : d.ToString(EditMask);
        }
    }
}

namespace DevExpress.XtraEditors.Controls
{
    public enum BorderStyles { Default, NoBorder, Simple, Flat, HotFlat, UltraFlat, Style3D, Office2003 }
    public enum ButtonPredefines { Glyph, Close, Right, Left, Up, Down, Ellipsis, Plus, Minus, Redo, Undo, Combo, SpinUp, SpinDown, SpinRight, SpinLeft, OK, Delete, DropDown }
    public enum CheckStyles { Standard, Radio, Style1, Style2, Style3, Style4, Style5, Style6, Style7, Style8, Style9, Style10, Style11, Style12, Style13, Style14, Style15, Style16, UserDefined }
    public enum ExceptionMode { Default, DisplayError, Ignore, NoAction, ThrowException }
    public enum ProgressViewStyle { Broken, Solid }
    public enum StyleIndeterminate { Checked, Unchecked, Grayed, Inactive }
    public enum TextEditStyles { Standard, DisableTextEditor, HideTextEditor }

    public class EditorButton
    {
        bool visible = true;
        public EditorButton() : this(ButtonPredefines.Ellipsis) { }
        public EditorButton(ButtonPredefines kind) { Kind = kind; }
        /// <summary>
        /// This constructor keeps only kind, enabled, visible and shortcut. Caption, width, isLeft,
        /// image location, image, appearance, tool tip, tag and super tip are dropped in this stub,
        /// unlike DevExpress, which stores them on the button.
        /// </summary>
        public EditorButton(ButtonPredefines kind, string caption, int width, bool enabled, bool visible, bool isLeft,
            ImageLocation imageLocation, Image image, KeyShortcut shortcut, SerializableAppearanceObject appearance,
            string toolTip, object tag, SuperToolTip superTip, bool enableImageTransparency)
        {
            Kind = kind; Enabled = enabled; this.visible = visible; Shortcut = shortcut;
        }
        public ButtonPredefines Kind { get; }
        public bool Enabled { get; } = true;
        public KeyShortcut Shortcut { get; }
        public bool Visible { get => visible; set { visible = value; Changed?.Invoke(this, EventArgs.Empty); } }
        internal event EventHandler Changed;
    }

    public class EditorButtonCollection : CollectionBase
    {
        internal event EventHandler Changed;
        public EditorButton this[int index] => (EditorButton)List[index];
        public void Add(EditorButton b) { List.Add(b); b.Changed += (s, e) => Changed?.Invoke(this, e); Changed?.Invoke(this, EventArgs.Empty); }
        public void AddRange(EditorButton[] buttons) { foreach (var b in buttons) Add(b); }
        internal bool AnyVisible { get { foreach (EditorButton b in List) if (b.Visible) return true; return false; } }
    }

    public class ComboBoxItemCollection : CollectionBase
    {
        internal event EventHandler Changed;
        public object this[int index] { get => List[index]; set { List[index] = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public int Add(object item) { int i = List.Add(item); Changed?.Invoke(this, EventArgs.Empty); return i; }
        public void AddRange(object[] items) { foreach (var o in items) List.Add(o); Changed?.Invoke(this, EventArgs.Empty); }
        public int IndexOf(object item) => List.IndexOf(item);
        protected override void OnClearComplete() => Changed?.Invoke(this, EventArgs.Empty);
        protected override void OnRemoveComplete(int index, object value) => Changed?.Invoke(this, EventArgs.Empty);
    }

    public class RadioGroupItem
    {
        public RadioGroupItem() { }
        public RadioGroupItem(object value, string description) { Value = value; Description = description; }
        public object Value { get; set; }
        public string Description { get; set; } = "";
    }

    public class RadioGroupItemCollection : CollectionBase
    {
        internal event EventHandler Changed;
        public RadioGroupItem this[int index] => (RadioGroupItem)List[index];
        public void Add(RadioGroupItem item) { List.Add(item); Changed?.Invoke(this, EventArgs.Empty); }
        public void AddRange(RadioGroupItem[] items) { foreach (var i in items) List.Add(i); Changed?.Invoke(this, EventArgs.Empty); }
    }

    public class BaseContainerValidateEditorEventArgs : EventArgs
    {
        public BaseContainerValidateEditorEventArgs(object value) { Value = value; }
        public object Value { get; set; }
        public bool Valid { get; set; } = true;
        string error;
        public string ErrorText { get => error; set { error = value; if (!string.IsNullOrEmpty(value)) Valid = false; } }
    }

    public class InvalidValueExceptionEventArgs : EventArgs
    {
        public InvalidValueExceptionEventArgs(string errorText, object value) { ErrorText = errorText; Value = value; }
        public string ErrorText { get; set; }
        public object Value { get; }
        public ExceptionMode ExceptionMode { get; set; } = ExceptionMode.DisplayError;
    }
}

namespace DevExpress.XtraEditors.Repository
{
    /// <summary>An editor's settings. The owning editor listens to PropertiesChanged and applies them.</summary>
    public class RepositoryItem : Component, ISupportInitialize
    {
        public RepositoryItem()
        {
            foreach (var a in new[] { Appearance, AppearanceDisabled, AppearanceFocused, AppearanceReadOnly }) a.Change += (s, e) => OnChanged();
        }
        internal event EventHandler PropertiesChanged;
        protected internal void OnChanged() { if (!initializing) PropertiesChanged?.Invoke(this, EventArgs.Empty); }
        bool initializing, readOnly, autoHeight = true;
        public string Name { get; set; } = "";
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceFocused { get; } = new AppearanceObject();
        public AppearanceObject AppearanceReadOnly { get; } = new AppearanceObject();
        public bool AutoHeight { get => autoHeight; set { autoHeight = value; OnChanged(); } }
        public bool ReadOnly { get => readOnly; set { readOnly = value; OnChanged(); } }
        /// <summary>True between BeginInit and EndInit: editors raise no events while loading.</summary>
        public bool IsLoading => initializing;
        public void BeginInit() => initializing = true;
        public void EndInit() { initializing = false; OnChanged(); }
    }

    public class RepositoryItemTextEdit : RepositoryItem
    {
        int maxLength;
        public MaskProperties Mask { get; } = new MaskProperties();
        public int MaxLength { get => maxLength; set { maxLength = value; OnChanged(); } }
        public bool ValidateOnEnterKey { get; set; }
    }

    public class RepositoryItemMemoEdit : RepositoryItemTextEdit { }

    public class RepositoryItemButtonEdit : RepositoryItemTextEdit
    {
        TextEditStyles style;
        public RepositoryItemButtonEdit() { Buttons.Changed += (s, e) => OnChanged(); }
        public EditorButtonCollection Buttons { get; } = new EditorButtonCollection();
        public TextEditStyles TextEditStyle { get => style; set { style = value; OnChanged(); } }
    }

    public class RepositoryItemComboBox : RepositoryItemButtonEdit
    {
        public RepositoryItemComboBox() { Items.Changed += (s, e) => OnChanged(); AppearanceDropDown.Change += (s, e) => OnChanged(); }
        public ComboBoxItemCollection Items { get; } = new ComboBoxItemCollection();
        public AppearanceObject AppearanceDropDown { get; } = new AppearanceObject();
    }

    public class RepositoryItemTimeEdit : RepositoryItemButtonEdit { }

    public class RepositoryItemDateEdit : RepositoryItemButtonEdit
    {
        public RepositoryItemTimeEdit VistaTimeProperties { get; } = new RepositoryItemTimeEdit();
    }

    public class RepositoryItemLookUpEdit : RepositoryItemButtonEdit
    {
        object dataSource; string displayMember = "", valueMember = "", nullText = "";
        public object DataSource { get => dataSource; set { dataSource = value; OnChanged(); } }
        public string DisplayMember { get => displayMember; set { displayMember = value; OnChanged(); } }
        public string ValueMember { get => valueMember; set { valueMember = value; OnChanged(); } }
        public string NullText { get => nullText; set { nullText = value; OnChanged(); } }

        internal IList Rows
        {
            get
            {
                if (dataSource is DataTable t) return t.DefaultView;
                if (dataSource is DataSet ds && ds.Tables.Count > 0) return ds.Tables[0].DefaultView;
                if (dataSource is IListSource ls) return ls.GetList();
                return dataSource as IList;
            }
        }
        internal static object Field(object row, string member)
        {
            if (row == null) return null;
            if (string.IsNullOrEmpty(member)) return row;
            if (row is DataRowView drv) return drv.Row.Table.Columns.Contains(member) ? drv[member] : null;
            var p = TypeDescriptor.GetProperties(row)[member];
            return p?.GetValue(row);
        }

        /// <summary>Index of the first data source row whose field equals the value, or -1.</summary>
        public int GetDataSourceRowIndex(string fieldName, object value)
        {
            var rows = Rows;
            if (rows == null) return -1;
            for (int i = 0; i < rows.Count; i++)
                if (Equals(Convert.ToString(Field(rows[i], fieldName)), Convert.ToString(value))) return i;
            return -1;
        }
    }

    public class RepositoryItemCheckEdit : RepositoryItem
    {
        string caption = "Check";
        public string Caption { get => caption; set { caption = value; OnChanged(); } }
        public CheckStyles CheckStyle { get; set; }
        public object DisplayValueChecked { get; set; }
        public object DisplayValueUnchecked { get; set; }
        public StyleIndeterminate NullStyle { get; set; }
        public string NullText { get; set; }
        public Image PictureChecked { get; set; }
        public Image PictureUnchecked { get; set; }
        public event EventHandler CheckedChanged;
        public event EventHandler Click;
        internal void RaiseCheckedChanged(object editor) => CheckedChanged?.Invoke(editor, EventArgs.Empty);
        internal void RaiseClick(object editor) => Click?.Invoke(editor, EventArgs.Empty);
    }

    public class RepositoryItemRadioGroup : RepositoryItem
    {
        int columns; BorderStyles border;
        public RepositoryItemRadioGroup() { Items.Changed += (s, e) => OnChanged(); }
        public RadioGroupItemCollection Items { get; } = new RadioGroupItemCollection();
        public int Columns { get => columns; set { columns = value; OnChanged(); } }
        public BorderStyles BorderStyle { get => border; set { border = value; OnChanged(); } }
    }

    public class RepositoryItemPictureEdit : RepositoryItem { }

    public class RepositoryItemProgressBar : RepositoryItem
    {
        int min, max = 100, step = 10;
        public int Minimum { get => min; set { min = value; OnChanged(); } }
        public int Maximum { get => max; set { max = value; OnChanged(); } }
        public int Step { get => step; set { step = value; OnChanged(); } }
    }

    public class RepositoryItemMarqueeProgressBar : RepositoryItem
    {
        int speed = 100; bool showTitle;
        public DevExpress.Utils.Drawing.ProgressAnimationMode ProgressAnimationMode { get; set; }
        public ProgressViewStyle ProgressViewStyle { get; set; }
        public bool ShowTitle { get => showTitle; set { showTitle = value; OnChanged(); } }
        public int MarqueeAnimationSpeed { get => speed; set { speed = value; OnChanged(); } }
    }
}
