// Stand-in for Infragistics.Win.UltraWinGrid.UltraGrid (Infragistics WinForms grid): shows band 0 of
// its DataSource in a DataGridView and turns the user's edits, clicks, activations, selections and
// deletions into the grid events the forms handle. Child bands are reached through the rows.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    public class UltraGrid : Control, ISupportInitialize
    {
        internal readonly DataGridView View;
        readonly Label caption;
        readonly DgvEngine engine;

        public UltraGrid()
        {
            View = NewView(DockStyle.Fill);
            caption = new Label { Dock = DockStyle.Top, Height = 18, Visible = false, TextAlign = ContentAlignment.MiddleCenter, BackColor = SystemColors.ActiveCaption, ForeColor = SystemColors.ActiveCaptionText };
            Controls.Add(View);
            Controls.Add(caption);
            engine = new DgvEngine(this);
            Selected = new Selected(engine);
            Layouts = new UltraGridLayoutsCollection();
        }

        static DataGridView NewView(DockStyle dock)
        {
            return new GridView
            {
                Dock = dock,
                AutoGenerateColumns = false,
                AllowUserToAddRows = false,
                AllowUserToResizeRows = false,
                SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                RowHeadersWidth = 24,
                BackgroundColor = SystemColors.Window,
            };
        }

        // A child band's view goes below the views above it, with a splitter between; it takes a
        // third of the grid, so a small grid's own rows keep their room.
        internal DataGridView AddLevelView()
        {
            var v = NewView(DockStyle.Bottom);
            v.Height = Height / 3;
            var split = new Splitter { Dock = DockStyle.Bottom, Height = 4, Tag = v };
            Controls.Add(split); Controls.SetChildIndex(caption, Controls.Count - 1);
            Controls.Add(v); Controls.SetChildIndex(caption, Controls.Count - 1);
            return v;
        }
        internal void RemoveLevelView(DataGridView v)
        {
            foreach (Control c in Controls.Cast<Control>().Where(c => c == v || c.Tag == v).ToList()) { Controls.Remove(c); c.Dispose(); }
        }

        // ---- data
        // The grid binds again when it is given another source, not the one it shows (a form's
        // binding reads the same list back into it whenever its owner reports a change).
        [Bindable(true)]
        public object DataSource { get { return engine.DataSource; } set { if (value != engine.DataSource) engine.DataSource = value; } }
        public string DataMember { get { return engine.DataMember; } set { engine.DataMember = value; } }
        public void SetDataBinding(object dataSource, string dataMember) { engine.SetDataBinding(dataSource, dataMember); }
        public void SetDataBinding(object dataSource, string dataMember, bool hideNewColumns) { engine.SetDataBinding(dataSource, dataMember); }
        public void DataBind() { engine.Bind(); }
        public UltraGridLayout DisplayLayout { get { return engine.Layout; } }
        public UltraGridLayoutsCollection Layouts { get; }
        public RowsCollection Rows { get { return engine.Rows; } }
        public Selected Selected { get; }
        public UltraGridRow ActiveRow { get { return engine.ActiveRow; } set { engine.ActivateRow(value); } }
        public UltraGridCell ActiveCell { get { return engine.ActiveCell; } set { engine.ActivateCell(value); } }
        public bool UpdateData()
        {
            View.EndEdit();
            if (ActiveRow?.ListObject is IEditableObject row) row.EndEdit();
            return true;
        }
        public void BeginUpdate() { View.SuspendLayout(); }
        public void EndUpdate() { View.ResumeLayout(); View.Invalidate(); }
        public void EndUpdate(bool invalidate) { EndUpdate(); }
        public bool PerformAction(UltraGridAction action)
        {
            if (action == UltraGridAction.EnterEditMode) return View.BeginEdit(true);
            if (action == UltraGridAction.ExitEditMode) return View.EndEdit();
            return false;
        }
        public bool PerformAction(UltraGridAction action, bool shift, bool ctrl) { return PerformAction(action); }

        public override string Text
        {
            get { return base.Text; }
            set { base.Text = value; caption.Text = value; caption.Visible = !string.IsNullOrEmpty(value); }
        }
        public UIElementBorderStyle BorderStyle { get; set; }
        public DefaultableBoolean UseOsThemes { get; set; }
        public bool UseFlatMode { get; set; }

        public void BeginInit() { engine.BeginInit(); }
        public void EndInit() { if (!engine.EndInit()) engine.ApplyPresetsToView(); }

        // ---- events
        public event InitializeLayoutEventHandler InitializeLayout { add { engine.InitializeLayout += value; } remove { engine.InitializeLayout -= value; } }
        public event InitializeRowEventHandler InitializeRow { add { engine.InitializeRow += value; } remove { engine.InitializeRow -= value; } }
        public event BeforeCellUpdateEventHandler BeforeCellUpdate { add { engine.BeforeCellUpdate += value; } remove { engine.BeforeCellUpdate -= value; } }
        public event CellEventHandler AfterCellUpdate { add { engine.AfterCellUpdate += value; } remove { engine.AfterCellUpdate -= value; } }
        public event CellEventHandler CellChange;
        public event CellEventHandler ClickCellButton;
        public event RowEventHandler BeforeRowActivate;
        public event EventHandler AfterRowActivate;
        public event RowEventHandler AfterRowInsert;
        public event DoubleClickRowEventHandler DoubleClickRow;
        public event BeforeRowsDeletedEventHandler BeforeRowsDeleted;
        public event AfterSelectChangeEventHandler AfterSelectChange;
        public event ErrorEventHandler Error;

        internal void OnCellChange(UltraGridCell c) { CellChange?.Invoke(this, new CellEventArgs(c)); }
        internal void OnClickCellButton(UltraGridCell c) { ClickCellButton?.Invoke(this, new CellEventArgs(c)); }
        internal void OnBeforeRowActivate(UltraGridRow r) { BeforeRowActivate?.Invoke(this, new RowEventArgs(r)); }
        internal void OnAfterRowActivate() { AfterRowActivate?.Invoke(this, EventArgs.Empty); }
        internal void OnAfterRowInsert(UltraGridRow r) { AfterRowInsert?.Invoke(this, new RowEventArgs(r)); }
        internal void OnDoubleClickRow(UltraGridRow r) { DoubleClickRow?.Invoke(this, new DoubleClickRowEventArgs(r)); }
        internal BeforeRowsDeletedEventArgs OnBeforeRowsDeleted(UltraGridRow[] rows, bool prompt)
        { var e = new BeforeRowsDeletedEventArgs(rows, prompt); BeforeRowsDeleted?.Invoke(this, e); return e; }
        internal void OnAfterSelectChange(Type t) { AfterSelectChange?.Invoke(this, new AfterSelectChangeEventArgs(t)); }
        internal bool OnError(Exception ex, UltraGridCell cell)
        {
            if (Error == null) return false;
            Error(this, new ErrorEventArgs(ex)); return true;
        }
        internal void ForwardMouseDown(MouseEventArgs e) { OnMouseDown(e); }
        internal void ForwardMouseUp(MouseEventArgs e) { OnMouseUp(e); }
        internal void ForwardMouseClick(MouseEventArgs e) { OnMouseClick(e); }
        internal void ForwardClick(EventArgs e) { OnClick(e); }
        internal void ForwardDoubleClick(EventArgs e) { OnDoubleClick(e); }
        internal void ForwardKeyDown(KeyEventArgs e) { OnKeyDown(e); }
        internal void ForwardKeyPress(KeyPressEventArgs e) { OnKeyPress(e); }
        internal void ForwardKeyUp(KeyEventArgs e) { OnKeyUp(e); }
        internal void ForwardMouseMove(MouseEventArgs e) { OnMouseMove(e); }
        internal void ForwardGotFocus(EventArgs e) { OnGotFocus(e); }
    }

    // The engine's bands shown in DataGridViews: band 0 fills the grid; with a multi-band layout each
    // first child band shows, below its parent, the child rows of the parent's active row.
    internal class DgvEngine : GridEngine
    {
        readonly UltraGrid grid;
        internal readonly List<GridLevel> Levels = new List<GridLevel>();
        internal GridLevel ActiveLevel;
        internal bool Building;

        public DgvEngine(UltraGrid g) : base(g)
        {
            grid = g;
            var top = new GridLevel(this, g, g.View, 0);
            Levels.Add(top);
            ActiveLevel = top;
        }

        internal GridLevel LevelOf(UltraGridBand band) { return band == null ? null : Levels.FirstOrDefault(l => l.Band == band); }
        GridLevel Top { get { return Levels[0]; } }

        // The chain of first child bands under band 0, when the layout shows more than one band and
        // rows can be expanded.
        List<UltraGridBand> ShownBands()
        {
            var list = new List<UltraGridBand>();
            var b = Layout.Bands.Count > 0 ? Layout.Bands[0] : Layout.BandsSerializer.Presets.FirstOrDefault();
            if (b != null) list.Add(b);
            while (b != null && Layout.ViewStyle != ViewStyle.SingleBand && Layout.Bands.Count > 0)
            {
                var expand = b.Override.ExpansionIndicator != ShowExpansionIndicator.Default ? b.Override.ExpansionIndicator : Layout.Override.ExpansionIndicator;
                if (expand == ShowExpansionIndicator.Never) break;
                b = Layout.Bands.List.FirstOrDefault(x => x.ParentBand == b && !x.Hidden);
                if (b != null) list.Add(b);
            }
            return list;
        }

        void Arrange()
        {
            var bands = ShownBands();
            while (Levels.Count > Math.Max(1, bands.Count)) { var l = Levels[Levels.Count - 1]; Levels.RemoveAt(Levels.Count - 1); grid.RemoveLevelView(l.V); }
            while (Levels.Count < bands.Count) Levels.Add(new GridLevel(this, grid, grid.AddLevelView(), Levels.Count));
            for (int i = 0; i < Levels.Count; i++) Levels[i].Band = i < bands.Count ? bands[i] : null;
            if (!Levels.Contains(ActiveLevel)) ActiveLevel = Top;
        }

        protected override void OnBound()
        {
            Building = true;
            try
            {
                Arrange();
                Top.SetSource(List);
                for (int i = 1; i < Levels.Count; i++) Levels[i].SetSource(Levels[i].ChildList());
            }
            finally { Building = false; }
            foreach (var l in Levels) l.LastActive = null;
        }

        // Designer columns show (empty) until data is bound.
        internal void ApplyPresetsToView()
        {
            if (List == null && Top.V.Columns.Count == 0 && Layout.BandsSerializer.Presets.Count > 0)
            {
                Building = true;
                try { Arrange(); Top.BuildColumns(); Top.ApplyLayout(); }
                finally { Building = false; }
            }
        }

        // The rows below a level follow its active row.
        internal void ParentRowChanged(GridLevel parent)
        {
            int i = Levels.IndexOf(parent);
            if (i < 0 || i + 1 >= Levels.Count) return;
            var child = Levels[i + 1];
            Building = true;
            try { child.SetSource(child.ChildList()); }
            finally { Building = false; }
            child.LastActive = null;
            ParentRowChanged(child);
        }

        internal override void LayoutChanged() { if (!Building) foreach (var l in Levels) l.ApplyLayout(); }
        internal override void ColumnChanged(UltraGridColumn col) { LevelOf(col.Band)?.ColumnChanged(col); }
        internal override void ColumnsChanged()
        {
            if (Building) return;
            Building = true;
            try { foreach (var l in Levels) if (!l.V.IsCurrentCellInEditMode) { l.BuildColumns(); l.ApplyLayout(); } }
            finally { Building = false; }
        }
        internal override void RowsChanged()
        {
            foreach (var l in Levels) l.V.Invalidate();
            if (Levels.Count > 1 && !Building) ParentRowChanged(Top);
        }
        internal override void RefreshRow(UltraGridRow row) { LevelOf(row?.Band)?.RefreshRow(row); }
        internal override void RowHiddenChanged(UltraGridRow row) { LevelOf(row.Band)?.RowHiddenChanged(); }
        internal override void CellEditorChanged(UltraGridCell cell) { LevelOf(cell.Band)?.CellEditorChanged(cell); }
        internal override void AutoResizeColumn(UltraGridColumn col) { LevelOf(col.Band)?.AutoResizeColumn(col); }
        internal override string EditingText(UltraGridCell cell) { return LevelOf(cell.Band)?.EditingText(cell); }

        internal override bool DeleteRows(UltraGridRow[] rows, bool prompt)
        {
            if (rows.Length == 0) return false;
            var args = grid.OnBeforeRowsDeleted(rows, prompt);
            if (args.Cancel) return false;
            if (args.DisplayPromptMsg && MessageBox.Show("You have selected " + rows.Length + " row(s) for deletion.\nChoose Yes to delete or No to exit.", "Delete Rows", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) != DialogResult.Yes)
                return false;
            base.DeleteRows(rows, prompt);
            return true;
        }

        internal override void SortBy(List<UltraGridColumn> cols)
        {
            if (!Top.SortBy(cols)) base.SortBy(cols);
        }

        // ---- activation and selection
        // A row activated before its view shows rows (no binding context yet) stays the active row.
        internal UltraGridRow PendingActive;
        internal override UltraGridRow ActiveRow
        {
            get { return ActiveLevel.CurrentRow() ?? PendingActive; }
            set { ActivateRow(value); }
        }
        internal override void ActivateRow(UltraGridRow row)
        {
            PendingActive = null;
            if (row == null) { ActiveLevel.V.CurrentCell = null; return; }
            var level = LevelOf(row.Band);
            if (level == null) return;
            if (row.ParentRow != null && level.Index > 0) ActivateRow(row.ParentRow);
            if (!level.Activate(row)) PendingActive = row;
        }
        internal override UltraGridCell ActiveCell
        {
            get { return ActiveLevel.CurrentCell(); }
            set { ActivateCell(value); }
        }
        internal override void ActivateCell(UltraGridCell cell)
        {
            if (cell == null) return;
            ActivateRow(cell.Row);
            LevelOf(cell.Band)?.ActivateCell(cell);
        }
        internal override bool IsRowSelected(UltraGridRow row)
        {
            var l = LevelOf(row?.Band);
            int i = l == null ? -1 : l.RowIndexOf(row);
            return i >= 0 ? l.Picked && l.V.Rows[i].Selected : base.IsRowSelected(row);
        }
        internal override void SelectRow(UltraGridRow row, bool value)
        {
            var l = LevelOf(row?.Band);
            int i = l == null ? -1 : l.RowIndexOf(row);
            if (i >= 0) { if (!l.Picked) l.V.ClearSelection(); l.Picked = true; l.V.Rows[i].Selected = value; } else base.SelectRow(row, value);
        }
        internal override List<UltraGridRow> SelectedRowList()
        {
            // As in one grid, a selection holds rows of one band: the band last worked in.
            var rows = ActiveLevel.SelectedRows().ToList();
            rows.AddRange(base.SelectedRowList().Where(r => !rows.Contains(r)));
            return rows;
        }
        internal override void ClearSelection() { foreach (var l in Levels) l.V.ClearSelection(); base.ClearSelection(); }
        internal override bool IsCellSelected(UltraGridCell cell) { var vc = LevelOf(cell.Band)?.ViewCell(cell); return vc != null && vc.Selected; }
        internal override void SelectCell(UltraGridCell cell, bool value) { var vc = LevelOf(cell.Band)?.ViewCell(cell); if (vc != null) vc.Selected = value; }
        internal override List<UltraGridCell> SelectedCellList() { return ActiveLevel.SelectedCells().ToList(); }
        internal override UltraGridRow FirstDisplayedRow() { return Top.RowAt(Top.V.FirstDisplayedScrollingRowIndex); }
        internal override void ScrollRowIntoView(UltraGridRow row, bool first)
        {
            var l = LevelOf(row?.Band);
            int i = l == null ? -1 : l.RowIndexOf(row);
            if (i >= 0) l.V.FirstDisplayedScrollingRowIndex = i;
        }
        internal override void ScrollRows(RowScrollAction action)
        {
            var V = Top.V;
            if (V.Rows.Count == 0) return;
            int i = Math.Max(0, V.FirstDisplayedScrollingRowIndex);
            int page = Math.Max(1, V.DisplayedRowCount(false));
            switch (action)
            {
                case RowScrollAction.LineDown: i++; break;
                case RowScrollAction.LineUp: i--; break;
                case RowScrollAction.PageDown: i += page; break;
                case RowScrollAction.PageUp: i -= page; break;
                case RowScrollAction.Top: i = 0; break;
                case RowScrollAction.Bottom: i = V.Rows.Count - 1; break;
            }
            V.FirstDisplayedScrollingRowIndex = Math.Max(0, Math.Min(V.Rows.Count - 1, i));
        }
        internal bool FireBeforeUpdate(UltraGridCell c, object v) { return FireBeforeCellUpdate(c, v); }
        internal void FireAfterUpdate(UltraGridCell c) { FireAfterCellUpdate(c); }
    }

    // A band's DataGridView whose add row adds one item to the list when the user starts an edit
    // there, through the view's currency manager: the item's row comes before the add row and
    // takes the edit. (Mono's view swapped its add row for a new item as the add row was entered:
    // the current cell was lost, and a Tab or click after an edit there added a second item.)
    internal class GridView : DataGridView
    {
        internal Action<DataGridViewRow> RowAdded;
        internal CurrencyManager Manager { get { return DataSource == null || BindingContext == null ? null : BindingContext[DataSource, DataMember] as CurrencyManager; } }
        // The view binds its list as its window is made, and moves to the list's current row meanwhile.
        internal bool Binding;
        protected override void OnHandleCreated(EventArgs e) { Binding = true; try { base.OnHandleCreated(e); } finally { Binding = false; } }

        // Entering the add row leaves it the current row (the manager's position stays on the last item).
        protected override void OnUserAddedRow(DataGridViewRowEventArgs e)
        {
            if (Manager == null) { base.OnUserAddedRow(e); return; }
            if (CurrentCellAddress.Y != NewRowIndex) CurrentCell = Rows[NewRowIndex].Cells[Math.Max(0, CurrentCellAddress.X)];
        }

        protected override void OnCellBeginEdit(DataGridViewCellCancelEventArgs e)
        {
            var cm = Manager;
            if (cm == null || e.RowIndex < 0 || e.RowIndex != NewRowIndex) { base.OnCellBeginEdit(e); return; }
            e.Cancel = true;
            cm.AddNew();
            RowAdded?.Invoke(Rows[NewRowIndex]);
            if (CurrentCellAddress.Y == NewRowIndex - 1) BeginEdit(true);
        }
    }

    // One band's DataGridView: its columns, the rows it shows and the view events it turns into grid events.
    // A cell whose bound getter throws shows empty, and the grid goes on painting.
    internal class SafeTextCell : DataGridViewTextBoxCell
    {
        protected override object GetValue(int rowIndex)
        {
            try { return base.GetValue(rowIndex); }
            catch (System.Reflection.TargetInvocationException) { return null; }
        }
        // A column's Format shows only in a cell not in edit mode: a number is edited as the number
        // (its formatted text, "$10,000.00", was no value to read back).
        public override void InitializeEditingControl(int rowIndex, object initialFormattedValue, DataGridViewCellStyle dataGridViewCellStyle)
        {
            object v = GetValue(rowIndex);
            if (!string.IsNullOrEmpty(dataGridViewCellStyle.Format) && v is IConvertible n && n.GetTypeCode() >= TypeCode.SByte && n.GetTypeCode() <= TypeCode.Decimal)
                initialFormattedValue = n.ToString(null);
            base.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle);
        }
        // An "&" in a value is shown as it is, not taken for a mnemonic prefix (Mono's cell drew
        // "Hoosier Power & Light" as "Hoosier Power  Light").
        protected override void Paint(Graphics graphics, Rectangle clipBounds, Rectangle cellBounds, int rowIndex, DataGridViewElementStates cellState, object value, object formattedValue, string errorText, DataGridViewCellStyle cellStyle, DataGridViewAdvancedBorderStyle advancedBorderStyle, DataGridViewPaintParts paintParts)
        {
            base.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, (formattedValue as string)?.Replace("&", "&&") ?? formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts);
        }
    }

    // A drop-down cell of a value list: shows an item's text for its value and takes the value of
    // the text chosen (Mono's combo cell shows and parses the value itself).
    internal class ValueListCell : DataGridViewComboBoxCell
    {
        IEnumerable<ValueListItem> ListItems()
        {
            return ((DataSource ?? (OwningColumn as DataGridViewComboBoxColumn)?.DataSource) as System.Collections.IEnumerable)?.OfType<ValueListItem>() ?? Enumerable.Empty<ValueListItem>();
        }
        protected override object GetFormattedValue(object value, int rowIndex, ref DataGridViewCellStyle cellStyle, TypeConverter valueTypeConverter, TypeConverter formattedValueTypeConverter, DataGridViewDataErrorContexts context)
        {
            var item = value == null ? null : ListItems().FirstOrDefault(i => Equals(i.DataValue, value) || (i.DataValue != null && i.DataValue.ToString() == value.ToString()));
            return item != null ? item.DisplayText : base.GetFormattedValue(value, rowIndex, ref cellStyle, valueTypeConverter, formattedValueTypeConverter, context);
        }
        public override object ParseFormattedValue(object formattedValue, DataGridViewCellStyle cellStyle, TypeConverter formattedValueTypeConverter, TypeConverter valueTypeConverter)
        {
            var item = ListItems().FirstOrDefault(i => i.DisplayText == Convert.ToString(formattedValue));
            return item != null ? item.DataValue : base.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter);
        }
    }

    // What a level's DataGridView binds for a table: the table's rows as last seen on the view's
    // thread. The application's rules change its tables on a background thread; the view hears
    // those changes on its own thread (a view that changes its rows on another thread paints cells
    // that have left it). Everything else goes to the bound list. Lists of the project's own
    // classes are bound as they are: their current row is shared with the form's other bindings.
    // The rows hidden in the grid are left out (a DataGridView cannot hide its current row).
    internal sealed class ViewList : IBindingList, ITypedList, ICancelAddNew
    {
        readonly System.Collections.IList inner;
        readonly IBindingList binding;
        readonly Control view;
        readonly Func<object, bool> hidden;
        List<object> items;
        bool hiding;
        public event ListChangedEventHandler ListChanged;

        public ViewList(System.Collections.IList list, Control v, Func<object, bool> isHidden)
        {
            inner = list; binding = (IBindingList)list; view = v; hidden = isHidden;
            Load();
            binding.ListChanged += OnInnerChanged;
        }
        internal void Detach() { binding.ListChanged -= OnInnerChanged; }
        internal bool Shows(System.Collections.IList list) { return inner == list; }

        void Load()
        {
            List<object> all;
            for (int tries = 1; ; tries++)
                try { all = inner.Cast<object>().ToList(); break; }
                catch (InvalidOperationException) when (tries < 5) { System.Threading.Thread.Sleep(50); }
            items = all.Where(o => !hidden(o)).ToList();
            hiding = items.Count < all.Count;
        }

        // A row hidden or shown again: the view shows the rows anew.
        internal void Refilter() { Load(); ListChanged?.Invoke(this, new ListChangedEventArgs(ListChangedType.Reset, -1)); }

        void OnInnerChanged(object sender, ListChangedEventArgs e)
        {
            if (view.IsHandleCreated && view.InvokeRequired)
            {
                view.BeginInvoke((Action)(() => OnInnerChanged(sender, new ListChangedEventArgs(ListChangedType.Reset, -1))));
                return;
            }
            var before = items;
            bool wasHiding = hiding;
            Load();
            // A view's new row going into its table is told as an added row of a list that did not
            // grow: the view hears a change of that row, not one row more.
            if (e.ListChangedType == ListChangedType.ItemAdded && items.Count == before.Count) e = new ListChangedEventArgs(ListChangedType.ItemChanged, e.NewIndex);
            if (hiding || wasHiding) e = AtViewPosition(e, before);
            if (e != null) ListChanged?.Invoke(this, e);
        }

        // While rows are hidden the list's positions are not the view's: a row changed, added or
        // deleted is told at its place in the view (not at all if it is hidden), anything else as
        // a new list.
        ListChangedEventArgs AtViewPosition(ListChangedEventArgs e, List<object> before)
        {
            var t = e.ListChangedType;
            object item = t != ListChangedType.ItemDeleted && e.NewIndex >= 0 && e.NewIndex < inner.Count ? inner[e.NewIndex] : null;
            if (t == ListChangedType.ItemChanged && items.Count == before.Count)
                return items.Contains(item) ? new ListChangedEventArgs(t, items.IndexOf(item)) : null;
            if (t == ListChangedType.ItemAdded && items.Count == before.Count + 1 && items.Contains(item))
                return new ListChangedEventArgs(t, items.IndexOf(item));
            if (t == ListChangedType.ItemDeleted && items.Count == before.Count) return null;
            if (t == ListChangedType.ItemDeleted && items.Count == before.Count - 1)
                return new ListChangedEventArgs(t, before.FindIndex(o => !items.Contains(o)));
            return new ListChangedEventArgs(ListChangedType.Reset, -1);
        }

        public object this[int index] { get { return items[index]; } set { inner[index] = value; } }
        public int Count { get { return items.Count; } }
        public System.Collections.IEnumerator GetEnumerator() { return items.GetEnumerator(); }
        public void CopyTo(Array array, int index) { ((System.Collections.ICollection)items).CopyTo(array, index); }
        public bool IsSynchronized { get { return false; } }
        public object SyncRoot { get { return this; } }
        public bool IsFixedSize { get { return inner.IsFixedSize; } }
        public bool IsReadOnly { get { return inner.IsReadOnly; } }
        public int Add(object value) { return inner.Add(value); }
        public void Clear() { inner.Clear(); }
        public bool Contains(object value) { return items.Contains(value); }
        public int IndexOf(object value) { return items.IndexOf(value); }
        public void Insert(int index, object value) { inner.Insert(index, value); }
        public void Remove(object value) { inner.Remove(value); }
        public void RemoveAt(int index) { inner.Remove(items[index]); }

        public object AddNew() { return binding.AddNew(); }
        public bool AllowNew { get { return binding.AllowNew; } }
        public bool AllowEdit { get { return binding.AllowEdit; } }
        public bool AllowRemove { get { return binding.AllowRemove; } }
        public bool SupportsChangeNotification { get { return true; } }
        public bool SupportsSearching { get { return binding.SupportsSearching; } }
        public bool SupportsSorting { get { return binding.SupportsSorting; } }
        public bool IsSorted { get { return binding.IsSorted; } }
        public PropertyDescriptor SortProperty { get { return binding.SortProperty; } }
        public ListSortDirection SortDirection { get { return binding.SortDirection; } }
        public void AddIndex(PropertyDescriptor property) { binding.AddIndex(property); }
        public void ApplySort(PropertyDescriptor property, ListSortDirection direction) { binding.ApplySort(property, direction); }
        public int Find(PropertyDescriptor property, object key) { return binding.Find(property, key); }
        public void RemoveIndex(PropertyDescriptor property) { binding.RemoveIndex(property); }
        public void RemoveSort() { binding.RemoveSort(); }

        public PropertyDescriptorCollection GetItemProperties(PropertyDescriptor[] listAccessors)
        {
            return inner is ITypedList typed ? typed.GetItemProperties(listAccessors) : ListBindingHelper.GetListItemProperties(inner);
        }
        public string GetListName(PropertyDescriptor[] listAccessors) { return (inner as ITypedList)?.GetListName(listAccessors) ?? ""; }
        public void CancelNew(int itemIndex) { (inner as ICancelAddNew)?.CancelNew(itemIndex); }
        public void EndNew(int itemIndex) { (inner as ICancelAddNew)?.EndNew(itemIndex); }
    }

    internal class GridLevel
    {
        readonly DgvEngine eng;
        readonly UltraGrid grid;
        internal readonly DataGridView V;
        internal readonly int Index;
        internal UltraGridBand Band;
        internal UltraGridRow LastActive;
        // Rows shown anew are not selected until picked by the user or the code: the view selects
        // the row it is on, which is only the active row.
        internal bool Picked;
        readonly Dictionary<DataGridViewColumn, UltraGridColumn> colMap = new Dictionary<DataGridViewColumn, UltraGridColumn>();
        Control editingControl;
        UltraGridLayout Layout { get { return eng.Layout; } }
        bool Building { get { return eng.Building; } }

        public GridLevel(DgvEngine e, UltraGrid g, DataGridView v, int index)
        {
            eng = e; grid = g; V = v; Index = index;
            v.DataError += OnDataError;
            v.CellBeginEdit += OnCellBeginEdit;
            v.EditingControlShowing += OnEditingControlShowing;
            v.CellValidating += OnCellValidating;
            v.CellValueChanged += OnCellValueChanged;
            v.CurrentCellDirtyStateChanged += OnDirtyStateChanged;
            v.CellContentClick += OnCellContentClick;
            v.CellMouseDown += (s, a) => { Picked = true; LockCheckBox(a.ColumnIndex, a.RowIndex); };
            v.CurrentCellChanged += OnCurrentCellChanged;
            v.Enter += (s, a) => { if (eng.ActiveLevel != this) { eng.ActiveLevel = this; LastActive = null; OnCurrentCellChanged(s, a); } };
            v.CellDoubleClick += OnCellDoubleClick;
            // As the grid updates the row being edited when it loses the focus: the edit and the row
            // (a row added through the add row too) go into the list.
            v.Leave += (s, a) => { V.EndEdit(DataGridViewDataErrorContexts.LeaveControl); ((GridView)V).Manager?.EndCurrentEdit(); };
            v.DataBindingComplete += (s, a) =>
            {
                Picked = false;
                var r = eng.PendingActive;
                if (r != null && r.Band == Band && RowIndexOf(r) >= 0) { eng.PendingActive = null; Activate(r); }
            };
            v.UserDeletingRow += OnUserDeletingRow;
            v.UserDeletedRow += (s, a) => ResetRows();
            ((GridView)v).RowAdded = added => { ResetRows(); var r = RowAt(added.Index - 1) ?? AddedChildRow(added.Index - 1); if (r != null) grid.OnAfterRowInsert(r); };
            v.SelectionChanged += OnSelectionChanged;
            v.CellFormatting += OnCellFormatting;
            v.MouseDown += (s, a) => grid.ForwardMouseDown(a);
            v.MouseUp += (s, a) => grid.ForwardMouseUp(a);
            v.MouseClick += (s, a) => grid.ForwardMouseClick(a);
            v.Click += (s, a) => grid.ForwardClick(a);
            v.DoubleClick += (s, a) => grid.ForwardDoubleClick(a);
            v.KeyDown += (s, a) => { Picked = true; LockCheckBox(V.CurrentCellAddress.X, V.CurrentCellAddress.Y); grid.ForwardKeyDown(a); };
            v.KeyPress += (s, a) => grid.ForwardKeyPress(a);
            v.KeyUp += (s, a) => grid.ForwardKeyUp(a);
            v.GotFocus += (s, a) => grid.ForwardGotFocus(a);
            v.MouseMove += OnMouseMove;
            v.ColumnHeaderMouseClick += OnHeaderClick;
        }

        GridLevel Parent { get { return Index == 0 ? null : eng.Levels[Index - 1]; } }

        // The rows this view shows: the root rows, or the child rows of the parent view's active row.
        internal RowsCollection Rows
        {
            get
            {
                if (Index == 0) return eng.Rows;
                var p = Parent.CurrentRow();
                return p == null || Band == null ? null : p.ChildBands[Band]?.Rows;
            }
        }
        void ResetRows() { if (Index == 0) eng.Rows.Reset(); }
        // A child band's new item is not among its parent's child rows until it is ended (they are
        // read from the relation anew): its row is made here.
        UltraGridRow AddedChildRow(int index)
        {
            var p = Parent?.CurrentRow();
            return p == null || viewList == null || index < 0 || index >= viewList.Count ? null : new UltraGridRow(eng, Band, viewList[index], p);
        }
        ViewList viewList;
        CurrencyManager positionWatched;
        internal System.Collections.IList ChildList()
        {
            var p = Parent?.CurrentRow();
            return p == null || Band?.RelationDescriptor == null ? null : Band.RelationDescriptor.GetValue(p.ListObject) as System.Collections.IList;
        }
        internal void SetSource(System.Collections.IList list)
        {
            // designer columns shown before the data came have no data property yet
            bool rebuild = V.Columns.Count == 0 || colMap.Values.Any(c => c.Band != Band)
                || colMap.Any(p => p.Key.DataPropertyName != (p.Value.Descriptor?.Name ?? ""));
            // A list that tells its changes and is shown already keeps its rows: the form binds it
            // again while the view moves its current cell, which rows made anew would break. A view
            // whose rows are not the list's items missed a change and shows the list anew (Mono's
            // manager threw as a removed claim's change reached the form's boxes, so the claims grid
            // kept an empty row).
            if (!rebuild && list is IBindingList && !(list is System.Data.DataView) && V.DataSource == list
                && V.Rows.Count - (V.AllowUserToAddRows ? 1 : 0) == list.Count) { ApplyLayout(); return; }
            // A table bound again keeps the row its view is on (the assessment screen binds its grid
            // again as a row is activated, and reads the active row's index after).
            int keep = viewList != null && viewList.Shows(list) ? V.CurrentCellAddress.Y : -1;
            V.DataSource = null;
            viewList?.Detach();
            // The form's manager of the table hears of a row that leaves it before the view does
            // (made after, it still stood past the rows left as the view moved it, and threw).
            if (list is System.Data.DataView) ListManager();
            viewList = list is System.Data.DataView ? new ViewList(list, V, o => Rows?.RowOf(o)?.Hidden == true) : null;
            if (rebuild) { V.Columns.Clear(); colMap.Clear(); }
            // A list that tells no changes grows unseen by the view: the form's manager of it may
            // move to an item the view has no row for yet (Claim Type Setup's Add). The view is
            // bound anew first, as it then moves its current cell there.
            if (viewList == null && !(list is IBindingList) && ListManager() is CurrencyManager cm && cm != positionWatched)
            {
                positionWatched = cm;
                cm.PositionChanged += (s, a) => { if (V.DataSource == cm.List && cm.Position >= V.Rows.Count) SetSource(cm.List); };
            }
            V.DataSource = (object)viewList ?? list;
            if (rebuild) BuildColumns();
            ApplyLayout();
            if (keep > 0 && keep < V.Rows.Count) V.CurrentCell = V.Rows[keep].Cells.Cast<DataGridViewCell>().FirstOrDefault(c => c.Visible);
        }

        internal void BuildColumns()
        {
            V.Columns.Clear(); colMap.Clear();
            if (Band == null) return;
            foreach (var col in Ordered())
            {
                var dc = MakeColumn(col);
                V.Columns.Add(dc);
                colMap[dc] = col;
                SyncColumn(col, dc);
            }
        }

        // The band's columns in their order: by OriginX in a band laid out in rows, then by VisiblePosition.
        List<UltraGridColumn> Ordered()
        {
            Func<int, int> place = p => p < 0 ? int.MaxValue : p;
            return Band.Columns.List.Select((c, i) => new { c, i })
                .OrderBy(x => Band.UseRowLayout ? place(x.c.RowLayoutColumnInfo.OriginX) : 0)
                .ThenBy(x => place(x.c.Header.VisiblePosition)).ThenBy(x => x.i).Select(x => x.c).ToList();
        }

        static bool IsBool(UltraGridColumn col)
        {
            Type t = Nullable.GetUnderlyingType(col.DataType) ?? col.DataType;
            return t == typeof(bool);
        }

        // A column the data does not have, whose button the designer shows always, is a button in
        // each row (the main window's queue opens an application from its Edit column's button).
        static bool IsButton(UltraGridColumn col)
        {
            return col.Style == ColumnStyle.Button || col.Style == ColumnStyle.EditButton
                || (col.Style == ColumnStyle.Default && !col.IsBound && col.ButtonDisplayStyle == ButtonDisplayStyle.Always && !IsBool(col) && col.ValueList == null);
        }

        DataGridViewColumn MakeColumn(UltraGridColumn col)
        {
            DataGridViewColumn dc;
            if (IsButton(col))
                dc = new DataGridViewButtonColumn();
            else if (col.Style == ColumnStyle.CheckBox || col.Style == ColumnStyle.TriStateCheckBox || (col.Style == ColumnStyle.Default && IsBool(col) && col.ValueList == null))
                dc = new DataGridViewCheckBoxColumn { ThreeState = col.Style == ColumnStyle.TriStateCheckBox || !(col.Descriptor?.PropertyType == typeof(bool)) };
            else if (col.ValueList != null)
            {
                var cc = new DataGridViewComboBoxColumn { DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton, FlatStyle = FlatStyle.Flat, CellTemplate = new ValueListCell() };
                cc.DataSource = col.ValueList.GetItems().ToList();
                cc.ValueMember = "DataValue"; cc.DisplayMember = "DisplayText";
                dc = cc;
            }
            else dc = new DataGridViewTextBoxColumn { CellTemplate = new SafeTextCell() };
            dc.Name = col.Key;
            if (col.Descriptor != null) dc.DataPropertyName = col.Descriptor.Name;
            dc.SortMode = V.DataSource is IBindingList bl && bl.SupportsSorting && !(dc is DataGridViewButtonColumn) ? DataGridViewColumnSortMode.Automatic : DataGridViewColumnSortMode.NotSortable;
            return dc;
        }

        void SyncColumn(UltraGridColumn col, DataGridViewColumn dc)
        {
            dc.HeaderText = col.Header.Caption ?? col.Key;
            // a band laid out in groups shows only the columns of its groups
            bool outOfGroups = col.Group == null && col.Band != null && col.Band.Columns.List.Any(c => c.Group != null);
            dc.Visible = !col.Hidden && !(col.Group != null && col.Group.Hidden) && !outOfGroups;
            int width = col.Band != null && col.Band.UseRowLayout && col.RowLayoutColumnInfo.PreferredCellSize.Width > 0 ? col.RowLayoutColumnInfo.PreferredCellSize.Width : col.Width;
            if (width > 0) dc.Width = width;
            dc.DefaultCellStyle.Format = col.Format ?? "";
            if (col.NullText != null) dc.DefaultCellStyle.NullValue = col.NullText;
            else if (Layout.Override.NullText != null && !(dc is DataGridViewCheckBoxColumn)) dc.DefaultCellStyle.NullValue = Layout.Override.NullText;
            var a = col.CellAppearance;
            if (a != null)
            {
                if (!a.BackColor.IsEmpty) dc.DefaultCellStyle.BackColor = a.BackColor;
                if (!a.ForeColor.IsEmpty) dc.DefaultCellStyle.ForeColor = a.ForeColor;
                if (a.TextHAlign == HAlign.Right) dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
                else if (a.TextHAlign == HAlign.Center) dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter;
            }
            if (col.MaxLength > 0 && dc is DataGridViewTextBoxColumn tc) tc.MaxInputLength = col.MaxLength;
        }

        internal void ApplyLayout()
        {
            var band = Band;
            if (band != null) V.ColumnHeadersVisible = band.ColHeadersVisible;
            V.AutoSizeColumnsMode = Layout.AutoFitStyle == AutoFitStyle.ResizeAllColumns ? DataGridViewAutoSizeColumnsMode.Fill : DataGridViewAutoSizeColumnsMode.None;
            var o = band?.Override ?? Layout.Override;
            AllowAddNew add = o.AllowAddNew != AllowAddNew.Default ? o.AllowAddNew : Layout.Override.AllowAddNew;
            // only a template add-row lets the user add a row in the grid itself (Yes: by the code)
            V.AllowUserToAddRows = (add == AllowAddNew.TemplateOnBottom || add == AllowAddNew.TemplateOnTop || add == AllowAddNew.FixedAddRowOnTop) && V.DataSource is IBindingList bl && bl.AllowNew;
            DefaultableBoolean del = o.AllowDelete != DefaultableBoolean.Default ? o.AllowDelete : Layout.Override.AllowDelete;
            V.AllowUserToDeleteRows = del != DefaultableBoolean.False;
            SelectType sel = o.SelectTypeRow != SelectType.Default ? o.SelectTypeRow : Layout.Override.SelectTypeRow;
            V.MultiSelect = sel != SelectType.Single && sel != SelectType.SingleAutoDrag && sel != SelectType.None;
            DefaultableBoolean rs = o.RowSelectors != DefaultableBoolean.Default ? o.RowSelectors : Layout.Override.RowSelectors;
            V.RowHeadersVisible = rs != DefaultableBoolean.False;
            V.AllowUserToResizeColumns = Layout.Override.AllowColSizing != AllowColSizing.None;
            V.AllowUserToOrderColumns = Layout.Override.AllowColMoving != AllowColMoving.NotAllowed && Layout.Override.AllowColMoving != AllowColMoving.Default;
        }

        internal void ColumnChanged(UltraGridColumn col)
        {
            var dc = colMap.FirstOrDefault(p => p.Value == col).Key;
            if (dc == null) return;
            bool structural = (dc is DataGridViewButtonColumn) != IsButton(col)
                || (dc is DataGridViewComboBoxColumn) != (col.ValueList != null && !(dc is DataGridViewButtonColumn) && !(dc is DataGridViewCheckBoxColumn))
                || (col.Style == ColumnStyle.CheckBox && !(dc is DataGridViewCheckBoxColumn));
            if (structural || dc.DisplayIndex != DisplayIndexFor(col)) eng.ColumnsChanged();
            else SyncColumn(col, dc);
        }
        int DisplayIndexFor(UltraGridColumn col)
        {
            if (Band != null && Band.UseRowLayout) return Ordered().IndexOf(col);
            return col.Header.VisiblePosition < 0 || col.Header.VisiblePosition >= V.Columns.Count ? V.Columns[col.Key]?.DisplayIndex ?? -1 : col.Header.VisiblePosition;
        }
        internal void RefreshRow(UltraGridRow row)
        {
            int i = RowIndexOf(row);
            if (i >= 0) V.InvalidateRow(i);
        }
        // A cell given its own drop-down (ValueList/EditorControl) gets a combo box cell.
        internal void CellEditorChanged(UltraGridCell cell)
        {
            var vc = ViewCell(cell);
            var vl = cell.ValueList ?? cell.EditorControl as IValueList;
            if (vc == null || vl == null || vc is DataGridViewButtonCell || vc is DataGridViewCheckBoxCell) return;
            var cc = new ValueListCell { DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton, FlatStyle = FlatStyle.Flat, ValueMember = "DataValue", DisplayMember = "DisplayText" };
            cc.DataSource = vl.GetItems().ToList();
            V.Rows[vc.RowIndex].Cells[vc.ColumnIndex] = cc;
        }
        internal void AutoResizeColumn(UltraGridColumn col)
        {
            var dc = colMap.FirstOrDefault(p => p.Value == col).Key;
            if (dc != null && V.AutoSizeColumnsMode != DataGridViewAutoSizeColumnsMode.Fill) V.AutoResizeColumn(dc.Index);
        }

        // ---- mapping between view rows/cells and the model
        internal int RowIndexOf(UltraGridRow row)
        {
            if (row == null || row.Band != Band) return -1;
            var rows = Rows;
            int i = rows == null ? -1 : viewList != null ? viewList.IndexOf(row.ListObject) : rows.IndexOf(row);
            return i < V.Rows.Count ? i : -1;
        }
        internal UltraGridRow RowAt(int index)
        {
            if (index < 0 || index >= V.Rows.Count || V.Rows[index].IsNewRow) return null;
            var rows = Rows;
            if (rows == null || index >= rows.Count) return null;
            return viewList == null ? rows[index] : index < viewList.Count ? rows.RowOf(viewList[index]) : null;
        }
        internal void RowHiddenChanged() { viewList?.Refilter(); }
        UltraGridCell CellAt(int row, int col)
        {
            var r = RowAt(row);
            if (r == null || col < 0 || !colMap.TryGetValue(V.Columns[col], out var uc)) return null;
            return r.Cells[uc];
        }
        internal DataGridViewCell ViewCell(UltraGridCell cell)
        {
            int i = RowIndexOf(cell.Row);
            var dc = colMap.FirstOrDefault(p => p.Value == cell.Column).Key;
            return i < 0 || dc == null ? null : V.Rows[i].Cells[dc.Index];
        }
        internal UltraGridRow CurrentRow() { var cur = V.CurrentCell; return cur == null ? null : RowAt(cur.RowIndex); }
        internal UltraGridCell CurrentCell() { var cur = V.CurrentCell; return cur == null ? null : CellAt(cur.RowIndex, cur.ColumnIndex); }
        internal IEnumerable<UltraGridRow> SelectedRows()
        {
            if (!Picked) return new List<UltraGridRow>();
            return V.SelectedRows.Cast<DataGridViewRow>().Select(r => RowAt(r.Index)).Where(r => r != null).OrderBy(r => r.Index).ToList();
        }
        internal IEnumerable<UltraGridCell> SelectedCells()
        {
            return V.SelectedCells.Cast<DataGridViewCell>().Select(c => CellAt(c.RowIndex, c.ColumnIndex)).Where(c => c != null).ToList();
        }
        internal bool Activate(UltraGridRow row)
        {
            int i = RowIndexOf(row);
            if (i < 0) return false;
            var target = V.Rows[i].Cells.Cast<DataGridViewCell>().FirstOrDefault(c => c.Visible);
            eng.ActiveLevel = this;
            if (target != null && V.CurrentCell != target) V.CurrentCell = target;
            return target != null;
        }
        internal void ActivateCell(UltraGridCell cell)
        {
            var vc = ViewCell(cell);
            if (vc != null && vc.Visible) V.CurrentCell = vc;
        }

        Activation EffectiveActivation(UltraGridCell c)
        {
            var a = (Activation)Math.Max((int)c.Activation, Math.Max((int)c.Row.Activation, (int)c.Column.CellActivation));
            var upd = c.Band.Override.AllowUpdate != DefaultableBoolean.Default ? c.Band.Override.AllowUpdate : Layout.Override.AllowUpdate;
            if (upd == DefaultableBoolean.False && a == Activation.AllowEdit) a = Activation.NoEdit;
            return a;
        }

        // Mono's check box cell changes on a click or the space key unless it is ReadOnly (a refused
        // edit still showed the tick): a box pressed is ReadOnly when its cell is not to be edited.
        void LockCheckBox(int col, int row)
        {
            var c = CellAt(row, col);
            if (c != null && V[col, row] is DataGridViewCheckBoxCell vc) vc.ReadOnly = EffectiveActivation(c) != Activation.AllowEdit || vc.OwningColumn.ReadOnly;
        }

        // ---- view events
        void OnDataError(object s, DataGridViewDataErrorEventArgs e)
        {
            e.ThrowException = false;
            if (!grid.OnError(e.Exception, CellAt(e.RowIndex, e.ColumnIndex)) && e.Context.HasFlag(DataGridViewDataErrorContexts.Commit))
                MessageBox.Show(e.Exception?.Message ?? "Invalid value", "Data Error");
        }

        void OnCellBeginEdit(object s, DataGridViewCellCancelEventArgs e)
        {
            var c = CellAt(e.RowIndex, e.ColumnIndex);
            if (c != null && EffectiveActivation(c) != Activation.AllowEdit) e.Cancel = true;
            // a click on a cell of a grid that selects rows selects its row and edits no cell
            var click = c?.Band.Override.CellClickAction ?? CellClickAction.Default;
            if ((click != CellClickAction.Default ? click : Layout.Override.CellClickAction) == CellClickAction.RowSelect) e.Cancel = true;
        }

        void OnEditingControlShowing(object s, DataGridViewEditingControlShowingEventArgs e)
        {
            if (editingControl != null) { editingControl.TextChanged -= OnEditingTextChanged; if (editingControl is ComboBox cb0) cb0.SelectedIndexChanged -= OnEditingTextChanged; }
            editingControl = e.Control;
            editingControl.TextChanged += OnEditingTextChanged;
            if (editingControl is ComboBox cb) cb.SelectedIndexChanged += OnEditingTextChanged;
        }

        void OnEditingTextChanged(object s, EventArgs e)
        {
            if (!V.IsCurrentCellInEditMode) return;
            var c = CellAt(V.CurrentCell.RowIndex, V.CurrentCell.ColumnIndex);
            if (c != null) grid.OnCellChange(c);
        }

        void OnDirtyStateChanged(object s, EventArgs e)
        {
            if (!V.IsCurrentCellDirty || !(V.CurrentCell is DataGridViewCheckBoxCell)) return;
            var c = CellAt(V.CurrentCell.RowIndex, V.CurrentCell.ColumnIndex);
            if (c != null) grid.OnCellChange(c);
            V.CommitEdit(DataGridViewDataErrorContexts.Commit);
        }

        internal string EditingText(UltraGridCell cell)
        {
            if (!V.IsCurrentCellInEditMode || V.CurrentCell == null) return null;
            var vc = ViewCell(cell);
            if (vc == null || vc != V.CurrentCell) return null;
            if (V.EditingControl != null) return V.EditingControl.Text;
            return Convert.ToString(vc.EditedFormattedValue);
        }

        void OnCellValidating(object s, DataGridViewCellValidatingEventArgs e)
        {
            if (Building || !V.IsCurrentCellInEditMode) return;
            if (Convert.ToString(e.FormattedValue) == Convert.ToString(V[e.ColumnIndex, e.RowIndex].FormattedValue)) return;
            var c = CellAt(e.RowIndex, e.ColumnIndex);
            if (c == null) return;
            object nv = e.FormattedValue;
            if (V[e.ColumnIndex, e.RowIndex] is DataGridViewComboBoxCell)
            {
                var vl = c.ValueList ?? c.EditorControl as IValueList ?? c.Column.ValueList;
                nv = vl?.GetItems().FirstOrDefault(i => i.DisplayText == Convert.ToString(e.FormattedValue))?.DataValue;
            }
            if (eng.FireBeforeUpdate(c, nv)) { e.Cancel = true; V.CancelEdit(); V.EndEdit(); }
        }

        void OnCellValueChanged(object s, DataGridViewCellEventArgs e)
        {
            if (Building) return;
            var c = CellAt(e.RowIndex, e.ColumnIndex);
            if (c == null) return;
            if (!c.Column.IsBound) c.UnboundValue = V.Rows[e.RowIndex].Cells[e.ColumnIndex].Value;
            c.DataChanged = true;
            eng.FireAfterUpdate(c);
            (c.Column.ValueList as UltraDropDown)?.OnValueChosen(c.Value);
        }

        void OnCellContentClick(object s, DataGridViewCellEventArgs e)
        {
            if (e.ColumnIndex < 0 || !(V.Columns[e.ColumnIndex] is DataGridViewButtonColumn)) return;
            var c = CellAt(e.RowIndex, e.ColumnIndex);
            if (c != null && EffectiveActivation(c) != Activation.Disabled) grid.OnClickCellButton(c);
        }

        void OnCurrentCellChanged(object s, EventArgs e)
        {
            if (Building) return;
            // A row activated while the view binds as it is made is told once it is bound (a form
            // that binds the grid again on AfterRowActivate took the rows from under the binding).
            if (((GridView)V).Binding) { V.BeginInvoke((Action)(() => OnCurrentCellChanged(s, e))); return; }
            var row = CurrentRow();
            if (row == LastActive) return;
            if (row != null) { eng.ActiveLevel = this; grid.OnBeforeRowActivate(row); }
            LastActive = row;
            Watch(row?.ListObject);
            eng.ParentRowChanged(this);
            if (row != null) { MoveListPosition(row); grid.OnAfterRowActivate(); }
        }

        // The form's boxes edit the active row's object, whose list does not tell of it: a change
        // the object tells of through its properties (a box's value written back, or its own
        // <Property>Changed event) draws the grid's rows anew.
        object watched;
        void Watch(object item)
        {
            if (item == watched) return;
            if (watched != null) foreach (PropertyDescriptor pd in TypeDescriptor.GetProperties(watched)) pd.RemoveValueChanged(watched, OnWatchedChanged);
            watched = item;
            if (item != null) foreach (PropertyDescriptor pd in TypeDescriptor.GetProperties(item)) pd.AddValueChanged(item, OnWatchedChanged);
        }
        void OnWatchedChanged(object s, EventArgs e)
        {
            if (!V.InvokeRequired) V.Invalidate();
            else if (V.IsHandleCreated) V.BeginInvoke((EventHandler)OnWatchedChanged, s, e);
        }

        // The currency manager of the grid's list in the form's binding context.
        CurrencyManager ListManager()
        {
            if (Index != 0 || eng.DataSource == null || grid.BindingContext == null) return null;
            return grid.BindingContext[eng.DataSource, eng.DataMember] as CurrencyManager;
        }

        // The form reads the current row from the list's currency manager in its binding context; a
        // table's view is shown through ViewList, which keeps a position of its own: the active row
        // moves the form's.
        void MoveListPosition(UltraGridRow row)
        {
            var cm = ListManager();
            object item = (row.ListObject as System.Data.DataRowView)?.Row ?? row.ListObject;
            for (int i = 0; cm != null && i < cm.Count; i++)
                if (Equals((cm.List[i] as System.Data.DataRowView)?.Row ?? cm.List[i], item)) { cm.Position = i; return; }
        }

        void OnCellDoubleClick(object s, DataGridViewCellEventArgs e)
        {
            var r = RowAt(e.RowIndex);
            if (r != null) grid.OnDoubleClickRow(r);
        }

        void OnUserDeletingRow(object s, DataGridViewRowCancelEventArgs e)
        {
            var r = RowAt(e.Row.Index);
            if (r == null) return;
            var args = grid.OnBeforeRowsDeleted(new[] { r }, true);
            if (args.Cancel) { e.Cancel = true; return; }
            if (args.DisplayPromptMsg && MessageBox.Show("You have selected 1 row for deletion.\nChoose Yes to delete the row or No to exit.", "Delete Rows", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) != DialogResult.Yes)
                e.Cancel = true;
        }

        // The view clears and then sets the selection; the grid reports the change once.
        bool selectPending;
        void OnSelectionChanged(object s, EventArgs e)
        {
            if (Building) return;
            if (!V.IsHandleCreated) { grid.OnAfterSelectChange(typeof(UltraGridRow)); return; }
            if (selectPending) return;
            selectPending = true;
            V.BeginInvoke((Action)(() => { selectPending = false; grid.OnAfterSelectChange(typeof(UltraGridRow)); }));
        }

        void OnCellFormatting(object s, DataGridViewCellFormattingEventArgs e)
        {
            var c = CellAt(e.RowIndex, e.ColumnIndex);
            if (c == null) return;
            if (!c.Column.IsBound)
            {
                object v = c.UnboundValue ?? c.Column.DefaultCellValue;
                if (V.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn) e.Value = v;
                else e.Value = v == null ? c.Column.NullText : c.FormatValue(v);   // an empty cell shows its NullText (a label column)
                e.FormattingApplied = !(V.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn);
            }
            Appearance[] apps = { c.Row.Appearance, c.Appearance };
            foreach (var a in apps)
            {
                if (a == null) continue;
                if (!a.BackColor.IsEmpty) e.CellStyle.BackColor = a.BackColor;
                if (!a.ForeColor.IsEmpty) e.CellStyle.ForeColor = a.ForeColor;
            }
            if (EffectiveActivation(c) == Activation.Disabled) e.CellStyle.ForeColor = SystemColors.GrayText;
        }

        void OnMouseMove(object s, MouseEventArgs e)
        {
            var hit = V.HitTest(e.X, e.Y);
            var el = Layout.UIElement;
            var row = hit.Type == DataGridViewHitTestType.Cell || hit.Type == DataGridViewHitTestType.RowHeader ? RowAt(hit.RowIndex) : null;
            if (row != null)
            {
                var re = new RowUIElement { Parent = el, Context = row };
                var cell = CellAt(hit.RowIndex, hit.ColumnIndex);
                el.LastElementEntered = cell == null ? (UIElement)re : new UIElement { Parent = re, Context = cell };
            }
            else el.LastElementEntered = el;
            grid.ForwardMouseMove(e);
        }

        void OnHeaderClick(object s, DataGridViewCellMouseEventArgs e)
        {
            // The DataGridView sorts bound IBindingLists itself; record the indicator.
            if (!colMap.TryGetValue(V.Columns[e.ColumnIndex], out var col)) return;
            foreach (var c in colMap.Values) c.SortIndicator = SortIndicator.None;
            col.SortIndicator = V.SortOrder == SortOrder.Descending ? SortIndicator.Descending : SortIndicator.Ascending;
            ResetRows();
        }

        internal bool SortBy(List<UltraGridColumn> cols)
        {
            var dc = cols.Count == 1 ? colMap.FirstOrDefault(p => p.Value == cols[0]).Key : null;
            if (dc == null || dc.SortMode == DataGridViewColumnSortMode.NotSortable) return false;
            V.Sort(dc, cols[0].SortIndicator == SortIndicator.Descending ? ListSortDirection.Descending : ListSortDirection.Ascending);
            ResetRows();
            return true;
        }
    }
}
