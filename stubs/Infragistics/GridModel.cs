// Stand-in for Infragistics.Win.UltraWinGrid (Infragistics WinForms grid object model): layout,
// bands, columns, groups, rows and cells over the rows of a DataSource/DataMember (DataSet,
// DataTable, DataView, IBindingList, IList). Values are read and written through the data
// source's property descriptors; child bands come from relations and list-valued properties.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    /// <summary>
    /// A grid object model built over a bound list. A layout holds bands, and each band holds its
    /// columns, groups, sorted columns and summaries. Rows are built lazily by RowsCollection from
    /// whatever list its delegate returns. Each row is keyed by its item, or by a DataRowView's
    /// DataRow, so the same row object survives a re-read. Cells read and write through their
    /// column's PropertyDescriptor, or keep an unbound value when the column has none. Many setters
    /// report changes to the layout's GridEngine, which does the sorting, selection, scrolling and
    /// editing.
    /// </summary>
    public enum AutoFitStyle { None, ResizeAllColumns }
    public enum ScrollBounds { ScrollToLastItem, ScrollToFill }
    public enum RowConnectorStyle { Default, None }
    public enum AllowColSwapping { Default, NotAllowed }
    public enum AllowColMoving { Default, NotAllowed }
    public enum AllowGroupSwapping { Default, NotAllowed, WithinBand }
    public enum AllowGroupMoving { Default, NotAllowed, WithinBand }
    public enum AllowColSizing { Default, None, Free }
    public enum AllowAddNew { Default, No, Yes, TemplateOnBottom, TemplateOnTop, FixedAddRowOnTop }
    public enum ShowExpansionIndicator { Default, Never, CheckOnExpand }
    public enum Activation { AllowEdit, ActivateOnly, NoEdit, Disabled }
    public enum SortIndicator { Default, None, Ascending, Descending }
    public enum ColumnStyle { Default, EditButton, CheckBox, TriStateCheckBox, DropDownList, Button, Currency }
    public enum ButtonDisplayStyle { OnMouseEnter, Always }
    public enum ViewStyle { SingleBand, MultiBand }
    public enum ViewStyleBand { Vertical, OutlookGroupBy }
    public enum Scrollbars { Default, Horizontal, Vertical, Automatic }
    public enum ScrollStyle { Deferred, Immediate }
    public enum SelectType { Default, None, Single, SingleAutoDrag }
    public enum CellClickAction { Default, EditAndSelectText, RowSelect }
    public enum HeaderClickAction { Default, Select, SortSingle, SortMulti }
    public enum RowSizing { Default, Fixed, AutoFree }
    public enum RowLayoutSizing { None }
    public enum LabelPosition { Default, None, Left }
    public enum RowLayoutLabelStyle { Separate, WithCellData }
    public enum AddNewBoxStyle { Full, Compact }
    public enum GroupByBoxStyle { Full, Compact }
    public enum NewColumnLoadStyle { Show, Hide }
    public enum PerformAutoSizeType { None, AllRowsInBand }
    public enum ColumnAutoSizeMode { Default, None }
    public enum CellDisplayStyle { Default, FullEditorDisplay, FormattedText }
    public enum SummaryDisplayAreas { Default, BottomFixed = 8 }
    public enum AllowRowSummaries { Default, True }
    public enum SummaryType { Sum }
    public enum TabNavigation { NextCell, NextControlOnLastCell }
    public enum RowScrollAction { LineUp, LineDown, PageUp, PageDown, Top, Bottom }
    public enum UltraGridAction { EnterEditMode, ExitEditMode }
    public enum UltraComboStyle { DropDown, DropDownList }

    // ---------------------------------------------------------------- layout and override

    public class UltraGridOverride
    {
        public DefaultableBoolean AllowDelete { get; set; }
        public AllowAddNew AllowAddNew { get; set; }
        public DefaultableBoolean AllowUpdate { get; set; }
        public AllowColSwapping AllowColSwapping { get; set; }
        public AllowColMoving AllowColMoving { get; set; }
        public AllowGroupSwapping AllowGroupSwapping { get; set; }
        public AllowGroupMoving AllowGroupMoving { get; set; }
        public AllowColSizing AllowColSizing { get; set; }
        public DefaultableBoolean AllowGroupBy { get; set; }
        public DefaultableBoolean AllowRowLayoutLabelSizing { get; set; }
        public DefaultableBoolean AllowRowLayoutCellSizing { get; set; }
        public ShowExpansionIndicator ExpansionIndicator { get; set; }
        public CellClickAction CellClickAction { get; set; }
        public string NullText { get; set; }
        public SelectType SelectTypeRow { get; set; }
        public SelectType SelectTypeCell { get; set; }
        public SelectType SelectTypeCol { get; set; }
        public DefaultableBoolean RowSelectors { get; set; }
        public HeaderClickAction HeaderClickAction { get; set; }
        public RowSizing RowSizing { get; set; }
        public int MinRowHeight { get; set; }
        public DefaultableBoolean SummaryFooterCaptionVisible { get; set; }
        public SummaryDisplayAreas SummaryDisplayArea { get; set; }
        public DefaultableBoolean GroupByColumnsHidden { get; set; }
        public UIElementBorderStyle BorderStyleCell { get; set; }
        public Appearance ActiveRowAppearance { get; set; } = new Appearance();
        public Appearance HeaderAppearance { get; set; } = new Appearance();
        public Appearance RowAppearance { get; set; } = new Appearance();
        public Appearance CellAppearance { get; set; } = new Appearance();
        public Appearance SelectedRowAppearance { get; set; } = new Appearance();
        public Appearance AddRowCellAppearance { get; set; } = new Appearance();
    }

    public class GroupByBox
    {
        public string Prompt { get; set; }
        public GroupByBoxStyle Style { get; set; }
        public bool Hidden { get; set; } = true;
    }

    public class AddNewBox
    {
        public string Prompt { get; set; }
        public AddNewBoxStyle Style { get; set; }
        public UIElementButtonStyle ButtonStyle { get; set; }
        public bool Hidden { get; set; } = true;
    }

    public class RowScrollRegion
    {
        readonly UltraGridLayout layout;
        internal RowScrollRegion(UltraGridLayout l) { layout = l; }
        public UltraGridRow FirstRow
        {
            get { return layout.Grid?.FirstDisplayedRow(); }
            set { layout.Grid?.ScrollRowIntoView(value, true); }
        }
        public void Scroll(RowScrollAction action) { layout.Grid?.ScrollRows(action); }
    }

    public class RowScrollRegionsCollection
    {
        readonly RowScrollRegion region;
        internal RowScrollRegionsCollection(UltraGridLayout l) { region = new RowScrollRegion(l); }
        /// <summary>
        /// In this stub, every index gives the same single region. In Infragistics, a grid can be
        /// split into several row scroll regions, and each index gives its own region.
        /// </summary>
        public RowScrollRegion this[int index] { get { return region; } }
        /// <summary>
        /// In this stub, Count is fixed at 1, even where the real grid would hold more than one row
        /// scroll region.
        /// </summary>
        public int Count { get { return 1; } }
    }

    public class BandsSerializer
    {
        internal readonly List<UltraGridBand> Presets = new List<UltraGridBand>();
        public void Add(UltraGridBand band) { Presets.Add(band); }
        public void AddRange(UltraGridBand[] bands) { Presets.AddRange(bands); }
    }

    // Rows under the mouse: LastElementEntered is a RowUIElement whose context is the row.
    public class GridUIElement : UIElement { }
    public class RowUIElement : UIElement { }

    public class UltraGridLayout
    {
        public UltraGridLayout() { Init(); }
        public UltraGridLayout(string key) { Key = key; Init(); }
        void Init()
        {
            RowScrollRegions = new RowScrollRegionsCollection(this);
            Bands = new BandsCollection(this);
        }
        internal GridEngine Grid;
        public string Key { get; set; }
        public BandsCollection Bands { get; private set; }
        public BandsSerializer BandsSerializer { get; } = new BandsSerializer();
        public UltraGridOverride Override { get; set; } = new UltraGridOverride();
        AutoFitStyle autoFit;
        public AutoFitStyle AutoFitStyle { get { return autoFit; } set { autoFit = value; Grid?.LayoutChanged(); } }
        public ScrollBounds ScrollBounds { get; set; }
        public RowConnectorStyle RowConnectorStyle { get; set; }
        public Appearance Appearance { get; set; } = new Appearance();
        public Appearance CaptionAppearance { get; set; } = new Appearance();
        public ViewStyle ViewStyle { get; set; } = ViewStyle.MultiBand;
        public ViewStyleBand ViewStyleBand { get; set; }
        public Scrollbars Scrollbars { get; set; }
        public ScrollStyle ScrollStyle { get; set; }
        public GroupByBox GroupByBox { get; } = new GroupByBox();
        public AddNewBox AddNewBox { get; } = new AddNewBox();
        public RowScrollRegionsCollection RowScrollRegions { get; private set; }
        public int MaxColScrollRegions { get; set; }
        public ValueListsCollection ValueLists { get; } = new ValueListsCollection();
        public NewColumnLoadStyle NewColumnLoadStyle { get; set; }
        public UIElementBorderStyle BorderStyle { get; set; }
        public TabNavigation TabNavigation { get; set; }
        public GridUIElement UIElement { get; } = new GridUIElement();
    }

    public class UltraGridLayoutsCollection
    {
        readonly List<UltraGridLayout> list = new List<UltraGridLayout>();
        public void Add(UltraGridLayout l) { list.Add(l); }
        public int Count { get { return list.Count; } }
        public UltraGridLayout this[int i] { get { return list[i]; } }
    }

    // ---------------------------------------------------------------- bands

    public class BandsCollection : IEnumerable<UltraGridBand>
    {
        readonly UltraGridLayout layout;
        internal readonly List<UltraGridBand> List = new List<UltraGridBand>();
        internal BandsCollection(UltraGridLayout l) { layout = l; }
        public int Count { get { return List.Count; } }
        public UltraGridBand this[int index]
        {
            get
            {
                if (index < List.Count) return List[index];
                // Before any data is bound, the designer's band stands for band 0.
                if (index < layout.BandsSerializer.Presets.Count) return layout.BandsSerializer.Presets[index];
                if (index == 0) { var b = new UltraGridBand("", -1); b.Layout = layout; List.Add(b); return b; }
                throw new ArgumentOutOfRangeException(nameof(index));
            }
        }
        public UltraGridBand this[string key]
        {
            get { return List.FirstOrDefault(b => string.Equals(b.Key, key, StringComparison.OrdinalIgnoreCase)); }
        }
        public bool Exists(string key) { return this[key] != null; }
        public IEnumerator<UltraGridBand> GetEnumerator() { return List.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return List.GetEnumerator(); }
    }

    public class BandHeader
    {
        public string Caption { get; set; }
        public Appearance Appearance { get; set; } = new Appearance();
    }

    public class CardSettings
    {
        public bool ShowCaption { get; set; }
        public string CaptionField { get; set; }
    }

    public class SummarySettings
    {
        /// <summary>
        /// This stub ignores the column argument, so no summary keeps the column it was made for.
        /// In Infragistics, the summary keeps that column as its source column.
        /// </summary>
        public SummarySettings(SummaryType type, UltraGridColumn column) { SummaryType = type; }
        public SummaryType SummaryType { get; set; }
        public SummaryDisplayAreas SummaryDisplayArea { get; set; }
        public Appearance Appearance { get; set; } = new Appearance();
        public string Key { get; set; }
    }

    public class SummariesCollection : IEnumerable<SummarySettings>
    {
        readonly List<SummarySettings> list = new List<SummarySettings>();
        public SummarySettings Add(SummaryType type, UltraGridColumn column)
        { var s = new SummarySettings(type, column); list.Add(s); return s; }
        public SummarySettings Add(string key, SummaryType type, UltraGridColumn column)
        { var s = new SummarySettings(type, column) { Key = key }; list.Add(s); return s; }
        public int Count { get { return list.Count; } }
        public void Clear() { list.Clear(); }
        public SummarySettings this[int i] { get { return list[i]; } }
        public IEnumerator<SummarySettings> GetEnumerator() { return list.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return list.GetEnumerator(); }
    }

    public class SortedColumnsCollection : IEnumerable<UltraGridColumn>
    {
        readonly UltraGridBand band;
        readonly List<UltraGridColumn> list = new List<UltraGridColumn>();
        internal SortedColumnsCollection(UltraGridBand b) { band = b; }
        public int Count { get { return list.Count; } }
        public UltraGridColumn this[int i] { get { return list[i]; } }
        public void Add(string key, bool descending) { Add(band.Columns[key], descending); }
        public void Add(UltraGridColumn col, bool descending)
        {
            if (col == null) return;
            list.Remove(col); list.Add(col);
            col.SortIndicator = descending ? SortIndicator.Descending : SortIndicator.Ascending;
            band.ApplySort();
        }
        /// <summary>
        /// This stub ignores the groupBy flag, so the column is only sorted. In Infragistics,
        /// passing true also groups the band's rows by the column.
        /// </summary>
        public void Add(UltraGridColumn col, bool descending, bool groupBy) { Add(col, descending); }
        /// <summary>
        /// This stub ignores the groupBy flag here as well, so adding by key with grouping only
        /// sorts.
        /// </summary>
        public void Add(string key, bool descending, bool groupBy) { Add(band.Columns[key], descending); }
        public void Clear() { list.Clear(); band.ApplySort(); }
        public IEnumerator<UltraGridColumn> GetEnumerator() { return list.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return list.GetEnumerator(); }
    }

    public class UltraGridBand
    {
        public UltraGridBand() : this("", -1) { }
        public UltraGridBand(string key, int parentIndex)
        {
            Key = key; ParentIndex = parentIndex;
            Columns = new ColumnsCollection(this);
            Groups = new GroupsCollection(this);
            SortedColumns = new SortedColumnsCollection(this);
        }
        public string Key { get; set; }
        internal int ParentIndex;
        internal UltraGridLayout Layout;
        internal PropertyDescriptor RelationDescriptor;   // how a parent row gives this band's rows
        public int Index { get { return Layout == null ? 0 : Layout.Bands.List.IndexOf(this); } }
        internal UltraGridBand ParentBand;
        public ColumnsCollection Columns { get; }
        public GroupsCollection Groups { get; }
        public SortedColumnsCollection SortedColumns { get; }
        public SummariesCollection Summaries { get; } = new SummariesCollection();
        public UltraGridOverride Override { get; set; } = new UltraGridOverride();
        public BandHeader Header { get; } = new BandHeader();
        public CardSettings CardSettings { get; } = new CardSettings();
        public bool GroupHeadersVisible { get; set; } = true;
        bool colHeaders = true;
        public bool ColHeadersVisible { get { return colHeaders; } set { colHeaders = value; Layout?.Grid?.LayoutChanged(); } }
        public bool HeaderVisible { get; set; }
        public int Indentation { get; set; }
        public string AddButtonCaption { get; set; }
        public string ScrollTipField { get; set; }
        public LabelPosition RowLayoutLabelPosition { get; set; }
        public RowLayoutLabelStyle RowLayoutLabelStyle { get; set; }
        public bool UseRowLayout { get; set; }
        public bool Hidden { get; set; }

        internal void ApplySort()
        {
            // In this stub, only the first band (Index 0) passes its sorted columns to the engine,
            // so sorting a child band changes nothing on screen. In Infragistics, rows of any band
            // are sorted by that band's sorted columns.
            if (Layout?.Grid == null || Index != 0) return;
            Layout.Grid.SortBy(SortedColumns.ToList());
        }
    }

    // ---------------------------------------------------------------- columns

    public class ColumnHeader
    {
        internal UltraGridColumn Column;
        string caption;
        public string Caption { get { return caption ?? Column?.Key; } set { caption = value; Column?.Changed(); } }
        int pos = -1;
        public int VisiblePosition { get { return pos; } set { pos = value; Column?.Changed(); } }
        public Appearance Appearance { get; set; } = new Appearance();
        public bool Fixed { get; set; }
        public string ToolTipText { get; set; }
    }

    // A column of a band laid out in rows is placed by OriginX (-1: after the placed ones) and
    // sized by PreferredCellSize.
    public class RowLayoutColumnInfo
    {
        internal UltraGridColumn Column;
        Size size; int originX = -1;
        public Size PreferredCellSize { get { return size; } set { size = value; Column?.Changed(); } }
        public int OriginX { get { return originX; } set { originX = value; Column?.Changed(); } }
        public int OriginY { get; set; }
        public int SpanX { get; set; }
        public int SpanY { get; set; }
        public LabelPosition LabelPosition { get; set; }
        public bool AllowLabelSizing { get; set; }
        public bool AllowCellSizing { get; set; }
    }

    public class UltraGridColumn
    {
        public UltraGridColumn(string key) { Key = key; Header = new ColumnHeader { Column = this }; RowLayoutColumnInfo = new RowLayoutColumnInfo { Column = this }; }
        public UltraGridColumn(string key, int index) : this(key) { }
        // Designer form: key, index, value list, then sort and grouping settings.
        public UltraGridColumn(string key, int index, object valueList, params object[] settings) : this(key)
        {
            if (valueList is IValueList vl) ValueList = vl;
            foreach (object o in settings) if (o is SortIndicator si) SortIndicator = si;
            // then the id of the designer group the column stands in and its place there
            if (settings.Length > 1 && settings[0] is int id && settings[1] is int pos) { GroupId = id; GroupPosition = pos; }
        }
        internal int GroupId, GroupPosition;
        public string Key { get; set; }
        public ColumnHeader Header { get; }
        public UltraGridBand Band { get; internal set; }
        internal PropertyDescriptor Descriptor;
        internal bool IsBound { get { return Descriptor != null; } }
        public int Index { get { return Band == null ? -1 : Band.Columns.IndexOf(this); } }
        internal void Changed() { Band?.Layout?.Grid?.ColumnChanged(this); }

        int width;
        public int Width { get { return width; } set { width = value; Changed(); } }
        bool hidden;
        public bool Hidden { get { return hidden; } set { hidden = value; Changed(); } }
        Activation act;
        public Activation CellActivation { get { return act; } set { act = value; Changed(); } }
        string format;
        public string Format { get { return format; } set { format = value; Changed(); } }
        ColumnStyle style;
        public ColumnStyle Style { get { return style; } set { style = value; Changed(); } }
        IValueList valueList;
        public IValueList ValueList { get { return valueList; } set { valueList = value; Changed(); } }
        string nullText;
        public string NullText { get { return nullText; } set { nullText = value; Changed(); } }
        Type dataType;
        public Type DataType { get { return dataType ?? Descriptor?.PropertyType ?? typeof(string); } set { dataType = value; } }
        public ButtonDisplayStyle ButtonDisplayStyle { get; set; }
        public AutoCompleteMode AutoCompleteMode { get; set; }
        public RowLayoutColumnInfo RowLayoutColumnInfo { get; }
        public Appearance CellAppearance { get; set; } = new Appearance();
        public Appearance CellButtonAppearance { get; set; } = new Appearance();
        public bool ProportionalResize { get; set; }
        public AllowRowSummaries AllowRowSummaries { get; set; }
        public DefaultableBoolean AllowGroupBy { get; set; }
        public DefaultableBoolean HiddenWhenGroupBy { get; set; }
        public DefaultableBoolean FilterClearButtonVisible { get; set; }
        public DefaultableBoolean CellMultiLine { get; set; }
        // A drop-down given as the column's editor (UltraCombo) shows and chooses its values as a
        // value list does.
        object editorControl;
        public object EditorControl { get { return editorControl; } set { editorControl = value; if (value is IValueList vl) ValueList = vl; } }
        public object DefaultCellValue { get; set; }
        public int MaxLength { get; set; }
        public CellDisplayStyle CellDisplayStyle { get; set; }
        public string MaskInput { get; set; }
        public Infragistics.Win.UltraWinMaskedEdit.MaskMode MaskDisplayMode { get; set; }
        public SortIndicator SortIndicator { get; set; }
        public ColumnAutoSizeMode AutoSizeMode { get; set; }
        UltraGridGroup group;
        public UltraGridGroup Group { get { return group ?? Band?.Groups.FirstOrDefault(g => g.Id != 0 && g.Id == GroupId); } set { group = value; } }
        public bool TabStop { get; set; } = true;
        public object Tag { get; set; }
        public void PerformAutoResize() { Band?.Layout?.Grid?.AutoResizeColumn(this); }
        /// <summary>
        /// This stub ignores the size type and resizes the same way for every value. In
        /// Infragistics, the type chooses which rows are measured.
        /// </summary>
        public void PerformAutoResize(PerformAutoSizeType type) { PerformAutoResize(); }
        public override string ToString() { return Key; }
    }

    public class ColumnEnumerator : IEnumerator
    {
        readonly List<UltraGridColumn> list; int i = -1;
        internal ColumnEnumerator(List<UltraGridColumn> l) { list = l; }
        public UltraGridColumn Current { get { return list[i]; } }
        object IEnumerator.Current { get { return Current; } }
        public bool MoveNext() { return ++i < list.Count; }
        public void Reset() { i = -1; }
    }

    public class ColumnsCollection : IEnumerable
    {
        readonly UltraGridBand band;
        internal readonly List<UltraGridColumn> List = new List<UltraGridColumn>();
        internal ColumnsCollection(UltraGridBand b) { band = b; }
        public int Count { get { return List.Count; } }
        public UltraGridColumn this[int index] { get { return List[index]; } }
        public UltraGridColumn this[string key]
        {
            get
            {
                var c = Find(key);
                // a column the bound tables gained after the bind (a DataSet merge adds the columns it brings)
                var grid = band.Layout?.Grid;
                if (c == null && grid != null && grid.IsBound) { grid.Bind(); c = Find(key); }
                if (c == null) throw new ArgumentException("Key not found: " + key, nameof(key));
                return c;
            }
        }
        public UltraGridColumn this[UltraGridColumn col] { get { return col; } }
        internal UltraGridColumn Find(string key) { return List.FirstOrDefault(x => string.Equals(x.Key, key, StringComparison.OrdinalIgnoreCase)); }
        public bool Exists(string key) { return Find(key) != null; }
        public bool Contains(string key) { return Exists(key); }
        public bool Contains(UltraGridColumn col) { return List.Contains(col); }
        public int IndexOf(UltraGridColumn col) { return List.IndexOf(col); }
        public int IndexOf(string key) { return List.FindIndex(x => string.Equals(x.Key, key, StringComparison.OrdinalIgnoreCase)); }
        internal void AddInternal(UltraGridColumn c) { c.Band = band; List.Add(c); }
        public UltraGridColumn Add(string key) { return Add(key, key); }
        public UltraGridColumn Add(string key, string caption)
        {
            var c = Find(key);
            if (c == null) { c = new UltraGridColumn(key); AddInternal(c); }
            c.Header.Caption = caption;
            band.Layout?.Grid?.ColumnsChanged();
            return c;
        }
        public UltraGridColumn Add() { return Add("Column" + List.Count); }
        public void Add(UltraGridColumn col) { AddInternal(col); band.Layout?.Grid?.ColumnsChanged(); }
        public void AddRange(object[] cols) { foreach (UltraGridColumn c in cols) AddInternal(c); band.Layout?.Grid?.ColumnsChanged(); }
        public void Remove(UltraGridColumn col) { List.Remove(col); band.Layout?.Grid?.ColumnsChanged(); }
        public void Remove(string key) { var c = Find(key); if (c != null) Remove(c); }
        public void Clear() { List.Clear(); band.Layout?.Grid?.ColumnsChanged(); }
        public ColumnEnumerator GetEnumerator() { return new ColumnEnumerator(List.ToList()); }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    // ---------------------------------------------------------------- groups

    public class GroupHeader
    {
        public string Caption { get; set; }
        public Appearance Appearance { get; set; } = new Appearance();
        public int VisiblePosition { get; set; }
    }

    public class GroupColumnsCollection : IEnumerable
    {
        readonly UltraGridGroup group;
        internal GroupColumnsCollection(UltraGridGroup g) { group = g; }
        List<UltraGridColumn> Cols { get { return group.Band == null ? new List<UltraGridColumn>() : group.Band.Columns.List.Where(c => c.Group == group).OrderBy(c => c.GroupPosition).ToList(); } }
        public int Count { get { return Cols.Count; } }
        public UltraGridColumn this[int i] { get { return Cols[i]; } }
        public UltraGridColumn this[string key] { get { return group.Band.Columns[key]; } }
        public void Add(UltraGridColumn col) { Add(col, Count); }
        public void Add(UltraGridColumn col, int pos) { col.Group = group; col.GroupPosition = pos; }
        /// <summary>
        /// This stub ignores the level, so the column is placed only by its position. In
        /// Infragistics, the level sets which row of a multi-level group the column sits in.
        /// </summary>
        public void Add(UltraGridColumn col, int pos, int level) { Add(col, pos); }
        public void Add(string key) { Add(group.Band.Columns[key]); }
        public IEnumerator GetEnumerator() { return Cols.GetEnumerator(); }
    }

    public class UltraGridGroup
    {
        public UltraGridGroup() { Columns = new GroupColumnsCollection(this); }
        public UltraGridGroup(int id) : this() { Key = id.ToString(); Id = id; }
        public UltraGridGroup(string key, int id) : this() { Key = key; Id = id; }
        internal int Id;   // the designer's id, which its columns name
        public string Key { get; set; }
        public UltraGridBand Band { get; internal set; }
        public GroupHeader Header { get; } = new GroupHeader();
        public GroupColumnsCollection Columns { get; }
        public Appearance CellAppearance { get; set; } = new Appearance();
        public bool Hidden { get; set; }
        public int Width { get; set; }
    }

    public class GroupsCollection : IEnumerable<UltraGridGroup>
    {
        readonly UltraGridBand band;
        readonly List<UltraGridGroup> list = new List<UltraGridGroup>();
        internal GroupsCollection(UltraGridBand b) { band = b; }
        public int Count { get { return list.Count; } }
        public UltraGridGroup this[int i] { get { return list[i]; } }
        public UltraGridGroup this[string key] { get { return list.FirstOrDefault(g => string.Equals(g.Key, key, StringComparison.OrdinalIgnoreCase)); } }
        public UltraGridGroup Add(string key) { var g = new UltraGridGroup { Key = key, Band = band }; list.Add(g); return g; }
        public UltraGridGroup Add(string key, string caption) { var g = Add(key); g.Header.Caption = caption; return g; }
        public void Add(UltraGridGroup g) { g.Band = band; list.Add(g); }
        public void AddRange(UltraGridGroup[] groups) { foreach (var g in groups) Add(g); }
        public void Clear() { list.Clear(); }
        public bool Exists(string key) { return this[key] != null; }
        public IEnumerator<UltraGridGroup> GetEnumerator() { return list.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return list.GetEnumerator(); }
    }

    // ---------------------------------------------------------------- rows and cells

    public class UltraGridCell
    {
        internal UltraGridCell(UltraGridRow row, UltraGridColumn col) { Row = row; Column = col; }
        public UltraGridRow Row { get; }
        public UltraGridColumn Column { get; }
        public UltraGridBand Band { get { return Row.Band; } }
        internal object UnboundValue;
        public Activation Activation { get; set; }
        public Appearance Appearance { get; set; } = new Appearance();
        IValueList valueList; ColumnStyle style; object editor;
        public IValueList ValueList { get { return valueList; } set { valueList = value; Row.Grid?.CellEditorChanged(this); } }
        public ColumnStyle Style { get { return style; } set { style = value; Row.Grid?.CellEditorChanged(this); } }
        public object EditorControl { get { return editor; } set { editor = value; Row.Grid?.CellEditorChanged(this); } }
        public bool Hidden { get; set; }
        public object Tag { get; set; }

        public object Value
        {
            get
            {
                if (Column.Descriptor == null) return UnboundValue;
                object item = Row.ListObject;
                return item == null ? null : Column.Descriptor.GetValue(item);
            }
            set { Row.Grid?.SetCellValue(this, value, true); }
        }

        internal void Store(object value)
        {
            if (Column.Descriptor == null) { UnboundValue = value; return; }
            object v = value;
            Type t = Column.Descriptor.PropertyType;
            Type u = Nullable.GetUnderlyingType(t) ?? t;
            if (v == null || v is DBNull || (v is string s && s.Length == 0 && u != typeof(string)))
                v = Row.ListObject is DataRowView ? (object)DBNull.Value : null;
            else if (!u.IsInstanceOfType(v) && v is IConvertible && typeof(IConvertible).IsAssignableFrom(u))
                v = Convert.ChangeType(v, u);
            Column.Descriptor.SetValue(Row.ListObject, v);
        }

        public string Text
        {
            get
            {
                string editing = Row.Grid?.EditingText(this);
                if (editing != null) return editing;
                return FormatValue(Value);
            }
        }

        internal string FormatValue(object v)
        {
            if (v == null || v is DBNull) return Column.NullText ?? "";
            IValueList vl = ValueList ?? EditorControl as IValueList ?? Column.ValueList;
            if (vl != null)
            {
                var item = vl.GetItems().FirstOrDefault(i => Equals(i.DataValue, v) || (i.DataValue != null && i.DataValue.ToString() == v.ToString()));
                if (item != null) return item.DisplayText;
            }
            if (!string.IsNullOrEmpty(Column.Format) && v is IFormattable f) return f.ToString(Column.Format, null);
            return v.ToString();
        }

        public bool Selected
        {
            get { return Row.Grid != null && Row.Grid.IsCellSelected(this); }
            set { Row.Grid?.SelectCell(this, value); }
        }
        public void Activate() { Row.Grid?.ActivateCell(this); }
        public void Refresh() { Row.Refresh(); }
        public bool DataChanged { get; internal set; }
    }

    public class CellsCollection : IEnumerable<UltraGridCell>
    {
        readonly UltraGridRow row;
        readonly Dictionary<UltraGridColumn, UltraGridCell> cells = new Dictionary<UltraGridColumn, UltraGridCell>();
        internal CellsCollection(UltraGridRow r) { row = r; }
        public UltraGridCell this[UltraGridColumn col]
        {
            get
            {
                if (!cells.TryGetValue(col, out var c)) { c = new UltraGridCell(row, col); cells[col] = c; }
                return c;
            }
        }
        public UltraGridCell this[string key] { get { return this[row.Band.Columns[key]]; } }
        public UltraGridCell this[int index] { get { return this[row.Band.Columns[index]]; } }
        public int Count { get { return row.Band.Columns.Count; } }
        public bool Exists(string key) { return row.Band.Columns.Exists(key); }
        public IEnumerator<UltraGridCell> GetEnumerator()
        {
            foreach (var col in row.Band.Columns.List.ToList()) yield return this[col];
        }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class UltraGridChildBand
    {
        internal UltraGridChildBand(UltraGridRow parent, UltraGridBand band) { ParentRow = parent; Band = band; }
        public UltraGridRow ParentRow { get; }
        public UltraGridBand Band { get; }
        RowsCollection rows;
        public RowsCollection Rows
        {
            get
            {
                // Child lists are read again on each access, so rows added to them show up.
                if (rows == null) rows = new RowsCollection(ParentRow.Grid, Band, ParentRow, () => Band.RelationDescriptor?.GetValue(ParentRow.ListObject) as IList);
                else rows.Reset();
                return rows;
            }
        }
        public string Key { get { return Band.Key; } }
    }

    public class ChildBandsCollection : IEnumerable<UltraGridChildBand>
    {
        readonly UltraGridRow row;
        List<UltraGridChildBand> list;
        internal ChildBandsCollection(UltraGridRow r) { row = r; }
        List<UltraGridChildBand> List
        {
            get
            {
                if (list == null)
                {
                    list = new List<UltraGridChildBand>();
                    if (row.Band.Layout != null)
                        foreach (var b in row.Band.Layout.Bands.List.Where(b => b.ParentBand == row.Band))
                            list.Add(new UltraGridChildBand(row, b));
                }
                return list;
            }
        }
        public int Count { get { return List.Count; } }
        public UltraGridChildBand this[int i] { get { return List[i]; } }
        public UltraGridChildBand this[string key] { get { return List.FirstOrDefault(c => string.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase)); } }
        public UltraGridChildBand this[UltraGridBand band] { get { return List.FirstOrDefault(c => c.Band == band); } }
        // The first row of the first child band.
        public UltraGridRow FirstRow { get { foreach (var c in List) if (c.Rows.Count > 0) return c.Rows[0]; return null; } }
        public IEnumerator<UltraGridChildBand> GetEnumerator() { return List.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return List.GetEnumerator(); }
    }

    public class UltraGridRow
    {
        internal UltraGridRow(GridEngine grid, UltraGridBand band, object item, UltraGridRow parent)
        {
            Grid = grid; Band = band; ListObject = item; ParentRow = parent;
            Cells = new CellsCollection(this);
            childBands = new ChildBandsCollection(this);
        }
        internal GridEngine Grid;
        internal RowsCollection Owner;
        public UltraGridBand Band { get; }
        public object ListObject { get; internal set; }
        public UltraGridRow ParentRow { get; }
        public CellsCollection Cells { get; }
        // A row of a band without child bands has none (null).
        readonly ChildBandsCollection childBands;
        public ChildBandsCollection ChildBands { get { return childBands.Count == 0 ? null : childBands; } }
        public Appearance Appearance { get; set; } = new Appearance();
        public Activation Activation { get; set; }
        bool hidden;
        public bool Hidden { get { return hidden; } set { if (hidden == value) return; hidden = value; Grid?.RowHiddenChanged(this); } }
        public object Tag { get; set; }
        internal bool Expanded;
        public int Index { get { return Owner == null ? -1 : Owner.IndexOf(this); } }
        public bool HasParent() { return ParentRow != null; }
        public UltraGridRow GetParentRow() { return ParentRow; }
        public bool Selected
        {
            get { return Grid != null && Grid.IsRowSelected(this); }
            set { Grid?.SelectRow(this, value); }
        }
        public bool Activate() { Grid?.ActivateRow(this); return true; }
        public void ExpandAll() { Expanded = true; }
        public bool Delete() { return Delete(true); }
        public bool Delete(bool displayPrompt) { return Grid != null && Grid.DeleteRows(new[] { this }, displayPrompt); }
        public bool Update()
        {
            if (ListObject is IEditableObject e) e.EndEdit();
            return true;
        }
        public void Refresh() { Grid?.RefreshRow(this); }
        public void Refresh(RefreshRow how) { Refresh(); }
    }

    public enum RefreshRow { RefreshDisplay }

    public class RowEnumerator : IEnumerator
    {
        readonly List<UltraGridRow> list; int i = -1;
        internal RowEnumerator(List<UltraGridRow> l) { list = l; }
        public UltraGridRow Current { get { return list[i]; } }
        object IEnumerator.Current { get { return Current; } }
        public bool MoveNext() { return ++i < list.Count; }
        public void Reset() { i = -1; }
    }

    // The rows of one band under one parent (or the root rows), read from the current list.
    public class RowsCollection : IEnumerable
    {
        readonly GridEngine grid;
        UltraGridBand band;
        readonly UltraGridRow parent;
        readonly Func<IList> source;
        readonly Dictionary<object, UltraGridRow> known = new Dictionary<object, UltraGridRow>();
        List<UltraGridRow> rows;
        internal RowsCollection(GridEngine g, UltraGridBand b, UltraGridRow p, Func<IList> src)
        { grid = g; band = b; parent = p; source = src; }

        static object Identity(object item) { return (item as DataRowView)?.Row ?? item; }

        internal List<UltraGridRow> List
        {
            get
            {
                if (rows == null)
                {
                    var built = new List<UltraGridRow>();
                    var created = new List<UltraGridRow>();
                    IList list = source();
                    var seen = new HashSet<object>();
                    if (list != null)
                        foreach (object item in list)
                        {
                            object id = Identity(item);
                            if (id == null) continue;
                            if (!known.TryGetValue(id, out var r)) { r = new UltraGridRow(grid, band, item, parent); known[id] = r; created.Add(r); }
                            r.ListObject = item; r.Owner = this;
                            built.Add(r); seen.Add(id);
                        }
                    foreach (var k in known.Keys.Where(k => !seen.Contains(k)).ToList()) known.Remove(k);
                    rows = built;
                    grid?.RowsCreated(created);
                    // InitializeRow may have read a child band's list again (which resets it).
                    return built;
                }
                return rows;
            }
        }
        internal void Reset() { rows = null; }
        internal void SetBand(UltraGridBand b) { if (b != band) { band = b; known.Clear(); } rows = null; }
        internal bool IsKnown(UltraGridRow r) { return rows != null && rows.Contains(r); }
        // The row made for a list item, if one was.
        internal UltraGridRow RowOf(object item) { return item != null && known.TryGetValue(Identity(item), out var r) ? r : null; }

        public int Count { get { return List.Count; } }
        public UltraGridRow this[int index] { get { return List[index]; } }
        public UltraGridBand Band { get { return band; } }
        public UltraGridRow ParentRow { get { return parent; } }
        public int IndexOf(UltraGridRow row) { return List.IndexOf(row); }
        public int IndexOf(object listObject) { return List.FindIndex(r => Equals(r.ListObject, listObject)); }
        public RowEnumerator GetEnumerator() { return new RowEnumerator(List.ToList()); }
        IEnumerator IEnumerable.GetEnumerator() { return GetEnumerator(); }
        public UltraGridRow[] All { get { return List.ToArray(); } }
        public void Refresh(RefreshRow how) { Reset(); grid?.RowsChanged(); }
        /// <summary>
        /// This stub ignores the recursive flag and only marks this collection's own rows as
        /// expanded. In Infragistics, passing true also expands the descendant rows of the child
        /// bands.
        /// </summary>
        public void ExpandAll(bool recursive) { foreach (var r in List) r.Expanded = true; }
    }

    // ---------------------------------------------------------------- selection

    public class SelectedRowsCollection : IEnumerable
    {
        readonly GridEngine grid;
        internal SelectedRowsCollection(GridEngine g) { grid = g; }
        List<UltraGridRow> List { get { return grid.SelectedRowList(); } }
        public int Count { get { return List.Count; } }
        public UltraGridRow this[int i] { get { return List[i]; } }
        public int IndexOf(object row) { return row is UltraGridRow r ? List.IndexOf(r) : -1; }
        public bool Contains(UltraGridRow r) { return List.Contains(r); }
        public void Clear() { grid.ClearSelection(); }
        public void Add(UltraGridRow r) { grid.SelectRow(r, true); }
        public void AddRange(UltraGridRow[] rows) { foreach (var r in rows) Add(r); }
        public void Remove(UltraGridRow r) { grid.SelectRow(r, false); }
        public IEnumerator GetEnumerator() { return List.GetEnumerator(); }
    }

    public class SelectedCellsCollection : IEnumerable
    {
        readonly GridEngine grid;
        internal SelectedCellsCollection(GridEngine g) { grid = g; }
        List<UltraGridCell> List { get { return grid.SelectedCellList(); } }
        public int Count { get { return List.Count; } }
        public UltraGridCell this[int i] { get { return List[i]; } }
        public void Clear() { grid.ClearSelection(); }
        public IEnumerator GetEnumerator() { return List.GetEnumerator(); }
    }

    public class Selected
    {
        internal Selected(GridEngine g) { Rows = new SelectedRowsCollection(g); Cells = new SelectedCellsCollection(g); }
        public SelectedRowsCollection Rows { get; }
        public SelectedCellsCollection Cells { get; }
    }
}
