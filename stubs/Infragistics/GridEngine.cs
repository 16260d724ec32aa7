// Stand-in for Infragistics.Win.UltraWinGrid (Infragistics WinForms grids): the binding engine that
// UltraGrid, UltraCombo and UltraDropDown share, and the grid event arguments. It resolves the
// DataSource/DataMember to a list, builds bands/columns from its properties (merging the bands the
// designer serialized), keeps the rows, and raises InitializeLayout/InitializeRow.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    /// <summary>
    /// Resolves the DataSource and DataMember through ListBindingHelper, merges serialized bands by
    /// key or position, and raises InitializeLayout and then InitializeRow, but the engine itself
    /// draws nothing: its view methods are empty hooks that do something only in a subclass that
    /// overrides them, and sorting, deleting and nesting are narrower than in Infragistics.
    /// </summary>
    public class InitializeLayoutEventArgs : EventArgs
    {
        public InitializeLayoutEventArgs(UltraGridLayout layout) { Layout = layout; }
        public UltraGridLayout Layout { get; }
    }
    public delegate void InitializeLayoutEventHandler(object sender, InitializeLayoutEventArgs e);

    public class InitializeRowEventArgs : EventArgs
    {
        /// <summary>
        /// The reInitialize argument is dropped, so unlike Infragistics, whose arguments expose it
        /// as ReInitialize, a handler cannot tell a row's first initialization from a repeat after
        /// an item change.
        /// </summary>
        public InitializeRowEventArgs(UltraGridRow row, bool reInitialize) { Row = row; }
        public UltraGridRow Row { get; }
    }
    public delegate void InitializeRowEventHandler(object sender, InitializeRowEventArgs e);

    public class CellEventArgs : EventArgs
    {
        public CellEventArgs(UltraGridCell cell) { Cell = cell; }
        public UltraGridCell Cell { get; }
    }
    public delegate void CellEventHandler(object sender, CellEventArgs e);

    public class BeforeCellUpdateEventArgs : CancelEventArgs
    {
        public BeforeCellUpdateEventArgs(UltraGridCell cell, object newValue) { Cell = cell; NewValue = newValue; }
        public UltraGridCell Cell { get; }
        public object NewValue { get; }
    }
    public delegate void BeforeCellUpdateEventHandler(object sender, BeforeCellUpdateEventArgs e);

    public class RowEventArgs : EventArgs
    {
        public RowEventArgs(UltraGridRow row) { Row = row; }
        public UltraGridRow Row { get; }
    }
    public delegate void RowEventHandler(object sender, RowEventArgs e);

    public class DoubleClickRowEventArgs : EventArgs
    {
        public DoubleClickRowEventArgs(UltraGridRow row) { Row = row; }
        public UltraGridRow Row { get; }
    }
    public delegate void DoubleClickRowEventHandler(object sender, DoubleClickRowEventArgs e);

    public class BeforeRowsDeletedEventArgs : CancelEventArgs
    {
        public BeforeRowsDeletedEventArgs(UltraGridRow[] rows, bool displayPromptMsg) { Rows = rows; DisplayPromptMsg = displayPromptMsg; }
        public UltraGridRow[] Rows { get; }
        public bool DisplayPromptMsg { get; set; }
    }
    public delegate void BeforeRowsDeletedEventHandler(object sender, BeforeRowsDeletedEventArgs e);

    public class AfterSelectChangeEventArgs : EventArgs
    {
        public AfterSelectChangeEventArgs(Type type) { Type = type; }
        public Type Type { get; }
    }
    public delegate void AfterSelectChangeEventHandler(object sender, AfterSelectChangeEventArgs e);

    public class RowSelectedEventArgs : EventArgs
    {
        public RowSelectedEventArgs(UltraGridRow row) { Row = row; }
        public UltraGridRow Row { get; }
    }
    public delegate void RowSelectedEventHandler(object sender, RowSelectedEventArgs e);

    public class ErrorEventArgs : CancelEventArgs
    {
        /// <summary>
        /// The exception is dropped, unlike Infragistics, whose error arguments carry the error's
        /// text and details to the handler.
        /// </summary>
        public ErrorEventArgs(Exception ex) { }
    }
    public delegate void ErrorEventHandler(object sender, ErrorEventArgs e);

    // The list, bands and rows of one grid; views derive from it to show them.
    internal class GridEngine
    {
        internal readonly object Owner;
        object dataSource; string dataMember = "";
        IList list;
        IBindingList watched;
        bool bound;
        internal bool IsBound { get { return bound; } }
        public UltraGridLayout Layout { get; private set; }
        public RowsCollection Rows { get; }

        public event InitializeLayoutEventHandler InitializeLayout;
        public event InitializeRowEventHandler InitializeRow;
        public event BeforeCellUpdateEventHandler BeforeCellUpdate;
        public event CellEventHandler AfterCellUpdate;

        public GridEngine(object owner)
        {
            Owner = owner;
            Layout = new UltraGridLayout { Grid = this };
            Rows = new RowsCollection(this, null, null, () => list);
        }

        public IList List { get { return list; } }
        public object DataSource { get { return dataSource; } set { SetDataBinding(value, dataMember); } }
        public string DataMember { get { return dataMember; } set { SetDataBinding(dataSource, value); } }

        public void SetDataBinding(object ds, string dm)
        {
            dataSource = ds; dataMember = dm ?? "";
            if (initializing) bindPending = true; else Bind();
        }

        // Between BeginInit and EndInit (designer code) binding waits until the layout is complete.
        bool initializing, bindPending;
        internal void BeginInit() { initializing = true; }
        internal bool EndInit()
        {
            initializing = false;
            if (!bindPending) return false;
            bindPending = false;
            Bind();
            return true;
        }

        static bool IsChildList(PropertyDescriptor pd)
        {
            Type t = pd.PropertyType;
            return typeof(IList).IsAssignableFrom(t) && !t.IsArray;
        }

        // The application's rules are found on a background thread that changes the bound list
        // (WinForms binding in the grid view hears those changes on that thread): a bind that
        // meets such a change is made again.
        public void Bind()
        {
            for (int tries = 1; ; tries++)
                try { BindList(); return; }
                catch (InvalidOperationException) when (tries < 5) { System.Threading.Thread.Sleep(50); }
        }

        void BindList()
        {
            if (watched != null) { watched.ListChanged -= OnListChanged; watched = null; }
            string dm = dataMember;
            if (dataSource is DataSet set && string.IsNullOrEmpty(dm) && set.Tables.Count > 0) dm = set.Tables[0].TableName;
            try { list = dataSource == null ? null : ListBindingHelper.GetList(dataSource, dm) as IList; }
            catch (ArgumentException) { list = null; }   // a DataMember the source does not have shows no rows
            watched = list as IBindingList;
            if (watched != null) watched.ListChanged += OnListChanged;

            var bands = new List<UltraGridBand>();
            PropertyDescriptorCollection props = list == null ? PropertyDescriptorCollection.Empty : ListBindingHelper.GetListItemProperties(list);
            string rootKey = dm;
            if (string.IsNullOrEmpty(rootKey)) rootKey = list is DataView dv ? dv.Table?.TableName ?? "" : list?.GetType().Name ?? "";
            BuildBand(rootKey, props, null, null, list as ITypedList, new PropertyDescriptor[0], bands, 0);
            Layout.Bands.List.Clear();
            Layout.Bands.List.AddRange(bands);
            bound = true;
            Rows.SetBand(bands[0]);
            InitializeLayout?.Invoke(Owner, new InitializeLayoutEventArgs(Layout));
            OnBound();
            var unused = Rows.List;  // creates the rows and fires InitializeRow
        }

        // accessors: the chain of list properties from the root list down to this band (for ITypedList).
        UltraGridBand BuildBand(string key, PropertyDescriptorCollection props, UltraGridBand parent, PropertyDescriptor relation,
            ITypedList root, PropertyDescriptor[] accessors, List<UltraGridBand> bands, int depth)
        {
            int index = bands.Count;
            var presets = Layout.BandsSerializer.Presets;
            UltraGridBand band = Layout.Bands.List.FirstOrDefault(b => b.ParentBand == parent && string.Equals(b.Key, key, StringComparison.OrdinalIgnoreCase))
                ?? presets.FirstOrDefault(b => string.Equals(b.Key, key, StringComparison.OrdinalIgnoreCase))
                ?? (index < presets.Count && !bands.Contains(presets[index]) && (string.IsNullOrEmpty(presets[index].Key) || index == 0) ? presets[index] : null)
                ?? (index < Layout.Bands.List.Count && Layout.Bands.List[index].ParentBand == parent && !bands.Contains(Layout.Bands.List[index]) ? Layout.Bands.List[index] : null)
                ?? new UltraGridBand(key, parent == null ? -1 : parent.Index);
            if (string.IsNullOrEmpty(band.Key)) band.Key = key;
            band.Layout = Layout; band.ParentBand = parent; band.RelationDescriptor = relation;
            bands.Add(band);
            bool hideNew = Layout.NewColumnLoadStyle == NewColumnLoadStyle.Hide;
            foreach (var col in band.Columns.List) col.Descriptor = null;
            foreach (PropertyDescriptor pd in props)
            {
                if (IsChildList(pd)) continue;
                var col = band.Columns.Find(pd.Name);
                if (col == null) { col = new UltraGridColumn(pd.Name); band.Columns.AddInternal(col); if (hideNew) col.Hidden = true; }
                col.Descriptor = pd;
            }
            foreach (var col in band.Columns.List) col.Band = band;
            // Child bands stop at depth 4, five levels in all, a fixed limit, unlike Infragistics,
            // where the layout's MaxBandDepth setting governs how deep bands go.
            if (depth < 4)
                foreach (PropertyDescriptor pd in props)
                {
                    if (!IsChildList(pd)) continue;
                    var chain = accessors.Concat(new[] { pd }).ToArray();
                    PropertyDescriptorCollection childProps;
                    if (root != null) childProps = root.GetItemProperties(chain);
                    else
                    {
                        // A list's items are of its typed indexer's type; a list of untyped items (a
                        // Collection) makes no band. (ListBindingHelper, given the list's Type, took
                        // the Type for the list and gave the properties of System.Type.)
                        Type item = pd.PropertyType.GetProperties().FirstOrDefault(p => p.GetIndexParameters().Length == 1 && p.PropertyType != typeof(object))?.PropertyType;
                        if (item == null) continue;
                        childProps = TypeDescriptor.GetProperties(item);
                    }
                    BuildBand(pd.Name, childProps, band, pd, root, chain, bands, depth + 1);
                }
            return band;
        }

        void OnListChanged(object sender, ListChangedEventArgs e)
        {
            // A list changed on another thread (the application's rules are found on a background
            // thread) is shown on the control's own thread, as WinForms binding requires.
            var control = Owner as System.Windows.Forms.Control;
            if (control != null && control.IsHandleCreated && control.InvokeRequired)
            { control.BeginInvoke(new ListChangedEventHandler(OnListChanged), sender, e); return; }
            if (e.ListChangedType == ListChangedType.PropertyDescriptorAdded || e.ListChangedType == ListChangedType.PropertyDescriptorDeleted
                || e.ListChangedType == ListChangedType.PropertyDescriptorChanged)
            { Bind(); return; }
            Rows.Reset();
            var rows = Rows.List;
            if (e.ListChangedType == ListChangedType.ItemChanged && e.NewIndex >= 0 && e.NewIndex < rows.Count)
                InitializeRow?.Invoke(Owner, new InitializeRowEventArgs(rows[e.NewIndex], true));
            RowsChanged();
        }

        internal void RowsCreated(List<UltraGridRow> rows)
        {
            if (!bound || InitializeRow == null) return;
            foreach (var r in rows) InitializeRow(Owner, new InitializeRowEventArgs(r, false));
        }

        internal void FireInitializeRow(UltraGridRow row, bool reinit) { InitializeRow?.Invoke(Owner, new InitializeRowEventArgs(row, reinit)); }

        // Sets a cell's value as an edit would: BeforeCellUpdate (may cancel), store, AfterCellUpdate.
        internal virtual void SetCellValue(UltraGridCell cell, object value, bool fire)
        {
            if (fire && BeforeCellUpdate != null)
            {
                var b = new BeforeCellUpdateEventArgs(cell, value);
                BeforeCellUpdate(Owner, b);
                if (b.Cancel) return;
            }
            cell.Store(value);
            cell.DataChanged = true;
            RefreshRow(cell.Row);
            if (fire) AfterCellUpdate?.Invoke(Owner, new CellEventArgs(cell));
        }
        internal bool FireBeforeCellUpdate(UltraGridCell cell, object value)
        {
            if (BeforeCellUpdate == null) return false;
            var b = new BeforeCellUpdateEventArgs(cell, value);
            BeforeCellUpdate(Owner, b);
            return b.Cancel;
        }
        internal void FireAfterCellUpdate(UltraGridCell cell) { AfterCellUpdate?.Invoke(Owner, new CellEventArgs(cell)); }

        // Removes the rows from their lists (DataRowView/IList); the view asks BeforeRowsDeleted first.
        internal virtual bool DeleteRows(UltraGridRow[] rows, bool prompt)
        {
            foreach (var r in rows)
            {
                if (r.ListObject is DataRowView drv) drv.Delete();
                else if (r.Owner != null)
                {
                    IList l = r.Band?.ParentBand == null ? list : r.Band.RelationDescriptor?.GetValue(r.ParentRow.ListObject) as IList;
                    if (l != null && !l.IsReadOnly && !l.IsFixedSize) l.Remove(r.ListObject);
                }
            }
            Rows.Reset();
            RowsChanged();
            return true;
        }

        // ---- what a view shows; the plain engine has no view.
        protected virtual void OnBound() { }
        internal virtual void LayoutChanged() { }
        internal virtual void ColumnChanged(UltraGridColumn col) { }
        internal virtual void ColumnsChanged() { }
        internal virtual void RowsChanged() { }
        internal virtual void RefreshRow(UltraGridRow row) { }
        internal virtual void RowHiddenChanged(UltraGridRow row) { }
        internal virtual void CellEditorChanged(UltraGridCell cell) { }
        internal virtual void SortBy(List<UltraGridColumn> cols)
        {
            // Only a DataView source is sorted, through its Sort string, for example
            // "[Name],[Date] DESC"; any other list keeps its own order, unlike Infragistics, which
            // sorts the rows of any bound list itself.
            if (list is DataView dv && cols.Count > 0)
                dv.Sort = string.Join(",", cols.Select(c => "[" + c.Key + "]" + (c.SortIndicator == SortIndicator.Descending ? " DESC" : "")));
            Rows.Reset(); RowsChanged();
        }
        internal virtual void AutoResizeColumn(UltraGridColumn col) { }
        internal virtual UltraGridRow ActiveRow { get { return activeRow; } set { ActivateRow(value); } }
        UltraGridRow activeRow;
        internal virtual void ActivateRow(UltraGridRow row) { activeRow = row; }
        /// <summary>
        /// The plain engine has no active cell: it always reads as null and a set is ignored.
        /// </summary>
        internal virtual UltraGridCell ActiveCell { get { return null; } set { } }
        internal virtual void ActivateCell(UltraGridCell cell) { ActivateRow(cell?.Row); }
        readonly List<UltraGridRow> selected = new List<UltraGridRow>();
        internal virtual bool IsRowSelected(UltraGridRow row) { return selected.Contains(row); }
        internal virtual void SelectRow(UltraGridRow row, bool value) { selected.Remove(row); if (value) selected.Add(row); }
        internal virtual List<UltraGridRow> SelectedRowList() { return selected.Where(r => Rows.IsKnown(r) || r.Band?.ParentBand != null).ToList(); }
        internal virtual void ClearSelection() { selected.Clear(); }
        internal virtual bool IsCellSelected(UltraGridCell cell) { return false; }
        internal virtual void SelectCell(UltraGridCell cell, bool value) { }
        internal virtual List<UltraGridCell> SelectedCellList() { return new List<UltraGridCell>(); }
        /// <summary>
        /// No cell is ever in edit here, so there is no editing text and the caller gets null.
        /// </summary>
        internal virtual string EditingText(UltraGridCell cell) { return null; }
        internal virtual UltraGridRow FirstDisplayedRow() { return Rows.Count > 0 ? Rows[0] : null; }
        internal virtual void ScrollRowIntoView(UltraGridRow row, bool first) { }
        internal virtual void ScrollRows(RowScrollAction action) { }

        // Value/text pairs of the rows, for UltraDropDown and UltraCombo used as value lists.
        internal IList<ValueListItem> Items(string valueMember, string displayMember)
        {
            var result = new List<ValueListItem>();
            if (list == null) return result;
            var props = ListBindingHelper.GetListItemProperties(list);
            PropertyDescriptor vp = string.IsNullOrEmpty(valueMember) ? null : props.Find(valueMember, true);
            PropertyDescriptor dp = string.IsNullOrEmpty(displayMember) ? vp : props.Find(displayMember, true);
            foreach (object item in list)
            {
                object v = vp == null ? item : vp.GetValue(item);
                object d = dp == null ? item : dp.GetValue(item);
                result.Add(new ValueListItem(v, d == null || d is DBNull ? "" : d.ToString()));
            }
            return result;
        }
    }
}
