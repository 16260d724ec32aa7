// Stand-in for Infragistics.Win.UltraWinGrid.UltraCombo and UltraDropDown (Infragistics WinForms
// multi-column combos): UltraCombo is a ComboBox over the rows of its DataSource, Value by
// ValueMember and Text by DisplayMember; UltraDropDown holds rows for a grid column's value list.
using System;
using System.Collections;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinGrid
{
    /// <summary>
    /// This stub lists one column per row: the DisplayMember text, or the ValueMember text when the
    /// display member is not found. Infragistics' UltraCombo drops down a multi-column grid of the
    /// DataSource's rows.
    /// </summary>
    public class UltraCombo : ComboBox, ISupportInitialize, IValueList
    {
        readonly GridEngine engine;
        bool binding;
        object lastValue;

        public UltraCombo()
        {
            engine = new ComboEngine(this);
            base.DropDownStyle = ComboBoxStyle.DropDown;
            Layouts = new UltraGridLayoutsCollection();
        }

        [Bindable(true)]
        public new object DataSource { get { return engine.DataSource; } set { engine.DataSource = value; Rebind(); } }
        public string DataMember { get { return engine.DataMember; } set { engine.DataMember = value; Rebind(); } }
        public void SetDataBinding(object dataSource, string dataMember) { engine.SetDataBinding(dataSource, dataMember); Rebind(); }
        public void DataBind() { engine.Bind(); Rebind(); }
        string valueMember = "", displayMember = "";
        public new string ValueMember { get { return valueMember; } set { valueMember = value ?? ""; Rebind(); } }
        public new string DisplayMember { get { return displayMember; } set { displayMember = value ?? ""; Rebind(); } }

        // A table's rows are shown through a list of the combo's own, so that two combos on one
        // table each keep their own selection (the form's binding context keeps one position a list).
        ViewList view;
        void Rebind()
        {
            object keep = Value;
            binding = true;
            try
            {
                base.DataSource = null;
                view?.Detach(); view = null;
                var list = engine.List;
                if (list != null)
                {
                    var props = ListBindingHelper.GetListItemProperties(list);
                    string dm = props.Find(displayMember, true) != null ? displayMember : props.Find(valueMember, true) != null ? valueMember : "";
                    if (list is System.Data.DataView) view = new ViewList(list, this, o => false);
                    base.DataSource = (object)view ?? list;
                    base.DisplayMember = dm;
                    base.ValueMember = props.Find(valueMember, true) != null ? valueMember : dm;
                    SelectedIndex = -1;
                }
            }
            catch (ArgumentException) { }
            finally { binding = false; }
            if (keep != null && !(keep is DBNull)) Value = keep;
            lastValue = Value;
        }

        // A row of the list selected in code (Rows(i).Selected = True) is the combo's selected row.
        sealed class ComboEngine : GridEngine
        {
            readonly UltraCombo combo;
            internal ComboEngine(UltraCombo owner) : base(owner) { combo = owner; }
            internal override bool IsRowSelected(UltraGridRow row) { return combo.SelectedIndex >= 0 && combo.SelectedIndex == Rows.IndexOf(row); }
            internal override void SelectRow(UltraGridRow row, bool value) { if (value) combo.SelectedRow = row; else if (IsRowSelected(row)) combo.SelectedIndex = -1; }
        }

        public UltraGridLayout DisplayLayout { get { return engine.Layout; } }
        public UltraGridLayoutsCollection Layouts { get; }
        public RowsCollection Rows { get { return engine.Rows; } }

        // The row of the chosen item.
        public UltraGridRow SelectedRow
        {
            get { int i = SelectedIndex; return i >= 0 && i < Rows.Count ? Rows[i] : null; }
            set { SelectedIndex = value == null ? -1 : Rows.IndexOf(value); }
        }
        public UltraGridRow ActiveRow { get { return SelectedRow; } set { SelectedRow = value; } }

        // The items fill (and refill) when the combo gets a binding context; the value set in code or
        // chosen last is put back then, and a combo nobody set starts empty.
        object intended; bool hasIntended;
        protected override void OnBindingContextChanged(EventArgs e)
        {
            binding = true;
            try { base.OnBindingContextChanged(e); }
            finally { binding = false; }
            if (base.DataSource == null || base.Items.Count == 0) return;
            object v = hasIntended ? intended : null;
            binding = true;
            try { SelectedIndex = -1; }
            finally { binding = false; }
            lastValue = null;
            if (v != null) Value = v;
        }

        public object Value
        {
            get
            {
                if (hasIntended && base.DataSource != null && base.Items.Count == 0) return intended;
                if (SelectedIndex < 0) return string.IsNullOrEmpty(Text) || base.DataSource != null ? null : Text;
                return string.IsNullOrEmpty(base.ValueMember) ? SelectedItem : SelectedValue;
            }
            set
            {
                intended = value; hasIntended = true;
                if (value == null || value is DBNull) { SelectedIndex = -1; if (base.DropDownStyle == ComboBoxStyle.DropDown) Text = ""; return; }
                if (base.DataSource == null) { Text = Convert.ToString(value); return; }
                if (base.Items.Count == 0) return;
                var items = engine.Items(base.ValueMember, base.DisplayMember);
                int i = items.ToList().FindIndex(it => Equals(it.DataValue, value) || (it.DataValue != null && it.DataValue.ToString() == value.ToString()));
                SelectedIndex = i;
            }
        }

        UltraComboStyle style = UltraComboStyle.DropDown;
        public new UltraComboStyle DropDownStyle
        {
            get { return style; }
            set { style = value; base.DropDownStyle = value == UltraComboStyle.DropDownList ? ComboBoxStyle.DropDownList : ComboBoxStyle.DropDown; }
        }
        public CharacterCasing CharacterCasing { get; set; }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public Appearance Appearance { get { return appearance; } set { appearance = value ?? new Appearance(); appearance.ApplyTo(this); } }
        Appearance appearance = new Appearance();
        /// <summary>
        /// In this stub AutoCompleteMode, DisplayStyle, BorderStyle, UseFlatMode and NullText are
        /// only stored. AutoCompleteMode hides the ComboBox property without setting it. NullText
        /// is never shown for an empty value, as Infragistics shows it.
        /// </summary>
        public new AutoCompleteMode AutoCompleteMode { get; set; }
        public bool ReadOnly { get; set; }
        public UIElementBorderStyle BorderStyle { get; set; }
        public bool UseFlatMode { get; set; }
        public string NullText { get; set; }

        public void BeginInit() { engine.BeginInit(); }
        public void EndInit() { if (engine.EndInit()) Rebind(); }

        public event InitializeLayoutEventHandler InitializeLayout { add { engine.InitializeLayout += value; } remove { engine.InitializeLayout -= value; } }
        public event InitializeRowEventHandler InitializeRow { add { engine.InitializeRow += value; } remove { engine.InitializeRow -= value; } }
        public event EventHandler ValueChanged;
        public event RowSelectedEventHandler RowSelected;
        public event CancelEventHandler BeforeDropDown;

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            if (binding) return;
            intended = Value; hasIntended = true;
            RowSelected?.Invoke(this, new RowSelectedEventArgs(SelectedRow));
            RaiseValueChanged();
        }
        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            if (!binding && SelectedIndex < 0) RaiseValueChanged();
        }
        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            if (ReadOnly) { e.Handled = true; return; }
            if (CharacterCasing == CharacterCasing.Upper) e.KeyChar = char.ToUpper(e.KeyChar);
            else if (CharacterCasing == CharacterCasing.Lower) e.KeyChar = char.ToLower(e.KeyChar);
            base.OnKeyPress(e);
        }
        void RaiseValueChanged()
        {
            object v = Value;
            if (Equals(v, lastValue)) return;
            lastValue = v;
            ValueChanged?.Invoke(this, EventArgs.Empty);
        }
        // Mono shows the list before it raises DropDown, so BeforeDropDown is asked at the press
        // (mouse, or Alt+Down) that opens the list, and a cancel keeps the press from reaching it.
        protected override void OnMouseDown(MouseEventArgs e) { if (DroppedDown || !DropDownCancelled()) base.OnMouseDown(e); }
        protected override void OnKeyDown(KeyEventArgs e) { if (DroppedDown || !(e.Alt && e.KeyCode == Keys.Down) || !DropDownCancelled()) base.OnKeyDown(e); }
        bool DropDownCancelled() { var c = new CancelEventArgs(); BeforeDropDown?.Invoke(this, c); return c.Cancel; }

        public System.Collections.Generic.IList<ValueListItem> GetItems() { return engine.Items(base.ValueMember, base.DisplayMember); }
    }

    // Rows for a grid column's drop-down (column.ValueList = dropDown); not shown on its own.
    public class UltraDropDown : Control, ISupportInitialize, IValueList
    {
        readonly GridEngine engine;
        public UltraDropDown() { engine = new GridEngine(this); Visible = false; Layouts = new UltraGridLayoutsCollection(); }
        public object DataSource { get { return engine.DataSource; } set { engine.DataSource = value; } }
        public string DataMember { get { return engine.DataMember; } set { engine.DataMember = value; } }
        public void SetDataBinding(object dataSource, string dataMember) { engine.SetDataBinding(dataSource, dataMember); }
        public void DataBind() { engine.Bind(); }
        public string ValueMember { get; set; }
        public string DisplayMember { get; set; }
        public UltraGridLayout DisplayLayout { get { return engine.Layout; } }
        public UltraGridLayoutsCollection Layouts { get; }
        public RowsCollection Rows { get { return engine.Rows; } }
        public void BeginInit() { engine.BeginInit(); }
        public void EndInit() { engine.EndInit(); }
        public event InitializeLayoutEventHandler InitializeLayout { add { engine.InitializeLayout += value; } remove { engine.InitializeLayout -= value; } }
        public event RowSelectedEventHandler RowSelected;
        public System.Collections.Generic.IList<ValueListItem> GetItems() { return engine.Items(ValueMember, DisplayMember); }

        // A grid cell using this drop-down took a value: the row holding it is the selected row.
        internal void OnValueChosen(object value)
        {
            var items = GetItems();
            int i = items.ToList().FindIndex(it => Equals(it.DataValue, value) || (it.DataValue != null && value != null && it.DataValue.ToString() == value.ToString()));
            RowSelected?.Invoke(this, new RowSelectedEventArgs(i >= 0 && i < Rows.Count ? Rows[i] : null));
        }
    }
}
