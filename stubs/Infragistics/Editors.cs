// Stand-in for Infragistics.Win.UltraWinEditors (Infragistics WinForms editors): each editor does its
// work through the WinForms control it derives from and holds Value/Text with the null handling the
// forms rely on; appearance members are accepted and only colours/font/alignment are applied.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win
{
    // The editor behind an editor control (EditorButton.Editor): reads and writes the control's Value.
    public class EmbeddableEditorBase
    {
        internal Func<object> Get;
        internal Action<object> Set;
        internal Control Owner;
        public object Value { get { return Get?.Invoke(); } set { Set?.Invoke(value); } }
    }

    public class EditorWithMask : EmbeddableEditorBase
    {
        public void SelectAll() { (Owner as TextBoxBase)?.SelectAll(); }
    }

    public class EditorWithText : EmbeddableEditorBase
    {
        public void SelectAll() { (Owner as TextBoxBase)?.SelectAll(); }
    }
}

namespace Infragistics.Win.UltraWinEditors
{
    public enum NumericType { Integer, Double, Decimal }

    public class EditorButtonBase
    {
        public EditorButtonBase() { }
        public EditorButtonBase(string key) { Key = key; }
        public string Key { get; set; }
        public string Text { get; set; }
        public bool Visible { get; set; } = true;
        /// <summary>
        /// A button's own Enabled is ignored in this stub, because Place gives each button label
        /// the editor's Enabled. In Infragistics this property disables just that button.
        /// </summary>
        public bool Enabled { get; set; } = true;
        public int Width { get; set; }
        public object Tag { get; set; }
        /// <summary>
        /// The button's Appearance is never applied to its label here, while Infragistics draws the
        /// button with it.
        /// </summary>
        public Appearance Appearance { get; set; } = new Appearance();
        public EmbeddableEditorBase Editor { get { return Owner?.Editor; } }
        internal TextEditorBase Owner;
        internal Label View;
    }

    public class EditorButton : EditorButtonBase
    {
        public EditorButton() { }
        public EditorButton(string key) : base(key) { }
    }

    // A button that drops down a control (e.g. a calculator) under the editor.
    public class DropDownEditorButton : EditorButtonBase
    {
        static readonly Dictionary<Control, DropDownEditorButton> hosts = new Dictionary<Control, DropDownEditorButton>();
        ToolStripDropDown dropDown;
        Control control;
        public DropDownEditorButton() { }
        public DropDownEditorButton(string key) : base(key) { }
        public Control Control
        {
            get { return control; }
            set { if (control != null) hosts.Remove(control); control = value; if (value != null) { hosts[value] = this; value.Visible = false; } }
        }
        public static DropDownEditorButton FromControl(Control c)
        {
            return c != null && hosts.TryGetValue(c, out var b) ? b : null;
        }
        public void DropDown()
        {
            if (Owner == null) return;
            var e = new BeforeEditorButtonDropDownEventArgs(this);
            Owner.OnBeforeEditorButtonDropDown(e);
            if (e.Cancel || control == null) return;
            control.Visible = true;
            control.Location = Point.Empty;  // Mono's host leaves it where it lay on the form
            dropDown = new ToolStripDropDown { Padding = Padding.Empty };
            dropDown.Items.Add(new ToolStripControlHost(control) { Margin = Padding.Empty, Padding = Padding.Empty, AutoSize = false, Size = control.Size });
            dropDown.Closed += (s, a) => Owner.OnAfterEditorButtonCloseUp(new EditorButtonEventArgs(this));
            dropDown.Show(Owner, new Point(0, Owner.Height));
        }
        public void CloseUp() { dropDown?.Close(); }
    }

