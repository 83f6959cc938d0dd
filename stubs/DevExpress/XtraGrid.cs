// Stand-in for DevExpress XtraGrid: GridControl shows its GridView's rows in a DataGridView; the view reads and writes the bound rows.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid
{
    public enum FormatConditionEnum { None, Equal, NotEqual, Between, NotBetween, Less, Greater, GreaterOrEqual, LessOrEqual, Expression }

    public class StyleFormatCondition
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public bool ApplyToRow { get; set; }
        public GridColumn Column { get; set; }
        public FormatConditionEnum Condition { get; set; }
        public object Value1 { get; set; }
    }

    public class GridSummaryItem
    {
        public GridSummaryItem() { }
        public GridSummaryItem(SummaryItemType type, string fieldName, string displayFormat) { SummaryType = type; FieldName = fieldName; DisplayFormat = displayFormat; }
        public SummaryItemType SummaryType { get; set; }
        public string FieldName { get; set; }
        public string DisplayFormat { get; set; }
    }

    public class GridColumnSummaryItem : GridSummaryItem
    {
        public GridColumnSummaryItem() { }
        public GridColumnSummaryItem(SummaryItemType type) { SummaryType = type; }
        public GridColumnSummaryItem(SummaryItemType type, string fieldName, string displayFormat) : base(type, fieldName, displayFormat) { }
    }

    public class GridGroupSummaryItem : GridSummaryItem
    {
        /// <summary>
        /// showInColumn is ignored here, whereas DevExpress keeps it as ShowInGroupColumnFooter;
        /// the view in this stub has no grouping, and nothing shown reads GroupSummary.
        /// </summary>
        public GridGroupSummaryItem(SummaryItemType type, string fieldName, GridColumn showInColumn, string displayFormat) : base(type, fieldName, displayFormat) { }
    }

    public class GridSummaryItemCollection : NotifyCollection<GridSummaryItem> { }

    public class ViewCollection : List<BaseView>
    {
        public new void AddRange(IEnumerable<BaseView> views) => base.AddRange(views);
    }

    public class RepositoryItemCollection : NotifyCollection<RepositoryItem> { }

    // Hosts a DataGridView (and a footer line) that shows MainView.
    public class GridControl : UserControl, ISupportInitialize
    {
        object dataSource;
        BaseView mainView;
        /// <summary>
        /// The rows are laid out in a plain WinForms DataGridView inside this control rather than
        /// drawn by the grid itself as in DevExpress, so cells, headers, sorting clicks and
        /// selection behave as DataGridView's do.
        /// </summary>
        internal readonly DataGridView Grid = new DataGridView
        {
            Dock = DockStyle.Fill, AllowUserToAddRows = false, AllowUserToDeleteRows = false, SelectionMode = DataGridViewSelectionMode.FullRowSelect,
            MultiSelect = false, BackgroundColor = SystemColors.Window, AllowUserToOrderColumns = true, RowHeadersWidth = 24
        };
        internal readonly Label Footer = new Label { Dock = DockStyle.Bottom, Height = 20, Visible = false, TextAlign = ContentAlignment.MiddleLeft };
        internal readonly Panel FilterBar = new Panel { Dock = DockStyle.Top, Height = 22, Visible = false };

        public GridControl()
        {
            Controls.Add(Grid);
            Controls.Add(Footer);
            Controls.Add(FilterBar);
            Grid.BringToFront();
        }

        public ViewCollection ViewCollection { get; } = new ViewCollection();
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        public bool ServerMode { get; set; }

        public BaseView MainView
        {
            get => mainView;
            set { mainView = value; if (value != null) { value.GridControl = this; value.Bind(dataSource); } }
        }

        public object DataSource
        {
            get => dataSource;
            set { dataSource = value; mainView?.Bind(value); }
        }

        public void ShowPrintPreview() => (mainView as GridView)?.Print();
        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace DevExpress.XtraGrid.Columns
{
    public class OptionsColumn
    {
        public bool AllowEdit { get; set; } = true;
        public bool AllowMove { get; set; } = true;
        public bool FixedWidth { get; set; }
        public bool ReadOnly { get; set; }
        public bool ShowInCustomizationForm { get; set; } = true;
        public bool TabStop { get; set; } = true;
    }

    public class OptionsColumnFilter
    {
        public DefaultBoolean AllowAutoFilter { get; set; }
        public bool AllowFilter { get; set; } = true;
    }

    public class GridColumn : Component
    {
        bool visible;
        int visibleIndex = -1;
        internal GridView View;

        public string Name { get; set; }
        public string FieldName { get; set; } = "";
        public string Caption { get; set; }
        public int Width { get; set; } = 75;
        public Image Image { get; set; }
        public RepositoryItem ColumnEdit { get; set; }
        public UnboundColumnType UnboundType { get; set; }
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public OptionsColumn OptionsColumn { get; } = new OptionsColumn();
        public OptionsColumnFilter OptionsFilter { get; } = new OptionsColumnFilter();
        public AppearanceObject AppearanceCell { get; } = new AppearanceObject();
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
        public GridSummaryItemCollection Summary { get; } = new GridSummaryItemCollection();

        public bool Visible
        {
            get => visible;
            set
            {
                if (visible == value) return;
                visible = value;
                if (value && visibleIndex < 0) visibleIndex = View == null ? 0 : View.Columns.Max(c => c.visibleIndex) + 1;
                if (!value) visibleIndex = -1;
                View?.ColumnsChanged();
            }
        }

        public int VisibleIndex
        {
            get => visibleIndex;
            set { visibleIndex = value; visible = value >= 0; View?.ColumnsChanged(); }
        }

        internal object Unbound => UnboundType switch
        {
            UnboundColumnType.Integer => 0,
            UnboundColumnType.Decimal => 0m,
            UnboundColumnType.Boolean => false,
            _ => null,
        };

        public override string ToString() => Caption ?? FieldName;
    }

    public class GridColumnCollection : NotifyCollection<GridColumn>
    {
        public GridColumn this[string fieldName] => this.FirstOrDefault(c => string.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase)) ?? this.FirstOrDefault(c => c.Name == fieldName);
    }

    public class GridColumnSortInfo
    {
        public GridColumnSortInfo() { }
        public GridColumnSortInfo(GridColumn column, ColumnSortOrder order) { Column = column; SortOrder = order; }
        public GridColumn Column { get; set; }
        public ColumnSortOrder SortOrder { get; set; }
    }

    public class GridColumnSortInfoCollection : NotifyCollection<GridColumnSortInfo> { }
}

