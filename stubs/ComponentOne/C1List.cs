// Stands in for ComponentOne's C1.Win.C1List (a commercial multi-column combo box): the C1Combo
// members the code uses, over the WinForms ComboBox. Items are added as rows whose columns are
// split by AddItemSeparator; the edit part shows column 0, the drop-down list every column.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace C1.Win.C1List
{
    public enum DataModeEnum { Normal, AddItem }
    public enum ComboStyleEnum { DropdownCombo, SimpleCombo, DropdownList }
    public enum AlignHorzEnum { General, Near, Center, Far, Left = Near }
    public enum DropdownPositionEnum { Default, LeftDown, RightDown, LeftUp, LeftCorner, AlignToLeft }

    public class Style
    {
        public AlignHorzEnum HorizontalAlignment { get; set; }
    }

    public class C1DisplayColumn
    {
        public int Width { get; set; }
        public Style HeadingStyle { get; } = new Style();
        public Style Style { get; } = new Style();
    }

    public class Split
    {
        private readonly C1Combo _combo;
        internal Split(C1Combo combo) { _combo = combo; }
        public int Height { get; set; }
        public IList<C1DisplayColumn> DisplayColumns
        {
            get { _combo.EnsureColumns(_combo.ColumnCount); return _combo.DisplayColumnList; }
        }
    }

    public class C1DataColumn
    {
        public string Caption { get; set; } = "";
    }

    public class C1Combo : ComboBox, ISupportInitialize
    {
        private class Row
        {
            public string[] Cells;
            public override string ToString() { return Cells.Length > 0 ? Cells[0] : ""; }
        }

        internal readonly List<C1DisplayColumn> DisplayColumnList = new List<C1DisplayColumn>();
        private readonly List<C1DataColumn> _columns = new List<C1DataColumn>();
        private readonly List<Split> _splits = new List<Split>();
        private int _lastIndex = -1;
        private bool _reverting;

        public C1Combo()
        {
            _splits.Add(new Split(this));
            DropDownStyle = ComboBoxStyle.DropDownList;
            DrawMode = DrawMode.OwnerDrawFixed;
        }

        public void BeginInit() { }
        public void EndInit() { }

        public event CancelEventHandler SelChange;
        public event CancelEventHandler BeforeOpen;

        public char AddItemSeparator { get; set; } = ';';
        public DataModeEnum DataMode { get; set; }
        public string PropBag { get; set; }
        public List<Image> Images { get; } = new List<Image>();
        public bool ColumnHeaders { get; set; }
        public bool AllowColMove { get; set; }
        public bool AllowSort { get; set; }
        public bool AlternatingRows { get; set; }
        public bool ExtendRightColumn { get; set; }
        public bool KeepForeColor { get; set; }
        public bool ReadOnly { get; set; }
        public string Caption { get; set; }
        public int CaptionHeight { get; set; }
        public int ColumnCaptionHeight { get; set; }
        public int ColumnFooterHeight { get; set; }
        public int ContentHeight { get; set; }
        public int EditorHeight { get; set; }
        public int DefColWidth { get; set; }
        public int ColumnWidth { get; set; }
        public long MatchEntryTimeout { get; set; }
        public CharacterCasing CharacterCasing { get; set; }
        public Color DeadAreaBackColor { get; set; }
        public Color RowSubDividerColor { get; set; }
        public DropdownPositionEnum DropdownPosition { get; set; }

        public new short MaxDropDownItems
        {
            get { return (short)base.MaxDropDownItems; }
            set { base.MaxDropDownItems = Math.Max((short)1, value); }
        }

        public ComboStyleEnum ComboStyle
        {
            get { return DropDownStyle == ComboBoxStyle.DropDownList ? ComboStyleEnum.DropdownList : DropDownStyle == ComboBoxStyle.Simple ? ComboStyleEnum.SimpleCombo : ComboStyleEnum.DropdownCombo; }
            set { DropDownStyle = value == ComboStyleEnum.DropdownList ? ComboBoxStyle.DropDownList : value == ComboStyleEnum.SimpleCombo ? ComboBoxStyle.Simple : ComboBoxStyle.DropDown; }
        }

        public Color EditorBackColor { get { return BackColor; } set { BackColor = value; } }
        public Color EditorForeColor { get { return ForeColor; } set { ForeColor = value; } }
        public Font EditorFont { get { return Font; } set { Font = value; } }
        public Cursor MouseCursor { get { return Cursor; } set { Cursor = value; } }

        public IList<Split> Splits { get { return _splits; } }

        public IList<C1DataColumn> Columns
        {
            get { EnsureColumns(ColumnCount); return _columns; }
        }

        internal int ColumnCount
        {
            get
            {
                int n = 1;
                foreach (object o in Items) { n = Math.Max(n, ((Row)o).Cells.Length); }
                return n;
            }
        }

        internal void EnsureColumns(int n)
        {
            while (_columns.Count < n) { _columns.Add(new C1DataColumn()); }
            while (DisplayColumnList.Count < n) { DisplayColumnList.Add(new C1DisplayColumn { Width = DefColWidth }); }
        }

        public int ListCount { get { return Items.Count; } }

        /// <summary>Column 0 of the selected row; setting "" clears the selection. Text that is
        /// no row's column 0 (a number whose list is built when the list opens) is kept and
        /// shown with no row selected, raising no SelChange.</summary>
        public override string Text
        {
            get { return SelectedIndex < 0 ? _freeText : base.Text; }
            set
            {
                _freeText = "";
                if (string.IsNullOrEmpty(value)) { SelectedIndex = -1; return; }
                int intIndex = FindStringExact(value);
                if (intIndex >= 0) { SelectedIndex = intIndex; return; }
                _reverting = true;
                SelectedIndex = -1;
                _reverting = false;
                _lastIndex = -1;
                _freeText = value;
                Invalidate();
            }
        }
        private string _freeText = "";

        /// <summary>The row index and column-0 text a SelChange handler is asked about.</summary>
        public int WillChangeToIndex { get; private set; } = -1;
        public string WillChangeToText { get; private set; } = "";

        /// <summary>Column 0 of the row selected before the change a SelChange handler is asked about.</summary>
        public new string SelectedText
        {
            get { return _lastIndex < 0 || _lastIndex >= Items.Count ? "" : Items[_lastIndex].ToString(); }
        }

        public void AddItem(string strRow)
        {
            Items.Add(new Row { Cells = strRow.Split(AddItemSeparator) });
        }

        public void InsertItem(string strRow, int intIndex)
        {
            Items.Insert(intIndex, new Row { Cells = strRow.Split(AddItemSeparator) });
        }

        public void RemoveItem(int intIndex)
        {
            Items.RemoveAt(intIndex);
        }

        public void ClearItems()
        {
            Items.Clear();
            _lastIndex = -1;
        }

        public object GetItemText(int intRow, int intColumn)
        {
            string[] cells = ((Row)Items[intRow]).Cells;
            return intColumn < cells.Length ? cells[intColumn] : "";
        }

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            if (_reverting)
            {
                return;
            }
            WillChangeToIndex = SelectedIndex;
            int intPick = SelectedIndex;
            WillChangeToText = SelectedIndex < 0 ? "" : Items[SelectedIndex].ToString();
            CancelEventArgs args = new CancelEventArgs();
            SelChange?.Invoke(this, args);
            if (args.Cancel)
            {
                _reverting = true;
                SelectedIndex = _lastIndex < Items.Count ? _lastIndex : -1;
                _reverting = false;
                return;
            }
            // SelChange comes before the pick takes effect: a handler clearing the text does not undo it
            if (SelectedIndex != intPick && intPick < Items.Count)
            {
                _reverting = true;
                SelectedIndex = intPick;
                _reverting = false;
            }
            _lastIndex = SelectedIndex;
            if (SelectedIndex >= 0) _freeText = "";
            base.OnSelectedIndexChanged(e);
        }

        protected override void OnDropDown(EventArgs e)
        {
            if (_reopening)
            {
                _reopening = false;
                base.OnDropDown(e);
                return;
            }
            int intCount = Items.Count;
            CancelEventArgs args = new CancelEventArgs();
            BeforeOpen?.Invoke(this, args);
            base.OnDropDown(e);
            if (args.Cancel)
            {
                DroppedDown = false;
            }
            else if (Items.Count != intCount && IsHandleCreated)
            {
                // the list BeforeOpen built shows when the list opens again
                _reopening = true;
                BeginInvoke((MethodInvoker)delegate { DroppedDown = false; DroppedDown = true; });
            }
        }
        private bool _reopening;

        protected override void OnDrawItem(DrawItemEventArgs e)
        {
            e.DrawBackground();
            if (e.Index < 0 && _freeText != "")
            {
                TextRenderer.DrawText(e.Graphics, _freeText, Font, e.Bounds, ForeColor, TextFormatFlags.Left | TextFormatFlags.VerticalCenter);
            }
            else if (e.Index >= 0)
            {
                string strText = (e.State & DrawItemState.ComboBoxEdit) != 0 ? Items[e.Index].ToString()
                    : string.Join("  ", ((Row)Items[e.Index]).Cells);
                TextRenderer.DrawText(e.Graphics, strText, Font, e.Bounds, ForeColor, TextFormatFlags.Left | TextFormatFlags.VerticalCenter);
            }
            e.DrawFocusRectangle();
        }
    }
}