    public class EditorButtonsCollection : IEnumerable<EditorButtonBase>
    {
        readonly TextEditorBase owner;
        readonly bool right;
        readonly List<EditorButtonBase> list = new List<EditorButtonBase>();
        internal EditorButtonsCollection(TextEditorBase o, bool r) { owner = o; right = r; }
        public int Count { get { return list.Count; } }
        public EditorButtonBase this[int i] { get { return list[i]; } }
        public EditorButtonBase this[string key] { get { return list.FirstOrDefault(b => b.Key == key); } }
        public void Add(EditorButtonBase b) { list.Add(b); owner.AddButton(b, right); }
        public void Clear() { foreach (var b in list) owner.RemoveButton(b); list.Clear(); }
        public IEnumerator<EditorButtonBase> GetEnumerator() { return list.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return list.GetEnumerator(); }
    }

    public class EditorButtonEventArgs : EventArgs
    {
        public EditorButtonEventArgs(EditorButtonBase button) { Button = button; }
        public EditorButtonBase Button { get; }
    }
    public delegate void EditorButtonEventHandler(object sender, EditorButtonEventArgs e);

    public class BeforeEditorButtonDropDownEventArgs : CancelEventArgs
    {
        public BeforeEditorButtonDropDownEventArgs(EditorButtonBase button) { Button = button; }
        public EditorButtonBase Button { get; }
    }
    public delegate void BeforeEditorButtonDropDownEventHandler(object sender, BeforeEditorButtonDropDownEventArgs e);

    // Text box editors with Value, Appearance and editor buttons.
    public class TextEditorBase : TextBox, ISupportInitialize
    {
        internal readonly EmbeddableEditorBase Editor;
        object lastValue;
        bool hasLast;
        protected bool Updating;

        public TextEditorBase()
        {
            Editor = CreateEditor();
            Editor.Owner = this;
            Editor.Get = () => Value;
            Editor.Set = v => Value = v;
            ButtonsLeft = new EditorButtonsCollection(this, false);
            ButtonsRight = new EditorButtonsCollection(this, true);
        }
        internal virtual EmbeddableEditorBase CreateEditor() { return new EditorWithText(); }

        public virtual object Value
        {
            get { return Text; }
            set { Text = value == null || value is DBNull ? "" : Convert.ToString(value); }
        }

        Appearance appearance = new Appearance();
        public Appearance Appearance { get { return appearance; } set { appearance = value ?? new Appearance(); appearance.ApplyTo(this); } }
        /// <summary>
        /// DisplayStyle, BorderStyle and UseFlatMode are only stored in this stub and change
        /// nothing drawn. Infragistics styles the editor's border and look with them. The new
        /// BorderStyle also hides the TextBox's own, so setting it leaves the text box border as it
        /// is.
        /// </summary>
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public bool AlwaysInEditMode { get; set; }
        /// <summary>
        /// NullText is never shown here: an empty value leaves the box blank, while Infragistics
        /// displays NullText when the value is null.
        /// </summary>
        public string NullText { get; set; }
        public ScrollBars Scrollbars { get { return ScrollBars; } set { ScrollBars = value; } }
        public new UIElementBorderStyle BorderStyle { get; set; }
        public bool UseFlatMode { get; set; }
        public EditorButtonsCollection ButtonsLeft { get; }
        public EditorButtonsCollection ButtonsRight { get; }

        public event EventHandler ValueChanged;
        public event EditorButtonEventHandler EditorButtonClick;
        public event BeforeEditorButtonDropDownEventHandler BeforeEditorButtonDropDown;
        public event EditorButtonEventHandler AfterEditorButtonCloseUp;

        internal void OnBeforeEditorButtonDropDown(BeforeEditorButtonDropDownEventArgs e) { BeforeEditorButtonDropDown?.Invoke(this, e); }
        internal void OnAfterEditorButtonCloseUp(EditorButtonEventArgs e) { AfterEditorButtonCloseUp?.Invoke(this, e); }

        // Editor buttons stand beside the text box, inside the bounds the form gives the editor.
        readonly List<Tuple<EditorButtonBase, bool>> buttons = new List<Tuple<EditorButtonBase, bool>>();
        Rectangle outer;
        bool placing;
        int Reserved(bool right) { return buttons.Where(t => t.Item2 == right && t.Item1.Visible).Sum(t => t.Item1.View.Width); }

