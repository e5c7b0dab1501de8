// Stands in for DevExpress.XtraGrid: a GridControl showing its views through DataGridViews. Row
// handles are positions in the bound DataView; a master row's detail views show under the grid.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid
{
    public class GridLevelNode
    {
        public string RelationName { get; set; } = "";
        public List<GridLevelNode> Nodes { get; } = new List<GridLevelNode>();
    }

    public class ViewRepositoryCollection : List<BaseView> { }
    public class RepositoryItemCollection : List<RepositoryItem> { }

    public class GridControl : UserControl, ISupportInitialize
    {
        public const int InvalidRowHandle = int.MinValue;
        object dataSource; BaseView mainView;
        readonly Panel detailHost = new Panel { Dock = DockStyle.Bottom, Visible = false, Height = 150 };
        readonly Splitter splitter = new Splitter { Dock = DockStyle.Bottom, Visible = false };
        internal readonly Panel FilterRow = new Panel { Dock = DockStyle.Top, Height = 24, Visible = false };
        MouseEventArgs innerArgs; InnerGrid innerGrid;

        public GridControl()
        {
            Font = DXDefaults.Font;
            Controls.Add(FilterRow);
            Controls.Add(splitter);
            Controls.Add(detailHost);
        }
        /// <summary>
        /// Stored only and never read here, whereas DevExpress uses the menu manager for the popup
        /// menus of the grid's editors.
        /// </summary>
        public object MenuManager { get; set; }
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        public ViewRepositoryCollection ViewCollection { get; } = new ViewRepositoryCollection();
        /// <summary>
        /// Nothing here reads this tree. Expanding a master row builds a new GridView for each
        /// child relation, whereas DevExpress uses the views registered under the relation's level
        /// node.
        /// </summary>
        public GridLevelNode LevelTree { get; } = new GridLevelNode();
        public BaseView DefaultView => mainView;
        public bool IsFocused => ContainsFocus;

        public BaseView MainView
        {
            get => mainView;
            set
            {
                if (mainView is GridView old) Controls.Remove(old.Dgv);
                mainView = value;
                if (value is GridView v)
                {
                    v.GridControl = this;
                    v.Dgv.Dock = DockStyle.Fill;
                    Controls.Add(v.Dgv);
                    v.Dgv.BringToFront();
                    v.Bind(dataSource);
                }
            }
        }

        public object DataSource
        {
            get => dataSource;
            set { dataSource = value; (mainView as GridView)?.Bind(value); }
        }

        /// <summary>Shows the detail view of the focused master row under the grid, or hides the area.</summary>
        internal void ShowDetail(GridView detail)
        {
            detailHost.Controls.Clear();
            if (detail != null) { detail.Dgv.Dock = DockStyle.Fill; detailHost.Controls.Add(detail.Dgv); }
            detailHost.Visible = splitter.Visible = detail != null;
        }

        internal void RouteMouseDown(InnerGrid grid, MouseEventArgs e)
        {
            innerGrid = grid; innerArgs = e;
            var p = PointToClient(grid.PointToScreen(e.Location));
            try { OnMouseDown(new MouseEventArgs(e.Button, e.Clicks, p.X, p.Y, e.Delta)); }
            finally { innerGrid = null; }
        }
        /// <summary>A press on the grid reaches the grid's rows through here, so a derived control
        /// that overrides it replaces the usual click handling.</summary>
        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            innerGrid?.NativeMouseDown(innerArgs);
        }

        /// <summary>Writes the main view's visible columns and rows as a text table into a PDF file.</summary>
        public void ExportToPdf(string filePath)
        {
            // This writes an unformatted text table, each column cut or padded to its Width / 8
            // characters kept within 4 to 40, so a width of 75 gives 9 characters. DevExpress
            // instead exports the view through its printing system, keeping its appearance.
            var v = mainView as GridView;
            var lines = new List<string>();
            if (v != null)
            {
                var cols = v.VisibleColumns.ToList();
                var widths = cols.Select(c => Math.Max(4, Math.Min(40, c.Width / 8))).ToArray();
                lines.Add(string.Join(" ", cols.Select((c, i) => Cell(c.Caption.Length > 0 ? c.Caption : c.FieldName, widths[i]))));
                lines.Add(new string('-', widths.Sum() + widths.Length - 1));
                for (int r = 0; r < v.RowCount; r++)
                    lines.Add(string.Join(" ", cols.Select((c, i) => Cell(v.GetRowCellDisplayText(r, c), widths[i]))));
            }
            DevExpress.XtraPrinting.TextPdf.Write(filePath, new List<List<string>> { lines }, false);
        }
        static string Cell(string s, int w) { s = (s ?? "").Replace("\r", " ").Replace("\n", " "); return s.Length > w ? s.Substring(0, w) : s.PadRight(w); }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() => (mainView as GridView)?.ApplyOptions();
    }

    /// <summary>The DataGridView a view draws with; its mouse presses go through the GridControl.</summary>
    class InnerGrid : DataGridView
    {
        internal GridControl Owner;
        protected override void OnMouseDown(MouseEventArgs e)
        {
            if (Owner != null && Owner.MainView is GridView v && v.Dgv == this) Owner.RouteMouseDown(this, e);
            else base.OnMouseDown(e);
        }
        internal void NativeMouseDown(MouseEventArgs e) => base.OnMouseDown(e);

        // Enter stays on the focused row (it ends a cell edit) and reaches the KeyDown handlers.
        protected override bool ProcessDialogKey(Keys keyData)
        {
            if ((keyData & Keys.KeyCode) == Keys.Enter) { if (IsCurrentCellInEditMode) EndEdit(); return false; }
            return base.ProcessDialogKey(keyData);
        }
        protected override bool ProcessDataGridViewKey(KeyEventArgs e) => e.KeyCode == Keys.Enter ? false : base.ProcessDataGridViewKey(e);
        protected override bool IsInputKey(Keys keyData) => (keyData & Keys.KeyCode) == Keys.Enter || base.IsInputKey(keyData);
    }
}