namespace DevExpress.XtraGrid.Views.Base
{
    public enum ShowFilterPanelMode { Default, ShowAlways, Never }

    /// <summary>
    /// These arguments hold only the new value, unlike the DevExpress ones, which also carry the
    /// Column and RowHandle.
    /// </summary>
    public class CellValueChangedEventArgs : EventArgs
    {
        public CellValueChangedEventArgs(object value) { Value = value; }
        public object Value { get; }
    }
    public delegate void CellValueChangedEventHandler(object sender, CellValueChangedEventArgs e);

    public class BaseView : Component, ISupportInitialize
    {
        public string Name { get; set; }
        public GridControl GridControl { get; set; }
        internal virtual void Bind(object dataSource) { }
        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
{
    internal static class Placeholder { }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    public enum DrawFocusRectStyle { None, CellFocus, RowFocus, RowFullFocus }

    /// <summary>
    /// Of these options, only ShowIndicator, ShowFooter, ShowAutoFilterRow, ColumnAutoWidth,
    /// EnableAppearanceEvenRow and ShowPreview change what this stub shows; ShowGroupPanel and
    /// ShowFilterPanelMode are stored and nothing shown reads them.
    /// </summary>
    public class GridOptionsView
    {
        public bool ShowGroupPanel { get; set; } = true;
        public bool ShowIndicator { get; set; } = true;
        public bool ShowFooter { get; set; }
        bool autoFilter;
        internal Action Changed;
        public bool ShowAutoFilterRow { get => autoFilter; set { autoFilter = value; Changed?.Invoke(); } }
        public ShowFilterPanelMode ShowFilterPanelMode { get; set; }
        public bool ColumnAutoWidth { get; set; } = true;
        public bool EnableAppearanceEvenRow { get; set; }
        public bool ShowPreview { get; set; }
    }

    public class GridOptionsBehavior
    {
        public DefaultBoolean AllowAddRows { get; set; } = DefaultBoolean.Default;
        public bool AllowIncrementalSearch { get; set; }
        public bool AutoExpandAllGroups { get; set; }
        public bool Editable { get; set; } = true;
        public bool ReadOnly { get; set; }
    }

    public class GridOptionsFilter
    {
        public bool AllowColumnMRUFilterList { get; set; } = true;
        public bool AllowFilterEditor { get; set; } = true;
        public bool AllowMRUFilterList { get; set; } = true;
        public FilterEditorViewMode DefaultFilterEditorView { get; set; }
    }

    public class GridOptionsFind
    {
        bool always;
        internal Action Changed;
        public bool AlwaysVisible { get => always; set { always = value; Changed?.Invoke(); } }
    }

    public class GridOptionsPrint
    {
        public bool PrintPreview { get; set; }
        public bool ExpandAllDetails { get; set; }
        public bool PrintDetails { get; set; }
        public bool UsePrintStyles { get; set; } = true;
    }

    public class GridOptionsSelection
    {
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool MultiSelect { get; set; }
    }

    public class GridViewAppearances
    {
        public AppearanceObject ColumnFilterButton { get; } = new AppearanceObject();
        public AppearanceObject ColumnFilterButtonActive { get; } = new AppearanceObject();
        public AppearanceObject Empty { get; } = new AppearanceObject();
        public AppearanceObject EvenRow { get; } = new AppearanceObject();
        public AppearanceObject FilterCloseButton { get; } = new AppearanceObject();
        public AppearanceObject FilterPanel { get; } = new AppearanceObject();
        public AppearanceObject FixedLine { get; } = new AppearanceObject();
        public AppearanceObject FocusedCell { get; } = new AppearanceObject();
        public AppearanceObject FocusedRow { get; } = new AppearanceObject();
        public AppearanceObject FooterPanel { get; } = new AppearanceObject();
        public AppearanceObject GroupButton { get; } = new AppearanceObject();
        public AppearanceObject GroupFooter { get; } = new AppearanceObject();
        public AppearanceObject GroupPanel { get; } = new AppearanceObject();
        public AppearanceObject GroupRow { get; } = new AppearanceObject();
        public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
        public AppearanceObject HideSelectionRow { get; } = new AppearanceObject();
        public AppearanceObject HorzLine { get; } = new AppearanceObject();
        public AppearanceObject Preview { get; } = new AppearanceObject();
        public AppearanceObject Row { get; } = new AppearanceObject();
        public AppearanceObject RowSeparator { get; } = new AppearanceObject();
        public AppearanceObject SelectedRow { get; } = new AppearanceObject();
        public AppearanceObject TopNewRow { get; } = new AppearanceObject();
        public AppearanceObject VertLine { get; } = new AppearanceObject();
    }

    // The rows of the bound list (after ActiveFilterString and SortInfo), addressed by row handle 0..RowCount-1.
    // Columns whose field the list lacks keep their values here, per row (an unbound type gives the start value).
    public class GridView : BaseView
    {
        const int InvalidRowHandle = -2147483648;
        IList list;
        PropertyDescriptorCollection fields;
        /// <summary>
        /// Values written to a column whose field the bound rows lack are kept here per row object
        /// (the DataRow for DataView rows) and cleared on every rebind; DevExpress keeps no such
        /// store and raises CustomUnboundColumnData so the application can supply and save them.
        /// </summary>
        readonly Dictionary<object, Dictionary<string, object>> unbound = new Dictionary<object, Dictionary<string, object>>();
        int focused = InvalidRowHandle;
        bool populating, refreshPending;
        string filter = "";
        DataGridView wired;
        Form customization;

        public GridView()
        {
            Columns.Changed += () => { foreach (var c in Columns) c.View = this; ColumnsChanged(); };
            OptionsView.Changed = OptionsFind.Changed = () => { if (!populating) Populate(); };
            SortInfo.Changed += () => RefreshData();
        }

        public GridColumnCollection Columns { get; } = new GridColumnCollection();
        public GridColumnSortInfoCollection SortInfo { get; } = new GridColumnSortInfoCollection();
        public GridSummaryItemCollection GroupSummary { get; } = new GridSummaryItemCollection();
        public NotifyCollection<StyleFormatCondition> FormatConditions { get; } = new NotifyCollection<StyleFormatCondition>();
        public GridViewAppearances Appearance { get; } = new GridViewAppearances();
        public GridOptionsView OptionsView { get; } = new GridOptionsView();
        public GridOptionsBehavior OptionsBehavior { get; } = new GridOptionsBehavior();
        public GridOptionsFilter OptionsFilter { get; } = new GridOptionsFilter();
        public GridOptionsFind OptionsFind { get; } = new GridOptionsFind();
        public GridOptionsPrint OptionsPrint { get; } = new GridOptionsPrint();
        public GridOptionsSelection OptionsSelection { get; } = new GridOptionsSelection();
        public DrawFocusRectStyle FocusRectStyle { get; set; }
        public string NewItemRowText { get; set; }
        public string GroupPanelText { get; set; }
        public string PreviewFieldName { get; set; }
        public int PreviewLineCount { get; set; }
        public int ColumnPanelRowHeight { get; set; }
        public Form CustomizationForm => customization;

        public event CellValueChangedEventHandler CellValueChanging;
        public event EventHandler ColumnPositionChanged;
        public event MouseEventHandler MouseDown;

        public int RowCount => list?.Count ?? 0;

        /// <summary>
        /// This filter and SortInfo take effect only when the rows come from a DataView, through
        /// its RowFilter and Sort, so the string must use ADO.NET DataColumn expression syntax; for
        /// any other list both are ignored, whereas DevExpress parses its own criteria language and
        /// filters and sorts any source.
        /// </summary>
        public string ActiveFilterString
        {
            get => filter;
            set { filter = value ?? ""; RefreshData(); }
        }

        internal override void Bind(object dataSource)
        {
            if (list is IBindingList old) old.ListChanged -= OnListChanged;
            list = Resolve(dataSource);
            unbound.Clear();
            fields = list == null ? null : ListBindingHelper.GetListItemProperties(list);
            if (Columns.Count == 0 && fields != null)
                foreach (PropertyDescriptor pd in fields) Columns.Add(new GridColumn { FieldName = pd.Name, Caption = pd.Name, Visible = true });
            if (list is IBindingList bl) bl.ListChanged += OnListChanged;
            focused = RowCount > 0 ? 0 : InvalidRowHandle;
            RefreshData();
        }

        static IList Resolve(object ds)
        {
            switch (ds)
            {
                case null: return null;
                case DataTable t: return new DataView(t);
                case DataView v: return new DataView(v.Table, v.RowFilter, v.Sort, v.RowStateFilter);
                case IList l: return l;
                case IListSource s: return Resolve(s.GetList());
                case IEnumerable e: return e.Cast<object>().ToList();
                default: return new List<object> { ds };
            }
        }

        void OnListChanged(object sender, ListChangedEventArgs e)
        {
            if (populating) return;
            if (e.ListChangedType == ListChangedType.ItemChanged) { ShowRow(e.NewIndex); return; }
            var g = GridControl?.Grid;
            if (g == null || !g.IsHandleCreated) { Populate(); return; }
            if (refreshPending) return;
            refreshPending = true;
            g.BeginInvoke((Action)(() => { refreshPending = false; Populate(); }));
        }

        public void RefreshData()
        {
            if (list is DataView dv)
            {
                var parts = new[] { filter }.Concat(typed.Where(x => x.Value.Length > 0).Select(x => x.Key == "" ? "(" + string.Join(" OR ", Shown.Where(c => dv.Table.Columns.Contains(c.FieldName)).Select(c => Like(c.FieldName, x.Value, true))) + ")" : Like(x.Key, x.Value)))
                    .Where(x => x.Length > 0 && x != "()");
                try { dv.RowFilter = string.Join(" AND ", parts.Select(x => "(" + x + ")")); } catch (Exception) { dv.RowFilter = ""; }
                var sort = SortInfo.Where(s => s.Column != null && dv.Table.Columns.Contains(s.Column.FieldName) && s.SortOrder != ColumnSortOrder.None)
                    .Select(s => "[" + s.Column.FieldName + "]" + (s.SortOrder == ColumnSortOrder.Descending ? " DESC" : " ASC"));
                dv.Sort = string.Join(", ", sort);
            }
            Populate();
        }

        // Typed filter texts: per field (filter row) and "" for the find box.
        readonly Dictionary<string, string> typed = new Dictionary<string, string>();

        static string Like(string field, string text, bool contains = false) =>
            "CONVERT([" + field.Replace("]", "\\]") + "], 'System.String') LIKE '" + (contains ? "%" : "") + string.Concat(text.Select(ch => "*%[]".IndexOf(ch) >= 0 ? "[" + ch + "]" : ch == '\'' ? "''" : ch.ToString())) + "%'";

        void Typed(string key, string text) { typed[key] = text; RefreshData(); }

        // The find box and, for the filter row, one box over each shown column.
        void ShowFilterBar(DataGridView g)
        {
            var bar = GridControl.FilterBar;
            bar.Controls.Clear();
            bool row = OptionsView.ShowAutoFilterRow, find = OptionsFind.AlwaysVisible;
            // The find box and the auto-filter row appear only for DataView rows, since they feed
            // its RowFilter; DevExpress offers both for any data source and draws the filter row
            // inside the grid, not as text boxes in a panel above it.
            bar.Visible = (row || find) && list is DataView;
            if (!bar.Visible) return;
            int x = g.RowHeadersVisible ? g.RowHeadersWidth : 0;
            if (find && !row)
            {
                var box = new TextBox { Left = x, Width = 200, Text = typed.TryGetValue("", out var t) ? t : "" };
                box.TextChanged += (s, e) => Typed("", box.Text);
                bar.Controls.Add(new Label { Text = "Ara:", Left = 2, Width = x > 0 ? x - 2 : 30, TextAlign = ContentAlignment.MiddleRight });
                bar.Controls.Add(box);
                return;
            }
            foreach (DataGridViewColumn dc in g.Columns)
            {
                if (!(dc.Tag is GridColumn c) || !((DataView)list).Table.Columns.Contains(c.FieldName) || c.ColumnEdit is RepositoryItemButtonEdit) continue;
                var box = new TextBox { Left = g.GetColumnDisplayRectangle(dc.Index, false).Left, Width = dc.Width, Text = typed.TryGetValue(c.FieldName, out var t) ? t : "" };
                box.TextChanged += (s, e) => Typed(c.FieldName, box.Text);
                bar.Controls.Add(box);
            }
        }

        // ---- values ----

        object GetRow(int rowHandle) => list != null && rowHandle >= 0 && rowHandle < list.Count ? list[rowHandle] : null;

        PropertyDescriptor Field(string name) => name == null || fields == null ? null : fields.Find(name, true);
        static object Key(object row) => row is DataRowView drv ? drv.Row : row;

        public object GetRowCellValue(int rowHandle, string fieldName)
        {
            var row = GetRow(rowHandle);
            if (row == null) return null;
            var col = Columns[fieldName];
            var pd = Field(fieldName);
            if (pd != null)
                return row is DataRowView drv ? (drv.Row.RowState == DataRowState.Deleted ? null : drv.Row[pd.Name]) : pd.GetValue(row);
            return unbound.TryGetValue(Key(row), out var d) && d.TryGetValue(fieldName, out var v) ? v : col?.Unbound;
        }

        public object GetFocusedRowCellValue(string fieldName) => GetRowCellValue(FocusedRowHandle, fieldName);

        public void SetRowCellValue(int rowHandle, string fieldName, object value)
        {
            var row = GetRow(rowHandle);
            if (row == null) return;
            var pd = Field(fieldName);
            populating = true;
            try
            {
                if (pd != null)
                {
                    if (row is DataRowView drv)
                    {
                        var dc = drv.Row.Table.Columns[pd.Name];
                        drv.Row[dc] = value == null || value == DBNull.Value || (value as string == "" && dc.DataType != typeof(string)) ? DBNull.Value : dc.DataType.IsInstanceOfType(value) ? value : Convert.ChangeType(value, dc.DataType, CultureInfo.CurrentCulture);
                    }
                    else pd.SetValue(row, value == null || pd.PropertyType.IsInstanceOfType(value) ? value : Convert.ChangeType(value, Nullable.GetUnderlyingType(pd.PropertyType) ?? pd.PropertyType));
                }
                else
                {
                    if (!unbound.TryGetValue(Key(row), out var d)) unbound[Key(row)] = d = new Dictionary<string, object>();
                    d[fieldName] = value;
                }
            }
            finally { populating = false; }
            ShowRow(rowHandle);
        }

        public int FocusedRowHandle
        {
            get => RowCount == 0 ? InvalidRowHandle : Math.Max(0, Math.Min(focused, RowCount - 1));
            set
            {
                // Negative handles, which DevExpress uses for group rows and the new-item row, are
                // ignored here, as is any handle past the last row; the getter clamps the stored
                // value, so while rows exist it yields the first or last row, never an invalid
                // handle.
                if (value < 0 || value >= RowCount) return;
                focused = value;
                var g = GridControl?.Grid;
                if (g != null && !populating)
                {
                    var r = g.Rows.Cast<DataGridViewRow>().FirstOrDefault(x => Equals(x.Tag, value));
                    var c = r?.Cells.Cast<DataGridViewCell>().FirstOrDefault(x => x.Visible);
                    if (c != null && g.CurrentCell != c) { populating = true; try { g.CurrentCell = c; } finally { populating = false; } }
                }
            }
        }

        public void DeleteSelectedRows()
        {
            var g = GridControl?.Grid;
            var handles = g != null && OptionsSelection.MultiSelect && g.SelectedRows.Count > 0 ? g.SelectedRows.Cast<DataGridViewRow>().Where(r => r.Tag is int).Select(r => (int)r.Tag).ToList() : new List<int> { FocusedRowHandle };
            foreach (int h in handles.Where(h => h >= 0 && h < RowCount).OrderByDescending(h => h))
            {
                if (list[h] is DataRowView drv) drv.Row.Delete();
                else if (!list.IsFixedSize) list.RemoveAt(h);
            }
            if (focused >= RowCount) focused = RowCount - 1;
            RefreshData();
        }

        // ---- display ----

        internal void ColumnsChanged() { if (!populating) Populate(); }

        List<GridColumn> Shown => Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex).ToList();

        // The shown columns, then (with preview on) the preview field's text as a read-only column.
        List<GridColumn> ShownWith(bool preview)
        {
            var shown = Shown;
            if (preview && !string.IsNullOrEmpty(PreviewFieldName)) shown.Add(new GridColumn { FieldName = PreviewFieldName, Caption = PreviewFieldName, OptionsColumn = { AllowEdit = false } });
            return shown;
        }

        void Wire(DataGridView g)
        {
            if (wired == g) return;
            wired = g;
            g.CurrentCellDirtyStateChanged += (s, e) => { if (g.CurrentCell is DataGridViewCheckBoxCell) g.CommitEdit(DataGridViewDataErrorContexts.Commit); };
            g.CellValueChanged += (s, e) => { if (!populating && e.RowIndex >= 0) UserEdit(g.Rows[e.RowIndex], e.ColumnIndex); };
            g.CurrentCellChanged += (s, e) => { if (!populating && g.CurrentRow?.Tag is int h) FocusedRowHandle = h; };
            g.CellContentClick += (s, e) =>
            {
                if (e.RowIndex < 0 || !(g.Columns[e.ColumnIndex] is DataGridViewButtonColumn) || !(g.Columns[e.ColumnIndex].Tag is GridColumn col)) return;
                if (!(g.Rows[e.RowIndex].Tag is int h)) return;
                FocusedRowHandle = h;
                var item = col.ColumnEdit as RepositoryItemButtonEdit;
                var b = item?.Buttons.FirstOrDefault(x => x.Visible);
                if (b != null) item.RaiseButtonClick(this, b);
            };
            g.ColumnDisplayIndexChanged += (s, e) => { if (!populating) ColumnPositionChanged?.Invoke(this, EventArgs.Empty); };
            g.MouseDown += (s, e) => MouseDown?.Invoke(this, e);
        }

        void UserEdit(DataGridViewRow r, int columnIndex)
        {
            if (!(wired.Columns[columnIndex].Tag is GridColumn col) || !(r.Tag is int h)) return;
            object v = r.Cells[columnIndex].Value;
            if (col.ColumnEdit is RepositoryItemCheckEdit ce) v = v is true ? ce.ValueChecked : ce.ValueUnchecked;
            focused = h;
            CellValueChanging?.Invoke(this, new CellValueChangedEventArgs(v));
            try { SetRowCellValue(h, col.FieldName, v); }
            catch (Exception e) when (e is FormatException || e is InvalidCastException || e is OverflowException) { ShowRow(h); }
        }

        bool Editable(GridColumn c) => OptionsBehavior.Editable && !OptionsBehavior.ReadOnly && c.OptionsColumn.AllowEdit && !c.OptionsColumn.ReadOnly;

        static bool IsChecked(object v, RepositoryItemCheckEdit ce) => v is bool b ? b : v != null && v != DBNull.Value && Convert.ToString(v) == Convert.ToString(ce.ValueChecked);

        object CellText(int h, GridColumn c)
        {
            object v = GetRowCellValue(h, c.FieldName);
            if (c.ColumnEdit is RepositoryItemCheckEdit ce) return IsChecked(v, ce);
            if (c.ColumnEdit is RepositoryItemButtonEdit be && !(be is RepositoryItemPopupBase)) return ButtonText(be);
            if (c.ColumnEdit is RepositoryItemImageComboBox ic) return ic.Items.FirstOrDefault(i => Equals(Convert.ToString(i.Value), Convert.ToString(v)))?.Description ?? c.DisplayFormat.Format(v);
            return c.DisplayFormat.Format(v);
        }

        static string ButtonText(RepositoryItemButtonEdit be)
        {
            var b = be.Buttons.FirstOrDefault(x => x.Visible);
            return b == null ? "" : string.IsNullOrEmpty(b.Caption) ? (b.Kind == ButtonPredefines.Glyph ? "…" : b.Glyph) : b.Caption;
        }

        void ShowRow(int h)
        {
            var g = GridControl?.Grid;
            if (g == null || g.Columns.Count == 0) return;
            var r = h >= 0 && h < g.Rows.Count && Equals(g.Rows[h].Tag, h) ? g.Rows[h] : g.Rows.Cast<DataGridViewRow>().FirstOrDefault(x => Equals(x.Tag, h));
            if (r == null) return;
            populating = true;
            try
            {
                foreach (DataGridViewColumn dc in g.Columns) if (dc.Tag is GridColumn c) r.Cells[dc.Index].Value = CellText(h, c);
                Style(r, h);
            }
            finally { populating = false; }
            ShowFooter();
        }

        void Style(DataGridViewRow r, int h)
        {
            // Only Equal conditions with a column and a back colour take effect, each colouring
            // the whole row whatever ApplyToRow says, and a later condition that misses resets the
            // colour an earlier one set; DevExpress also evaluates the other operators and
            // appearance settings.
            foreach (var fc in FormatConditions.Where(f => f.Column != null && f.Condition == FormatConditionEnum.Equal && f.Appearance.Options.UseBackColor))
            {
                var col = fc.Column;
                var v = GetRowCellValue(h, col.FieldName);
                bool hit = v != null && (Equals(v, fc.Value1) || Convert.ToString(v) == Convert.ToString(fc.Value1) || (fc.Value1 is bool b && col.ColumnEdit is RepositoryItemCheckEdit ce && IsChecked(v, ce) == b));
                r.DefaultCellStyle.BackColor = hit ? fc.Appearance.BackColor : Color.Empty;
            }
        }

        void Populate()
        {
            var g = GridControl?.Grid;
            if (g == null || GridControl.MainView != this) return;
            Wire(g);
            populating = true;
            try
            {
                g.Rows.Clear();
                g.Columns.Clear();
                g.RowHeadersVisible = OptionsView.ShowIndicator;
                g.MultiSelect = OptionsSelection.MultiSelect;
                g.AutoSizeColumnsMode = OptionsView.ColumnAutoWidth ? DataGridViewAutoSizeColumnsMode.Fill : DataGridViewAutoSizeColumnsMode.None;
                if (OptionsView.EnableAppearanceEvenRow && !Appearance.EvenRow.BackColor.IsEmpty) g.AlternatingRowsDefaultCellStyle.BackColor = Appearance.EvenRow.BackColor;
                var shown = ShownWith(OptionsView.ShowPreview);
                foreach (var c in shown)
                {
                    DataGridViewColumn dc;
                    if (c.ColumnEdit is RepositoryItemCheckEdit) dc = new DataGridViewCheckBoxColumn();
                    else if (c.ColumnEdit is RepositoryItemButtonEdit be && !(be is RepositoryItemPopupBase))
                    {
                        dc = new DataGridViewButtonColumn();
                    }
                    else dc = new DataGridViewTextBoxColumn();
                    dc.HeaderText = c.Caption ?? c.FieldName;
                    dc.Name = c.Name ?? c.FieldName;
                    dc.Width = Math.Max(20, c.Width);
                    dc.FillWeight = Math.Max(1, c.Width);
                    dc.ReadOnly = !Editable(c) || dc is DataGridViewButtonColumn;
                    dc.SortMode = DataGridViewColumnSortMode.Automatic;
                    dc.Tag = c;
                    g.Columns.Add(dc);
                }
                if (g.Columns.Count > 0)
                {
                    var rows = new List<DataGridViewRow>();
                    for (int h = 0; h < RowCount; h++)
                    {
                        var r = new DataGridViewRow { Tag = h };
                        r.CreateCells(g, shown.Select(c => CellText(h, c)).ToArray());
                        rows.Add(r);
                    }
                    g.Rows.AddRange(rows.ToArray());
                    foreach (var r in rows) Style(r, (int)r.Tag);
                }
                if (focused >= RowCount) focused = RowCount - 1;
                if (focused < 0 && RowCount > 0) focused = 0;
                var fr = focused >= 0 && focused < g.Rows.Count ? g.Rows[focused] : null;
                if (fr != null && g.Columns.Count > 0) { g.CurrentCell = fr.Cells[0]; fr.Selected = true; }
                else g.ClearSelection();
            }
            finally { populating = false; }
            ShowFooter();
            if (!GridControl.FilterBar.ContainsFocus) ShowFilterBar(g);
        }

        void ShowFooter()
        {
            var f = GridControl?.Footer;
            if (f == null) return;
            var parts = new List<string>();
            foreach (var c in Columns)
                foreach (var s in c.Summary)
                {
                    // Count gives the row count; every other type, Average, Min and Max included,
                    // gives the decimal sum of the non-null values, where DevExpress computes each
                    // kind, so values 2, null and 5 under Average show 7. All results share one
                    // footer label instead of sitting under their columns.
                    object v = s.SummaryType == SummaryItemType.Count ? RowCount
                        : (object)Enumerable.Range(0, RowCount).Select(h => GetRowCellValue(h, s.FieldName ?? c.FieldName)).Where(x => x != null && x != DBNull.Value).Sum(x => Convert.ToDecimal(x));
                    parts.Add(string.Format(string.IsNullOrEmpty(s.DisplayFormat) ? "{0}" : s.DisplayFormat, v));
                }
            f.Text = string.Join("    ", parts);
            f.Visible = OptionsView.ShowFooter && parts.Count > 0;
        }

        // Opens a window listing the columns; ticking one shows it in the grid.
        public void ColumnsCustomization()
        {
            customization?.Close();
            var box = new CheckedListBox { Dock = DockStyle.Fill, CheckOnClick = true };
            // Unlike the DevExpress customization form, which lists hidden columns to drag back
            // onto the grid, this window lists every column allowed in it, ticked when shown, and
            // ticking or unticking changes Visible at once.
            var cols = Columns.Where(c => c.OptionsColumn.ShowInCustomizationForm).ToList();
            foreach (var c in cols) box.Items.Add(c, c.Visible);
            box.ItemCheck += (s, e) => { cols[e.Index].Visible = e.NewValue == CheckState.Checked; ColumnPositionChanged?.Invoke(this, EventArgs.Empty); };
            customization = new Form { FormBorderStyle = FormBorderStyle.SizableToolWindow, Size = new Size(220, 400), StartPosition = FormStartPosition.Manual, ShowInTaskbar = false };
            customization.Controls.Add(box);
            customization.Show(GridControl?.FindForm());
        }

        internal IEnumerable<string[]> Table()
        {
            var shown = ShownWith(OptionsPrint.PrintPreview).Where(c => !(c.ColumnEdit is RepositoryItemButtonEdit be) || be is RepositoryItemPopupBase).ToList();
            yield return shown.Select(c => c.Caption ?? c.FieldName).ToArray();
            for (int h = 0; h < RowCount; h++) yield return shown.Select(c => c.DisplayFormat.Format(GetRowCellValue(h, c.FieldName))).ToArray();
        }

        /// <summary>
        /// Writes tab-separated plain text, header line first, under whatever file name is given,
        /// whereas DevExpress writes an Excel workbook in XLS format; button columns are left out
        /// and each cell uses its column's DisplayFormat.
        /// </summary>
        public void ExportToXls(string fileName) => File.WriteAllLines(fileName, Table().Select(r => string.Join("\t", r)));

        internal void Print()
        {
            using (var ps = new XtraPrinting.PrintingSystem())
            {
                var link = new XtraPrinting.PrintableComponentLink { Component = GridControl };
                link.CreateDocument(ps);
                ps.PreviewFormEx.ShowDialog();
            }
        }
    }
}