        internal void AddButton(EditorButtonBase b, bool right)
        {
            if (buttons.Count == 0) outer = Bounds;
            b.Owner = this;
            var lbl = new Label { Text = string.IsNullOrEmpty(b.Text) ? (b is DropDownEditorButton ? "v" : "...") : b.Text, TextAlign = ContentAlignment.MiddleCenter, BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle, BackColor = SystemColors.Control, Cursor = Cursors.Default, Visible = b.Visible };
            lbl.Width = b.Width > 0 ? b.Width : Math.Max(18, TextRenderer.MeasureText(lbl.Text, Font).Width + 8);
            lbl.Click += (s, e) =>
            {
                if (!Enabled) return;
                Focus();  // the buttons are the editor's: a value they set is written back as it is left
                if (b is DropDownEditorButton dd) dd.DropDown();
                else EditorButtonClick?.Invoke(this, new EditorButtonEventArgs(b));
            };
            b.View = lbl;
            buttons.Add(Tuple.Create(b, right));
            ApplyOuter();
        }
        internal void RemoveButton(EditorButtonBase b)
        {
            buttons.RemoveAll(t => t.Item1 == b);
            b.View?.Parent?.Controls.Remove(b.View);
            ApplyOuter();
        }

        void ApplyOuter()
        {
            placing = true;
            int lw = Reserved(false), rw = Reserved(true);
            base.SetBoundsCore(outer.X + lw, outer.Y, Math.Max(1, outer.Width - lw - rw), outer.Height, BoundsSpecified.All);
            placing = false;
            PlaceButtons();
        }

        void PlaceButtons()
        {
            if (Parent == null) return;
            int x = Left - Reserved(false);
            foreach (var t in buttons.Where(t => !t.Item2)) x = Place(t.Item1, x);
            x = Right;
            foreach (var t in buttons.Where(t => t.Item2)) x = Place(t.Item1, x);
        }

        int Place(EditorButtonBase b, int x)
        {
            var v = b.View;
            if (v.Parent != Parent) Parent.Controls.Add(v);
            v.Anchor = Anchor;
            v.Visible = b.Visible && Visible;
            v.Enabled = Enabled;
            v.SetBounds(x, Top, v.Width, Height);
            v.BringToFront();
            return b.Visible ? x + v.Width : x;
        }