namespace DevExpress.XtraGrid.Views.Base
{
    public abstract class BaseView : Component, ISupportInitialize
    {
        public string Name { get; set; } = "";
        public virtual GridControl GridControl { get; set; }
        void ISupportInitialize.BeginInit() => OnBeginInit();
        void ISupportInitialize.EndInit() => OnEndInit();
        protected virtual void OnBeginInit() { }
        protected virtual void OnEndInit() { }
    }

    /// <summary>The view's filter: the auto filter row's column conditions and one free condition.</summary>
    public class ViewFilter
    {
        readonly GridView view;
        internal readonly Dictionary<string, string> Columns = new Dictionary<string, string>();
        string nonColumn = "";
        internal ViewFilter(GridView view) { this.view = view; }
        /// <summary>
        /// The text goes into DataView.RowFilter unchanged, so it is read as a DataColumn
        /// expression. DevExpress reads a filter string in its own criteria language instead.
        /// </summary>
        public string NonColumnFilter { get => nonColumn; set { nonColumn = value ?? ""; view.ApplyFilter(); } }
        public void Clear() { Columns.Clear(); nonColumn = ""; view.ApplyFilter(); }
        internal string Expression
        {
            get
            {
                var parts = Columns.Where(kv => kv.Value.Length > 0)
                    .Select(kv => "Convert([" + kv.Key.Replace("]", "\\]") + "], 'System.String') LIKE '" + Escape(kv.Value) + "*'").ToList();
                if (nonColumn.Trim().Length > 0) parts.Add("(" + nonColumn + ")");
                return string.Join(" AND ", parts);
            }
        }
        static string Escape(string s)
        {
            var sb = new System.Text.StringBuilder();
            foreach (char c in s) { if (c == '*' || c == '%' || c == '[' || c == ']') sb.Append('[').Append(c).Append(']'); else if (c == '\'') sb.Append("''"); else sb.Append(c); }
            return sb.ToString();
        }
    }
}

namespace DevExpress.XtraGrid.Columns
{
    public class OptionsColumn
    {
        readonly Action changed; bool allowEdit = true, readOnly, showCaption = true;
        internal OptionsColumn(Action changed) { this.changed = changed; }
        public bool AllowEdit { get => allowEdit; set { allowEdit = value; changed(); } }
        public bool ReadOnly { get => readOnly; set { readOnly = value; changed(); } }
        public bool ShowCaption { get => showCaption; set { showCaption = value; changed(); } }
    }

    public class GridColumn
    {
        internal GridView View;
        string caption = "", fieldName = ""; bool visible; int visibleIndex = -1, width = 75, minWidth = 20, maxWidth; RepositoryItem edit;
        public GridColumn()
        {
            OptionsColumn = new OptionsColumn(Changed);
            AppearanceCell.Change += (s, e) => Changed();
            AppearanceHeader.Change += (s, e) => Changed();
            DisplayFormat.Changed += (s, e) => Changed();
        }
        void Changed() => View?.ColumnsChanged();
        public string Name { get; set; } = "";
        public AppearanceObject AppearanceCell { get; } = new AppearanceObject();
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public OptionsColumn OptionsColumn { get; }
        public string Caption { get => caption; set { caption = value ?? ""; Changed(); } }
        public string FieldName { get => fieldName; set { fieldName = value ?? ""; Changed(); } }
        public RepositoryItem ColumnEdit { get => edit; set { edit = value; Changed(); } }
        public int MaxWidth { get => maxWidth; set { maxWidth = value; Changed(); } }
        public int MinWidth { get => minWidth; set { minWidth = value; Changed(); } }
        public int Width { get => width; set { width = value; Changed(); } }
        public bool Visible
        {
            get => visible;
            set { if (visible == value) return; visible = value; if (value && visibleIndex < 0) visibleIndex = View?.Columns.Count(c => c.Visible) ?? 0; if (!value) visibleIndex = -1; Changed(); }
        }
        public int VisibleIndex
        {
            get => visibleIndex;
            set { visibleIndex = value; visible = value >= 0; Changed(); }
        }
        /// <summary>Sizes the column to its widest shown cell.</summary>
        public void BestFit()
        {
            var c = View?.DgvColumn(this);
            if (c == null) return;
            c.AutoSizeMode = DataGridViewAutoSizeColumnMode.None;
            View.Dgv.AutoResizeColumn(c.Index, DataGridViewAutoSizeColumnMode.AllCells);
            width = c.Width;
        }
    }