        // Location/Size the form sets are the whole editor's; bounds from layout and scaling
        // (None/All) are the text box's. Once shown, a new X is a step from where the box stands
        // (a scrolling parent moves each child so), taken by box and buttons together.
        protected override void SetBoundsCore(int x, int y, int width, int height, BoundsSpecified specified)
        {
            if (buttons.Count == 0 || placing) { base.SetBoundsCore(x, y, width, height, specified); return; }
            if (specified == BoundsSpecified.None || specified == BoundsSpecified.All)
            {
                base.SetBoundsCore(x, y, width, height, specified);
                outer = new Rectangle(Left - Reserved(false), Top, Width + Reserved(false) + Reserved(true), Height);
                PlaceButtons();
                return;
            }
            if ((specified & BoundsSpecified.X) != 0) outer.X = IsHandleCreated ? outer.X + x - Left : x;
            if ((specified & BoundsSpecified.Y) != 0) outer.Y = y;
            if ((specified & BoundsSpecified.Width) != 0) outer.Width = width;
            if ((specified & BoundsSpecified.Height) != 0) outer.Height = height;
            ApplyOuter();
        }
        protected override void OnParentChanged(EventArgs e) { base.OnParentChanged(e); PlaceButtons(); }
        protected override void OnVisibleChanged(EventArgs e) { base.OnVisibleChanged(e); PlaceButtons(); }
        protected override void OnEnabledChanged(EventArgs e) { base.OnEnabledChanged(e); PlaceButtons(); }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            if (Updating) return;
            RaiseValueChanged();
        }
        protected void RaiseValueChanged()
        {
            object v;
            try { v = Value; } catch (Exception) { v = Text; }
            if (hasLast && Equals(v, lastValue)) return;
            hasLast = true; lastValue = v;
            ValueChanged?.Invoke(this, EventArgs.Empty);
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class UltraTextEditor : TextEditorBase
    {
    }

    // Numbers: the text is shown with FormatString when not being edited; Value is the number
    // (of NumericType), DBNull when empty and Nullable.
    public class NumberEditorBase : TextEditorBase
    {
        internal override EmbeddableEditorBase CreateEditor() { return new EditorWithMask(); }
        public string FormatString { get; set; }
        /// <summary>
        /// MaskInput is not enforced in this stub, and typing is filtered only by the character set
        /// in OnKeyPress, while Infragistics applies the mask as the user types.
        /// </summary>
        public string MaskInput { get; set; }
        public char PromptChar { get; set; } = '_';
        public bool Nullable { get; set; }
        public object MaxValue { get; set; }
        public object MinValue { get; set; }
        /// <summary>
        /// No spin buttons are ever shown here, whatever this is set to, while Infragistics shows
        /// them according to this style. MaskDisplayMode and MaskClipMode below are likewise only
        /// stored.
        /// </summary>
        public ButtonDisplayStyle SpinButtonDisplayStyle { get; set; }
        public Infragistics.Win.UltraWinMaskedEdit.MaskMode MaskDisplayMode { get; set; }
        public Infragistics.Win.UltraWinMaskedEdit.MaskMode MaskClipMode { get; set; }
        internal virtual object Empty { get { return Nullable ? (object)DBNull.Value : 0m; } }
        internal virtual object FromDecimal(decimal d) { return d; }
        internal virtual string DefaultFormat { get { return null; } }

        // A binding on "text" writes the number of the text shown ("1,500.00", "$25.00") to its
        // property: Mono's decimal and double converters take no group separator or currency symbol.
        public NumberEditorBase()
        {
            DataBindings.CollectionChanged += (s, e) =>
            {
                if (e.Action == CollectionChangeAction.Add && e.Element is Binding b && string.Equals(b.PropertyName, "Text", StringComparison.OrdinalIgnoreCase)) b.Parse += ParseText;
            };
        }
        static void ParseText(object sender, ConvertEventArgs e)
        {
            Type t = System.Nullable.GetUnderlyingType(e.DesiredType) ?? e.DesiredType;
            if (e.Value is string s && t != typeof(string) && t != typeof(object) && TryParse(s, out decimal d)) e.Value = Convert.ChangeType(d, t, CultureInfo.CurrentCulture);
        }

        internal static bool TryParse(string text, out decimal d)
        {
            // the number of the text shown: no currency symbol, prompt or format literal ("$")
            var nf = CultureInfo.CurrentCulture.NumberFormat;
            string t = new string((text ?? "").Where(ch => char.IsDigit(ch) || (nf.NumberDecimalSeparator + nf.NumberGroupSeparator + nf.NegativeSign + "()").IndexOf(ch) >= 0).ToArray());
            bool neg = t.StartsWith("(") && t.EndsWith(")");
            if (neg) t = t.Trim('(', ')');
            bool ok = decimal.TryParse(t, NumberStyles.Number | NumberStyles.AllowCurrencySymbol, CultureInfo.CurrentCulture, out d);
            if (ok && neg) d = -d;
            return ok;
        }

        public override object Value
        {
            get
            {
                if (!TryParse(Text, out decimal d)) return Empty;
                return FromDecimal(d);
            }
            set
            {
                Updating = true;
                try
                {
                    if (value == null || value is DBNull || (value is string s && s.Trim().Length == 0)) Text = "";
                    else
                    {
                        decimal d = value is string str ? (TryParse(str, out var p) ? p : 0m) : Convert.ToDecimal(value);
                        Text = Focused ? d.ToString(CultureInfo.CurrentCulture) : Format(d);
                    }
                }
                finally { Updating = false; }
                RaiseValueChanged();
            }
        }

        // A Text set from outside (a binding on "text") is shown as a Value set is.
        public override string Text
        {
            get { return base.Text; }
            set { base.Text = !Updating && !Focused && TryParse(value, out decimal d) ? Format(d) : value; }
        }

        string Format(decimal d)
        {
            string f = string.IsNullOrEmpty(FormatString) ? DefaultFormat : FormatString;
            return f == null ? FromDecimal(d).ToString() : d.ToString(f, CultureInfo.CurrentCulture);
        }

        protected override void OnEnter(EventArgs e)
        {
            base.OnEnter(e);
            if (ReadOnly) return;
            Updating = true;
            try { if (TryParse(Text, out decimal d)) Text = FromDecimal(d).ToString(); }
            finally { Updating = false; }
        }
        protected override void OnLeave(EventArgs e)
        {
            Updating = true;
            try
            {
                if (TryParse(Text, out decimal d))
                {
                    if (MaxValue != null && d > Convert.ToDecimal(MaxValue)) d = Convert.ToDecimal(MaxValue);
                    if (MinValue != null && d < Convert.ToDecimal(MinValue)) d = Convert.ToDecimal(MinValue);
                    Text = Format(d);
                }
            }
            finally { Updating = false; }
            RaiseValueChanged();
            base.OnLeave(e);
        }
        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            char c = e.KeyChar;
            if (!char.IsControl(c) && !char.IsDigit(c) && c != '.' && c != '-' && c != ',' && c != '$') e.Handled = true;
            base.OnKeyPress(e);
        }
    }

    public class UltraNumericEditor : NumberEditorBase
    {
        public NumericType NumericType { get; set; } = NumericType.Integer;
        internal override object Empty { get { return Nullable ? (object)DBNull.Value : FromDecimal(0m); } }
        internal override object FromDecimal(decimal d)
        {
            switch (NumericType)
            {
                case NumericType.Integer: return (int)Math.Round(d);
                case NumericType.Double: return (double)d;
                default: return d;
            }
        }
    }

    public class UltraCurrencyEditor : NumberEditorBase
    {
        public UltraCurrencyEditor() { TextAlign = HorizontalAlignment.Right; }
        internal override string DefaultFormat { get { return "c"; } }
    }

    // Dates with an empty (null) state: Value is a DateTime or Nothing.
    public class DateEditorBase : DateTimePicker, ISupportInitialize
    {
        bool isNull = true;
        bool setting;
        public DateEditorBase()
        {
            Format = DateTimePickerFormat.Custom;
            CustomFormat = " ";
        }
        public new object Value
        {
            get { return isNull ? null : (object)base.Value; }
            set
            {
                setting = true;
                try
                {
                    if (value == null || value is DBNull || (value is string s && s.Trim().Length == 0)) { isNull = true; CustomFormat = " "; }
                    else
                    {
                        DateTime d = Convert.ToDateTime(value);
                        if (d < MinDate) d = MinDate;
                        if (d > MaxDate) d = MaxDate;
                        isNull = false; CustomFormat = DateFormat;
                        base.Value = d;
                    }
                }
                finally { setting = false; }
                base.OnValueChanged(EventArgs.Empty);
            }
        }
        public DateTime DateTime { get { return base.Value; } set { Value = value; } }
        internal virtual string DateFormat { get { return CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern; } }
        protected override void OnValueChanged(EventArgs e)
        {
            if (!setting && isNull) { isNull = false; CustomFormat = DateFormat; }
            if (!setting) base.OnValueChanged(e);
        }
        protected override void OnKeyDown(KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Delete || e.KeyCode == Keys.Back) { Value = null; e.Handled = true; }
            base.OnKeyDown(e);
        }
        public override string Text
        {
            get { return isNull ? "" : base.Value.ToString(DateFormat); }
            set { Value = string.IsNullOrEmpty(value) ? null : (object)value; }
        }
        Appearance appearance = new Appearance();
        /// <summary>
        /// This Appearance is stored but never applied to the picker, unlike the Appearance setters
        /// of the other editors in this file, which call ApplyTo.
        /// </summary>
        public Appearance Appearance { get { return appearance; } set { appearance = value ?? new Appearance(); } }
        /// <summary>
        /// ReadOnly is only stored in this stub, so the picker stays editable, while in
        /// Infragistics it keeps the user from changing the value.
        /// </summary>
        public bool ReadOnly { get; set; }
        /// <summary>
        /// NullText is never displayed in this stub, and the empty state shows a blank through
        /// CustomFormat " ", while Infragistics displays NullText when the value is null.
        /// </summary>
        public string NullText { get; set; }
        /// <summary>
        /// MaskInput is ignored here, and input follows the picker's own field editing, while
        /// Infragistics enforces the mask.
        /// </summary>
        public string MaskInput { get; set; }
        /// <summary>
        /// A FormatString that is set is ignored in this stub, and reading it returns CustomFormat.
        /// Infragistics displays the value with FormatString when the editor is not being edited.
        /// </summary>
        public string FormatString { get { return CustomFormat; } set { } }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public int NonAutoSizeHeight { get; set; }
        /// <summary>
        /// SelectAll does nothing in this stub, while Infragistics selects the editor's text.
        /// </summary>
        public void SelectAll() { }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class UltraDateTimeEditor : DateEditorBase
    {
    }