    public class GridColumnCollection : IEnumerable<GridColumn>
    {
        readonly GridView view; readonly List<GridColumn> list = new List<GridColumn>();
        internal GridColumnCollection(GridView view) { this.view = view; }
        public int Count => list.Count;
        public GridColumn this[int index] => list[index];
        public GridColumn this[string fieldName] => list.FirstOrDefault(c => string.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase));
        public void Add(GridColumn c) { c.View = view; list.Add(c); view.ColumnsChanged(); }
        public void AddRange(GridColumn[] columns) { foreach (var c in columns) { c.View = view; list.Add(c); } view.ColumnsChanged(); }
        public void Clear() { list.Clear(); view.ColumnsChanged(); }
        public IEnumerator<GridColumn> GetEnumerator() => list.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => list.GetEnumerator();
    }

    public class GridColumnReadOnlyCollection : IEnumerable<GridColumn>
    {
        readonly List<GridColumn> list;
        internal GridColumnReadOnlyCollection(IEnumerable<GridColumn> columns) { list = columns.ToList(); }
        public int Count => list.Count;
        public GridColumn this[int index] => index >= 0 && index < list.Count ? list[index] : null;
        public IEnumerator<GridColumn> GetEnumerator() => list.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => list.GetEnumerator();
    }
}

namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
{
    public class GridHitInfo
    {
        internal GridHitInfo(int rowHandle) { RowHandle = rowHandle; }
        public int RowHandle { get; }
    }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    using DevExpress.XtraGrid.Views.Grid.ViewInfo;

    public enum DrawFocusRectStyle { None, CellFocus, RowFocus, RowFullFocus }
    public enum GridMultiSelectMode { RowSelect, CellSelect, CheckBoxRowSelect }

    public class RowStyleEventArgs : EventArgs
    {
        internal RowStyleEventArgs(int rowHandle) { RowHandle = rowHandle; }
        public int RowHandle { get; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public void CombineAppearance(AppearanceObject appearance) => Appearance.Combine(appearance);
    }
    public delegate void RowStyleEventHandler(object sender, RowStyleEventArgs e);

    public class CustomMasterRowEventArgs : EventArgs
    {
        public CustomMasterRowEventArgs(int rowHandle, int relationIndex) { RowHandle = rowHandle; RelationIndex = relationIndex; }
        public int RowHandle { get; }
        public int RelationIndex { get; }
    }
    public delegate void CustomMasterRowEventHandler(object sender, CustomMasterRowEventArgs e);
    public delegate void ValidateEditorEventHandler(object sender, BaseContainerValidateEditorEventArgs e);
    public delegate void InvalidValueExceptionEventHandler(object sender, InvalidValueExceptionEventArgs e);

    /// <summary>
    /// GridView here reads only HeaderPanel, Row, FocusedRow and EvenRow. The other appearances are
    /// kept but never drawn, unlike DevExpress, which paints each of them.
    /// </summary>
    public class GridViewAppearances : AppearanceSet
    {
        public AppearanceObject HeaderPanel => Get("HeaderPanel");
        public AppearanceObject Row => Get("Row");
        public AppearanceObject FocusedRow => Get("FocusedRow");
        public AppearanceObject EvenRow => Get("EvenRow");
        public AppearanceObject GroupPanel => Get("GroupPanel");
        public AppearanceObject FixedLine => Get("FixedLine");
        public AppearanceObject HorzLine => Get("HorzLine");
        public AppearanceObject RowSeparator => Get("RowSeparator");
        public AppearanceObject ViewCaption => Get("ViewCaption");
    }

    /// <summary>Option groups: each setter re-applies the view's options.</summary>
    public abstract class ViewOptions
    {
        internal Action Changed = () => { };
        protected void Set<T>(ref T field, T value) { field = value; Changed(); }
    }
    public class GridOptionsBehavior : ViewOptions
    {
        bool editable = true, readOnly;
        public bool Editable { get => editable; set => Set(ref editable, value); }
        public bool ReadOnly { get => readOnly; set => Set(ref readOnly, value); }
    }
    public class GridOptionsCustomization : ViewOptions
    {
        bool sort = true, rowSizing;
        public bool AllowSort { get => sort; set => Set(ref sort, value); }
        public bool AllowRowSizing { get => rowSizing; set => Set(ref rowSizing, value); }
    }
    /// <summary>
    /// Nothing here reads these two flags, while DevExpress uses them to choose what saving and
    /// restoring a layout includes.
    /// </summary>
    public class GridOptionsLayout : ViewOptions
    {
        public bool StoreDataSettings { get; set; } = true;
        public bool StoreVisualOptions { get; set; } = true;
    }
    public class GridOptionsSelection : ViewOptions
    {
        bool focusedCell = true, multi; GridMultiSelectMode mode;
        public bool EnableAppearanceFocusedCell { get => focusedCell; set => Set(ref focusedCell, value); }
        public bool MultiSelect { get => multi; set => Set(ref multi, value); }
        /// <summary>
        /// CheckBoxRowSelect is handled like RowSelect here, as full-row selection with no check
        /// box column. DevExpress adds a column of check boxes for selecting rows.
        /// </summary>
        public GridMultiSelectMode MultiSelectMode { get => mode; set => Set(ref mode, value); }
    }
    public class GridOptionsView : ViewOptions
    {
        bool autoWidth = true, groupPanel = true, indicator = true, filterRow, evenRow, headers = true, detailButtons = true, rowAutoHeight;
        public bool ColumnAutoWidth { get => autoWidth; set => Set(ref autoWidth, value); }
        /// <summary>
        /// Stored only, so no group panel is ever shown. DevExpress shows the panel by default and
        /// lets columns be dragged onto it for grouping.
        /// </summary>
        public bool ShowGroupPanel { get => groupPanel; set => Set(ref groupPanel, value); }
        public bool ShowIndicator { get => indicator; set => Set(ref indicator, value); }
        public bool ShowAutoFilterRow { get => filterRow; set => Set(ref filterRow, value); }
        public bool EnableAppearanceEvenRow { get => evenRow; set => Set(ref evenRow, value); }
        public bool ShowColumnHeaders { get => headers; set => Set(ref headers, value); }
        public bool ShowDetailButtons { get => detailButtons; set => Set(ref detailButtons, value); }
        public bool RowAutoHeight { get => rowAutoHeight; set => Set(ref rowAutoHeight, value); }
    }

    public class GridView : BaseView
    {
        internal readonly InnerGrid Dgv = new InnerGrid();
        IList list; GridControl grid; int updates, focused = GridControl.InvalidRowHandle; bool columnsDirty, columnsPending, binding, autoColumns;
        readonly Dictionary<DataRow, List<GridView>> details = new Dictionary<DataRow, List<GridView>>();

        public GridView()
        {
            Columns = new GridColumnCollection(this);
            ActiveFilter = new ViewFilter(this);
            foreach (ViewOptions o in new ViewOptions[] { OptionsBehavior, OptionsCustomization, OptionsLayout, OptionsSelection, OptionsView }) o.Changed = ApplyOptions;
            Appearance.Change += (s, e) => ApplyOptions();
            Dgv.AutoGenerateColumns = false;
            Dgv.AllowUserToAddRows = false;
            Dgv.AllowUserToDeleteRows = false;
            Dgv.BackgroundColor = SystemColors.Window;
            Dgv.Font = DXDefaults.Font;
            Dgv.Click += (s, e) => Click?.Invoke(this, e);
            Dgv.KeyDown += (s, e) => KeyDown?.Invoke(this, e);
            Dgv.SelectionChanged += (s, e) => { if (OptionsSelection.MultiSelect) SelectionChanged?.Invoke(this, e); };
            Dgv.CurrentCellChanged += (s, e) => { if (!binding && Dgv.CurrentCell != null) { focused = Dgv.CurrentCell.RowIndex; ShowFocusedDetail(); } };
            Dgv.CellFormatting += CellFormatting;
            Dgv.CellValidating += CellValidating;
            Dgv.DataError += (s, e) => { e.ThrowException = false; Invalid(e.Exception?.Message ?? "Invalid value", null); };
            Dgv.CellContentClick += CheckCellClick;
            Dgv.CurrentCellDirtyStateChanged += (s, e) => { if (Dgv.CurrentCell is DataGridViewCheckBoxCell) Dgv.CommitEdit(DataGridViewDataErrorContexts.Commit); };
            Dgv.RowHeaderMouseClick += (s, e) => { if (e.RowIndex >= 0 && HasDetails) { if (IsMasterRowExpanded(e.RowIndex)) CollapseMasterRow(e.RowIndex); else ExpandMasterRow(e.RowIndex); } };
            Dgv.RowPostPaint += (s, e) =>
            {
                if (!HasDetails || e.RowIndex < 0) return;
                var box = new Rectangle(e.RowBounds.X + Dgv.RowHeadersWidth - 14, e.RowBounds.Y + (e.RowBounds.Height - 9) / 2, 9, 9);
                e.Graphics.FillRectangle(SystemBrushes.Window, box);
                e.Graphics.DrawRectangle(SystemPens.ControlDark, box);
                e.Graphics.DrawLine(SystemPens.ControlText, box.X + 2, box.Y + 4, box.X + 6, box.Y + 4);
                if (!IsMasterRowExpanded(e.RowIndex)) e.Graphics.DrawLine(SystemPens.ControlText, box.X + 4, box.Y + 2, box.X + 4, box.Y + 6);
            };
            Dgv.ColumnWidthChanged += (s, e) => LayoutFilterRow();
            Dgv.Scroll += (s, e) => LayoutFilterRow();
            Dgv.HandleCreated += (s, e) => EnsureColumns();
        }

        public override GridControl GridControl
        {
            get => grid;
            set { grid = value; Dgv.Owner = value; }
        }
        public GridColumnCollection Columns { get; }
        public GridViewAppearances Appearance { get; } = new GridViewAppearances();
        public ViewFilter ActiveFilter { get; }
        public GridOptionsBehavior OptionsBehavior { get; } = new GridOptionsBehavior();
        public GridOptionsCustomization OptionsCustomization { get; } = new GridOptionsCustomization();
        public GridOptionsLayout OptionsLayout { get; } = new GridOptionsLayout();
        public GridOptionsSelection OptionsSelection { get; } = new GridOptionsSelection();
        public GridOptionsView OptionsView { get; } = new GridOptionsView();
        BorderStyles border;
        public BorderStyles BorderStyle { get => border; set { border = value; ApplyOptions(); } }
        /// <summary>
        /// Stored only, so the DataGridView keeps its own focus drawing. In DevExpress this setting
        /// chooses how the focus rectangle is drawn.
        /// </summary>
        public DrawFocusRectStyle FocusRectStyle { get; set; }
        public string PaintStyleName { get; set; } = "";

        public event EventHandler Click;
        public event KeyEventHandler KeyDown;
        public event EventHandler SelectionChanged;
        public event RowStyleEventHandler RowStyle;
        public event CustomMasterRowEventHandler MasterRowExpanded;
        public event ValidateEditorEventHandler ValidatingEditor;
        public event InvalidValueExceptionEventHandler InvalidValueException;

        /// <summary>The bound list: a DataView when the source is a DataTable, DataView or DataSet.</summary>
        public object DataSource => list;
        public int RowCount => list?.Count ?? 0;

        internal void Bind(object source)
        {
            if (source is DataTable t) list = t.DefaultView;
            else if (source is DataSet ds) list = ds.Tables.Count > 0 ? ds.Tables[0].DefaultView : null;
            else if (source is IListSource ls) list = ls.GetList();
            else list = source as IList;
            details.Clear();
            if (Columns.Count == 0 || autoColumns) PopulateColumns();
            binding = true;
            try
            {
                RebuildColumns();
                Dgv.DataSource = list;
                ApplyFilter();
                ApplyOptions();
            }
            finally { binding = false; }
            focused = RowCount > 0 ? 0 : GridControl.InvalidRowHandle;
        }

        void PopulateColumns()
        {
            if (!(list is ITypedList tl)) return;
            var props = tl.GetItemProperties(null);
            var cols = new List<GridColumn>();
            int i = 0;
            foreach (PropertyDescriptor p in props)
                if (!typeof(IList).IsAssignableFrom(p.PropertyType) && !typeof(IListSource).IsAssignableFrom(p.PropertyType) && p.PropertyType != typeof(DataView))
                    cols.Add(new GridColumn { FieldName = p.Name, Caption = p.Name, Name = "col" + p.Name, VisibleIndex = i++ });
            Columns.Clear();
            Columns.AddRange(cols.ToArray());
            autoColumns = true;
        }

        /// <summary>Column changes are gathered and applied once, when the grid is next idle (or
        /// sooner, when something needs the shown columns).</summary>
        internal void ColumnsChanged()
        {
            if (binding) return;
            if (updates > 0) { columnsDirty = true; return; }
            if (columnsPending) return;
            columnsPending = true;
            if (Dgv.IsHandleCreated) Dgv.BeginInvoke((Action)EnsureColumns);
        }
        void EnsureColumns() { if (columnsPending) RebuildColumns(); }

        internal DataGridViewColumn DgvColumn(GridColumn c) { EnsureColumns(); return Dgv.Columns.Cast<DataGridViewColumn>().FirstOrDefault(d => d.Tag == c); }

        Type FieldType(string field) => list is ITypedList tl ? tl.GetItemProperties(null).Find(field, true)?.PropertyType : null;

        void RebuildColumns()
        {
            columnsPending = false;
            var current = Dgv.CurrentCell;
            int row = current?.RowIndex ?? -1;
            Dgv.Columns.Clear();
            foreach (var c in Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex))
            {
                bool check = c.ColumnEdit is RepositoryItemCheckEdit || FieldType(c.FieldName) == typeof(bool);
                DataGridViewColumn d = check ? (DataGridViewColumn)new DataGridViewCheckBoxColumn() : new DataGridViewTextBoxColumn();
                d.Tag = c;
                d.Name = c.Name.Length > 0 ? c.Name : c.FieldName;
                d.DataPropertyName = c.FieldName;
                d.HeaderText = c.OptionsColumn.ShowCaption ? (c.Caption.Length > 0 ? c.Caption : c.FieldName) : "";
                d.MinimumWidth = Math.Max(2, c.MinWidth);
                d.Width = Math.Max(d.MinimumWidth, c.MaxWidth > 0 ? Math.Min(c.Width, c.MaxWidth) : c.Width);
                d.ReadOnly = !c.OptionsColumn.AllowEdit || c.OptionsColumn.ReadOnly;
                d.SortMode = OptionsCustomization.AllowSort && !check ? DataGridViewColumnSortMode.Automatic : DataGridViewColumnSortMode.NotSortable;
                if (c.AppearanceCell.Font != null) d.DefaultCellStyle.Font = c.AppearanceCell.Font;
                if (!c.AppearanceCell.BackColor.IsEmpty) d.DefaultCellStyle.BackColor = c.AppearanceCell.BackColor;
                if (!c.AppearanceCell.ForeColor.IsEmpty) d.DefaultCellStyle.ForeColor = c.AppearanceCell.ForeColor;
                d.DefaultCellStyle.Alignment = (DataGridViewContentAlignment)c.AppearanceCell.Alignment(ContentAlignment.MiddleLeft);
                if (c.AppearanceHeader.Font != null) d.HeaderCell.Style.Font = c.AppearanceHeader.Font;
                d.HeaderCell.Style.Alignment = (DataGridViewContentAlignment)c.AppearanceHeader.Alignment(ContentAlignment.MiddleLeft);
                if (c.ColumnEdit is RepositoryItemMemoEdit) d.DefaultCellStyle.WrapMode = DataGridViewTriState.True;
                if (!check && c.DisplayFormat.FormatType != FormatType.None) d.DefaultCellStyle.Format = c.DisplayFormat.FormatString;
                Dgv.Columns.Add(d);
            }
            ApplyOptions();
            if (row >= 0 && row < Dgv.Rows.Count && Dgv.Columns.Count > 0) Dgv.CurrentCell = Dgv.Rows[row].Cells[0];
            LayoutFilterRow();
        }

        internal void ApplyOptions()
        {
            Dgv.ReadOnly = !OptionsBehavior.Editable || OptionsBehavior.ReadOnly;
            Dgv.BorderStyle = BorderStyle == BorderStyles.NoBorder ? System.Windows.Forms.BorderStyle.None : System.Windows.Forms.BorderStyle.FixedSingle;
            Dgv.RowHeadersVisible = OptionsView.ShowIndicator || HasDetails;
            Dgv.ColumnHeadersVisible = OptionsView.ShowColumnHeaders;
            Dgv.MultiSelect = OptionsSelection.MultiSelect;
            // Selection is by cell only when both EnableAppearanceFocusedCell and CellSelect mode
            // are set, and by full row otherwise. DevExpress treats these two options separately.
            Dgv.SelectionMode = OptionsSelection.EnableAppearanceFocusedCell && OptionsSelection.MultiSelectMode == GridMultiSelectMode.CellSelect
                ? DataGridViewSelectionMode.CellSelect : DataGridViewSelectionMode.FullRowSelect;
            Dgv.AllowUserToResizeRows = OptionsCustomization.AllowRowSizing;
            Dgv.AutoSizeRowsMode = OptionsView.RowAutoHeight ? DataGridViewAutoSizeRowsMode.AllCells : DataGridViewAutoSizeRowsMode.None;
            foreach (DataGridViewColumn d in Dgv.Columns)
                d.AutoSizeMode = OptionsView.ColumnAutoWidth ? DataGridViewAutoSizeColumnMode.Fill : DataGridViewAutoSizeColumnMode.None;
            var a = Appearance;
            if (a.HeaderPanel.Font != null) Dgv.ColumnHeadersDefaultCellStyle.Font = a.HeaderPanel.Font;
            if (!a.HeaderPanel.BackColor.IsEmpty) { Dgv.EnableHeadersVisualStyles = false; Dgv.ColumnHeadersDefaultCellStyle.BackColor = a.HeaderPanel.BackColor; }
            if (a.Row.Font != null) { Dgv.DefaultCellStyle.Font = a.Row.Font; Dgv.RowTemplate.Height = a.Row.Font.Height + 8; }
            if (!a.FocusedRow.BackColor.IsEmpty) Dgv.DefaultCellStyle.SelectionBackColor = a.FocusedRow.BackColor;
            if (!a.FocusedRow.ForeColor.IsEmpty) Dgv.DefaultCellStyle.SelectionForeColor = a.FocusedRow.ForeColor;
            var headerFont = Dgv.Columns.Cast<DataGridViewColumn>().Select(d => d.HeaderCell.Style.Font).Where(x => x != null)
                .Concat(new[] { Dgv.ColumnHeadersDefaultCellStyle.Font ?? Dgv.Font }).OrderByDescending(x => x.Height).First();
            Dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing;
            Dgv.ColumnHeadersHeight = headerFont.Height + 10;
            Dgv.AlternatingRowsDefaultCellStyle.BackColor = OptionsView.EnableAppearanceEvenRow
                ? (a.EvenRow.BackColor.IsEmpty ? Color.FromArgb(242, 242, 250) : a.EvenRow.BackColor) : Color.Empty;
            if (grid != null && grid.MainView == this) { grid.FilterRow.Visible = OptionsView.ShowAutoFilterRow; LayoutFilterRow(); }
        }

        /// <summary>One text box over each shown column; typing filters the rows that begin with it.</summary>
        void LayoutFilterRow()
        {
            if (grid == null || grid.MainView != this || !OptionsView.ShowAutoFilterRow) return;
            var host = grid.FilterRow;
            host.SuspendLayout();
            host.Controls.Clear();
            int x = (Dgv.RowHeadersVisible ? Dgv.RowHeadersWidth : 0) - Dgv.HorizontalScrollingOffset;
            foreach (DataGridViewColumn d in Dgv.Columns)
            {
                if (!(d.Tag is GridColumn c)) continue;
                ActiveFilter.Columns.TryGetValue(c.FieldName, out var text);
                var box = new TextBox { Bounds = new Rectangle(x, 0, d.Width, host.Height), Text = text ?? "", Font = Dgv.Font };
                string field = c.FieldName;
                box.TextChanged += (s, e) => { ActiveFilter.Columns[field] = box.Text; ApplyFilter(); };
                host.Controls.Add(box);
                x += d.Width;
            }
            host.ResumeLayout();
        }

        internal void ApplyFilter()
        {
            if (list is DataView dv)
            {
                string f = ActiveFilter.Expression;
                if (dv.RowFilter != f) dv.RowFilter = f;
            }
        }

        void CellFormatting(object sender, DataGridViewCellFormattingEventArgs e)
        {
            if (e.RowIndex < 0 || RowStyle == null) return;
            var args = new RowStyleEventArgs(e.RowIndex);
            RowStyle(this, args);
            if (!args.Appearance.BackColor.IsEmpty) e.CellStyle.BackColor = args.Appearance.BackColor;
            if (!args.Appearance.ForeColor.IsEmpty) e.CellStyle.ForeColor = args.Appearance.ForeColor;
            if (args.Appearance.Font != null) e.CellStyle.Font = args.Appearance.Font;
        }

        void CellValidating(object sender, DataGridViewCellValidatingEventArgs e)
        {
            if (!Dgv.IsCurrentCellInEditMode) return;
            var args = new BaseContainerValidateEditorEventArgs(e.FormattedValue);
            ValidatingEditor?.Invoke(this, args);
            if (args.Valid) { Dgv.Rows[e.RowIndex].ErrorText = ""; return; }
            e.Cancel = Invalid(args.ErrorText, e.FormattedValue);
            if (e.Cancel) Dgv.Rows[e.RowIndex].ErrorText = args.ErrorText;
        }

        /// <summary>Raises InvalidValueException and acts on its mode; true keeps the editor open.</summary>
        bool Invalid(string text, object value)
        {
            var inv = new InvalidValueExceptionEventArgs(text, value);
            InvalidValueException?.Invoke(this, inv);
            switch (inv.ExceptionMode)
            {
                case ExceptionMode.ThrowException: throw new InvalidOperationException(inv.ErrorText);
                case ExceptionMode.Ignore: Dgv.CancelEdit(); return false;
                case ExceptionMode.NoAction: return true;
                default: MessageBox.Show(inv.ErrorText, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error); return true;
            }
        }

        /// <summary>A click on a check cell whose column edits through a RepositoryItemCheckEdit raises
        /// the item's Click and CheckedChanged before the new value is posted to the row; once a handler
        /// has closed and disposed the grid's form, the grid is left alone.</summary>
        void CheckCellClick(object sender, DataGridViewCellEventArgs e)
        {
            if (e.RowIndex < 0 || e.ColumnIndex < 0) return;
            var d = Dgv.Columns[e.ColumnIndex];
            if (!(d.Tag is GridColumn c) || !(c.ColumnEdit is RepositoryItemCheckEdit chk) || d.ReadOnly || Dgv.ReadOnly) return;
            var row = GetDataRow(e.RowIndex);
            bool before = row != null && row[c.FieldName] is bool b && b;
            Dgv.CancelEdit();
            focused = e.RowIndex;
            chk.RaiseClick(this);
            if (Dgv.IsDisposed) return;
            chk.RaiseCheckedChanged(this);
            if (Dgv.IsDisposed) return;
            if (row != null && !(row[c.FieldName] is bool after && after != before)) row[c.FieldName] = !before;
            Dgv.InvalidateRow(e.RowIndex);
        }

        public int FocusedRowHandle
        {
            get => focused >= 0 && focused < RowCount ? focused : RowCount > 0 && focused >= 0 ? RowCount - 1 : GridControl.InvalidRowHandle;
            set
            {
                if (value < 0 || value >= RowCount) return;
                focused = value;
                if (value < Dgv.Rows.Count && Dgv.Columns.Count > 0)
                {
                    int col = Dgv.CurrentCell?.ColumnIndex ?? 0;
                    try { Dgv.CurrentCell = Dgv.Rows[value].Cells[Math.Max(0, col)]; } catch (InvalidOperationException) { }
                }
                ShowFocusedDetail();
            }
        }
        public GridColumn FocusedColumn
        {
            get { EnsureColumns(); return Dgv.CurrentCell != null ? Dgv.Columns[Dgv.CurrentCell.ColumnIndex].Tag as GridColumn : null; }
            set
            {
                var d = value == null ? null : DgvColumn(value);
                int r = FocusedRowHandle;
                if (d != null && r >= 0 && r < Dgv.Rows.Count) Dgv.CurrentCell = Dgv.Rows[r].Cells[d.Index];
            }
        }
        public GridColumnReadOnlyCollection VisibleColumns => new GridColumnReadOnlyCollection(Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex));

        public DataRow GetDataRow(int rowHandle) => rowHandle >= 0 && rowHandle < RowCount && list[rowHandle] is DataRowView v ? v.Row : null;
        public object GetRowCellValue(int rowHandle, string fieldName)
        {
            if (rowHandle < 0 || rowHandle >= RowCount) return null;
            var item = list[rowHandle];
            if (item is DataRowView v) return v.Row.Table.Columns.Contains(fieldName) ? v[fieldName] : null;
            return TypeDescriptor.GetProperties(item).Find(fieldName, true)?.GetValue(item);
        }
        public object GetRowCellValue(int rowHandle, GridColumn column) => column == null ? null : GetRowCellValue(rowHandle, column.FieldName);
        public string GetRowCellDisplayText(int rowHandle, string fieldName) => GetRowCellDisplayText(rowHandle, Columns[fieldName] ?? new GridColumn { FieldName = fieldName });
        public string GetRowCellDisplayText(int rowHandle, GridColumn column) => column.DisplayFormat.Format(GetRowCellValue(rowHandle, column.FieldName));

        public bool Focus() { Dgv.Focus(); return Dgv.Focused; }
        public void BeginUpdate() { updates++; Dgv.SuspendLayout(); }
        public void EndUpdate()
        {
            if (updates == 0) return;
            updates--; Dgv.ResumeLayout();
            if (updates == 0) { if (columnsDirty) { columnsDirty = false; RebuildColumns(); } Dgv.Refresh(); }
        }
        public void BestFitColumns()
        {
            EnsureColumns();
            foreach (DataGridViewColumn d in Dgv.Columns) d.AutoSizeMode = DataGridViewAutoSizeColumnMode.None;
            Dgv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells);
            foreach (DataGridViewColumn d in Dgv.Columns) if (d.Tag is GridColumn c) c.Width = d.Width;
        }
        /// <summary>Ends the cell edit, so that its value stands in the cell.</summary>
        public void CloseEditor() => Dgv.EndEdit();
        /// <summary>Ends the cell edit and posts it to the bound row.</summary>
        public void UpdateCurrentRow()
        {
            Dgv.EndEdit();
            if (list != null && Dgv.BindingContext != null) Dgv.BindingContext[list].EndCurrentEdit();
        }

        public void SelectRow(int rowHandle) { if (rowHandle >= 0 && rowHandle < Dgv.Rows.Count) Dgv.Rows[rowHandle].Selected = true; }
        public void ClearSelection() => Dgv.ClearSelection();
        public bool IsRowSelected(int rowHandle) => rowHandle >= 0 && rowHandle < Dgv.Rows.Count && Dgv.Rows[rowHandle].Selected;
        public void InvertRowSelection(int rowHandle)
        {
            if (rowHandle < 0 || rowHandle >= Dgv.Rows.Count) return;
            Dgv.Rows[rowHandle].Selected = !Dgv.Rows[rowHandle].Selected;
            if (OptionsSelection.MultiSelect) SelectionChanged?.Invoke(this, EventArgs.Empty);
        }
        /// <summary>The row under a point given in the grid control's coordinates.</summary>
        public GridHitInfo CalcHitInfo(Point pt)
        {
            var p = grid != null ? Dgv.PointToClient(grid.PointToScreen(pt)) : pt;
            var hit = Dgv.HitTest(p.X, p.Y);
            return new GridHitInfo(hit.RowIndex >= 0 ? hit.RowIndex : GridControl.InvalidRowHandle);
        }

        // Master-detail: each child relation of the bound table gives a detail view per expanded row.
        bool HasDetails => OptionsView.ShowDetailButtons && list is DataView dv && dv.Table != null && dv.Table.ChildRelations.Count > 0;

        public void ExpandMasterRow(int rowHandle)
        {
            var row = GetDataRow(rowHandle);
            if (row == null || row.Table.ChildRelations.Count == 0 || details.ContainsKey(row)) return;
            var views = new List<GridView>();
            foreach (DataRelation rel in row.Table.ChildRelations)
            {
                var v = new GridView { Name = Name + "_" + rel.RelationName };
                v.OptionsBehavior.Editable = OptionsBehavior.Editable;
                v.Appearance.Row.Font = Appearance.Row.Font;
                v.Appearance.HeaderPanel.Font = Appearance.HeaderPanel.Font;
                v.Bind(((DataRowView)list[rowHandle]).CreateChildView(rel));
                views.Add(v);
            }
            details[row] = views;
            if (rowHandle < Dgv.Rows.Count) Dgv.InvalidateRow(rowHandle);
            for (int i = 0; i < views.Count; i++) MasterRowExpanded?.Invoke(this, new CustomMasterRowEventArgs(rowHandle, i));
            ShowFocusedDetail();
        }
        public void CollapseMasterRow(int rowHandle)
        {
            var row = GetDataRow(rowHandle);
            if (row == null || !details.Remove(row)) return;
            if (rowHandle < Dgv.Rows.Count) Dgv.InvalidateRow(rowHandle);
            ShowFocusedDetail();
        }
        public bool IsMasterRowExpanded(int rowHandle) { var row = GetDataRow(rowHandle); return row != null && details.ContainsKey(row); }
        public BaseView GetDetailView(int rowHandle, int relationIndex)
        {
            var row = GetDataRow(rowHandle);
            return row != null && details.TryGetValue(row, out var v) && relationIndex >= 0 && relationIndex < v.Count ? v[relationIndex] : null;
        }
        void ShowFocusedDetail()
        {
            if (grid == null || grid.MainView != this) return;
            grid.ShowDetail(GetDetailView(FocusedRowHandle, 0) as GridView);
        }
        protected override void OnBeginInit() => BeginUpdate();
        protected override void OnEndInit() { EndUpdate(); ApplyOptions(); }
        protected override void Dispose(bool disposing) { if (disposing) Dgv.Dispose(); base.Dispose(disposing); }
    }
}