    public class UltraCheckEditor : CheckBox, ISupportInitialize
    {
        Appearance appearance = new Appearance();
        public new Appearance Appearance { get { return appearance; } set { appearance = value ?? new Appearance(); appearance.ApplyTo(this); } }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        public GlyphStyle Style { get; set; }
        public object Value
        {
            get { return CheckState == CheckState.Indeterminate ? null : (object)Checked; }
            set { if (value == null || value is DBNull) CheckState = ThreeState ? CheckState.Indeterminate : CheckState.Unchecked; else Checked = Convert.ToBoolean(value); }
        }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public enum GlyphStyle { Default }

    // Radio buttons, one per item; Value is the checked item's DataValue.
    public class UltraOptionSet : Panel, ISupportInitialize
    {
        readonly List<RadioButton> buttons = new List<RadioButton>();
        int checkedIndex = -1;
        bool loading;
        public UltraOptionSet()
        {
            Items = new ValueListItemsCollection();
            Items.Changed += (s, e) => Rebuild();
        }
        public ValueListItemsCollection Items { get; }
        /// <summary>
        /// ItemAppearance and Appearance are only stored here and are never applied to the radio
        /// buttons or the panel.
        /// </summary>
        public Appearance ItemAppearance { get; set; } = new Appearance();
        public Appearance Appearance { get; set; } = new Appearance();
        Point origin;
        public Point ItemOrigin { get { return origin; } set { origin = value; Rebuild(); } }
        int vspace, hspace;
        public int ItemSpacingVertical { get { return vspace; } set { vspace = value; Rebuild(); } }
        public int ItemSpacingHorizontal { get { return hspace; } set { hspace = value; Rebuild(); } }
        /// <summary>
        /// TextIndentation is only stored in this stub and moves no item text.
        /// </summary>
        public int TextIndentation { get; set; }
        public new UIElementBorderStyle BorderStyle { get; set; }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }

        void Rebuild()
        {
            loading = true;
            foreach (var b in buttons) { Controls.Remove(b); b.Dispose(); }
            buttons.Clear();
            foreach (var item in Items)
            {
                var rb = new RadioButton { Text = item.DisplayText, AutoSize = true, Tag = item };
                rb.CheckedChanged += (s, e) => { if (((RadioButton)s).Checked) CheckedIndex = buttons.IndexOf((RadioButton)s); };
                buttons.Add(rb); Controls.Add(rb);
            }
            if (checkedIndex >= 0 && checkedIndex < buttons.Count) buttons[checkedIndex].Checked = true;
            loading = false;
            Place();
        }

        // Items go down a column; one whose text would pass the bottom starts the next column.
        void Place()
        {
            int x = origin.X, y = origin.Y, w = 0;
            bool horizontal = hspace > 0 && vspace == 0;
            foreach (var rb in buttons)
            {
                if (!horizontal && y > origin.Y && y + Font.Height > ClientSize.Height) { x += w + hspace; y = origin.Y; w = 0; }
                rb.Bounds = new Rectangle(new Point(x, y), rb.PreferredSize);
                w = Math.Max(w, rb.PreferredSize.Width);
                if (horizontal) x += rb.PreferredSize.Width + hspace; else y += rb.PreferredSize.Height + vspace;
            }
        }
        // the form sets the size (and the font) after it adds the items
        protected override void OnLayout(LayoutEventArgs e) { base.OnLayout(e); Place(); }

        public int CheckedIndex
        {
            get { return checkedIndex; }
            set
            {
                if (value == checkedIndex) return;
                checkedIndex = value;
                for (int i = 0; i < buttons.Count; i++) buttons[i].Checked = i == value;
                if (!loading) { ValueChanged?.Invoke(this, EventArgs.Empty); }
            }
        }
        public ValueListItem CheckedItem
        {
            get { return checkedIndex >= 0 && checkedIndex < Items.Count ? Items[checkedIndex] : null; }
            set { CheckedIndex = value == null ? -1 : Items.IndexOf(value); }
        }
        public object Value
        {
            get { return CheckedItem?.DataValue; }
            set
            {
                int i = value == null || value is DBNull ? -1 : Items.List.FindIndex(it => Equals(it.DataValue, value) || (it.DataValue != null && it.DataValue.ToString() == value.ToString()));
                CheckedIndex = i;
            }
        }
        public override string Text { get { return CheckedItem?.DisplayText ?? ""; } set { } }
        public event EventHandler ValueChanged;
        public void BeginInit() { }
        public void EndInit() { }
    }

    // A ComboBox over value list items (or a DataSource); Value is the chosen item's DataValue.
    public class UltraComboEditor : ComboBox, ISupportInitialize, IValueList
    {
        bool loading;
        object lastValue;
        public UltraComboEditor()
        {
            Items = new ValueListItemsCollection();
            Items.Changed += (s, e) =>
            {
                if (base.DataSource != null) return;
                loading = true;
                base.Items.Clear();
                foreach (var it in Items) base.Items.Add(it);
                loading = false;
            };
        }
        public new ValueListItemsCollection Items { get; }
        public new object DataSource
        {
            get { return base.DataSource; }
            set
            {
                // the list already shown keeps its selection, as a list control does
                object list = value is DataSet ds && ds.Tables.Count > 0 ? ds.Tables[0] : value;
                if (list != null && list == base.DataSource) return;
                loading = true; base.DataSource = list; loading = false; SelectedIndex = -1;
            }
        }
        public new ValueListItem SelectedItem
        {
            get { return base.DataSource == null ? base.SelectedItem as ValueListItem : (SelectedIndex < 0 ? null : new ValueListItem(Value, Text) { ListObject = base.SelectedItem }); }
            set { if (base.DataSource == null) base.SelectedItem = value; else Value = value?.DataValue; }
        }
        // Mono's combo picks the current row when the display member changes; the chosen item stays.
        protected override void OnDisplayMemberChanged(EventArgs e)
        {
            int i = SelectedIndex;
            loading = true;
            try { base.OnDisplayMemberChanged(e); SelectedIndex = i; }
            finally { loading = false; }
        }
        // The items fill (and refill) when the combo gets a binding context; the value set in code or
        // chosen last is put back then, and a combo nobody set starts empty.
        object intended; bool hasIntended;
        protected override void OnBindingContextChanged(EventArgs e)
        {
            loading = true;
            try { base.OnBindingContextChanged(e); }
            finally { loading = false; }
            if (base.DataSource == null || base.Items.Count == 0) return;
            object v = hasIntended ? intended : null;
            loading = true;
            try { SelectedIndex = -1; }
            finally { loading = false; }
            lastValue = null;
            if (v != null) Value = v;
        }

        public object Value
        {
            get
            {
                if (hasIntended && base.DataSource != null && base.Items.Count == 0) return intended;
                if (SelectedIndex < 0) return base.DropDownStyle == ComboBoxStyle.DropDownList || string.IsNullOrEmpty(Text) ? null : Text;
                if (base.DataSource != null) return string.IsNullOrEmpty(ValueMember) ? base.SelectedItem : SelectedValue;
                return (base.SelectedItem as ValueListItem)?.DataValue;
            }
            set
            {
                intended = value; hasIntended = true;
                if (value == null || value is DBNull) { SelectedIndex = -1; return; }
                if (base.DataSource != null && base.Items.Count == 0) return;
                if (base.DataSource != null) { SelectedValue = value; return; }
                int i = Items.List.FindIndex(it => Equals(it.DataValue, value) || (it.DataValue != null && it.DataValue.ToString() == value.ToString()));
                if (i >= 0) SelectedIndex = i; else if (base.DropDownStyle != ComboBoxStyle.DropDownList) Text = Convert.ToString(value); else SelectedIndex = -1;
            }
        }
        Infragistics.Win.DropDownStyle style;
        public new Infragistics.Win.DropDownStyle DropDownStyle
        {
            get { return style; }
            set { style = value; base.DropDownStyle = value == Infragistics.Win.DropDownStyle.DropDownList ? ComboBoxStyle.DropDownList : ComboBoxStyle.DropDown; }
        }
        public void DataBind() { if (base.DataSource != null && BindingContext != null) (BindingContext[base.DataSource] as CurrencyManager)?.Refresh(); }
        public int DropDownListWidth { get { return DropDownWidth; } set { if (value > 0) DropDownWidth = value; } }
        Appearance appearance = new Appearance();
        public Appearance Appearance { get { return appearance; } set { appearance = value ?? new Appearance(); appearance.ApplyTo(this); } }
        public EmbeddableElementDisplayStyle DisplayStyle { get; set; }
        /// <summary>
        /// ReadOnly only swallows key presses in this stub (OnKeyPress), so choosing from the
        /// drop-down still changes the value, while Infragistics keeps a read-only editor's value
        /// from being changed.
        /// </summary>
        public bool ReadOnly { get; set; }
        /// <summary>
        /// NullText is never shown in this stub. When no item is chosen, the combo shows empty text
        /// instead.
        /// </summary>
        public string NullText { get; set; }
        /// <summary>
        /// This AutoCompleteMode is only stored and hides ComboBox's own property, so no
        /// auto-completion happens, unlike in Infragistics.
        /// </summary>
        public new AutoCompleteMode AutoCompleteMode { get; set; }
        public event EventHandler ValueChanged;
        public event EventHandler<PropertyChangedEventArgs> PropertyChanged;
        public event CancelEventHandler BeforeDropDown;
        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            if (loading) return;
            intended = Value; hasIntended = true;
            RaiseValueChanged();
        }
        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); if (!loading && SelectedIndex < 0) RaiseValueChanged(); }
        protected override void OnDropDown(EventArgs e)
        {
            var c = new CancelEventArgs(); BeforeDropDown?.Invoke(this, c);
            if (c.Cancel) { BeginInvoke((Action)(() => DroppedDown = false)); return; }
            base.OnDropDown(e);
        }
        protected override void OnKeyPress(KeyPressEventArgs e) { if (ReadOnly) e.Handled = true; base.OnKeyPress(e); }
        void RaiseValueChanged()
        {
            object v = Value;
            if (Equals(v, lastValue)) return;
            lastValue = v;
            ValueChanged?.Invoke(this, EventArgs.Empty);
            PropertyChanged?.Invoke(this, new PropertyChangedEventArgs("Value"));
        }
        public IList<ValueListItem> GetItems()
        {
            if (base.DataSource == null) return Items.List;
            var r = new List<ValueListItem>();
            for (int i = 0; i < base.Items.Count; i++)
                r.Add(new ValueListItem(FilterItemOnProperty(base.Items[i], ValueMember), GetItemText(base.Items[i])));
            return r;
        }
        public void BeginInit() { }
        public void EndInit() { }
    }
}
