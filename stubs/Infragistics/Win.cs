// Stand-in for Infragistics.Win (Infragistics WinForms shared types): appearances, value lists and
// the enums the forms set. Appearance members are kept as plain values; the controls apply the
// colours, font and alignment they can.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;

namespace Infragistics.Win
{
    public enum DefaultableBoolean { Default, True, False }
    public enum AutoCompleteMode { Default, None, Append }
    public enum VAlign { Default, Top, Middle, Bottom }
    public enum HAlign { Default, Left, Center, Right }
    public enum UIElementBorderStyle { Default, None, Solid, Dotted, Inset, RaisedSoft, Rounded1, Etched, Underline }
    public enum EmbeddableElementDisplayStyle { Default, Standard, Office2000 }
    public enum DropDownStyle { Default, DropDown, DropDownList }
    public enum UIElementButtonStyle { Default, Button3D }
    public enum ButtonDisplayStyle { Always, OnMouseEnter }
    public enum Alpha { Default, Opaque }

    /// <summary>
    /// Only the name, size and bold setting are kept here, whereas the Infragistics FontData also
    /// carries italic, underline and strikeout settings.
    /// </summary>
    public class FontData
    {
        public string Name { get; set; }
        public float SizeInPoints { get; set; }
        public DefaultableBoolean Bold { get; set; }
        public string BoldAsString
        {
            get { return Bold.ToString(); }
            set { Bold = (DefaultableBoolean)Enum.Parse(typeof(DefaultableBoolean), value, true); }
        }

        // The font these settings give on top of a base font (null when nothing is set).
        internal Font Apply(Font baseFont)
        {
            if (string.IsNullOrEmpty(Name) && SizeInPoints <= 0 && Bold == DefaultableBoolean.Default)
                return null;
            FontStyle style = baseFont.Style;
            if (Bold != DefaultableBoolean.Default) style = Bold == DefaultableBoolean.True ? style | FontStyle.Bold : style & ~FontStyle.Bold;
            return new Font(string.IsNullOrEmpty(Name) ? baseFont.FontFamily.Name : Name,
                SizeInPoints > 0 ? SizeInPoints : baseFont.SizeInPoints, style);
        }
    }

    public class Appearance
    {
        public Appearance() { }
        public Appearance(string key) { Key = key; }
        public string Key { get; set; }
        public Color BackColor { get; set; }
        public Color BackColorDisabled { get; set; }
        public Color BackColorDisabled2 { get; set; }
        public Color ForeColor { get; set; }
        public Color ForeColorDisabled { get; set; }
        public Color BorderColor { get; set; }
        public Color BorderColor3DBase { get; set; }
        public Alpha BorderAlpha { get; set; }
        public object Image { get; set; }
        public FontData FontData { get; } = new FontData();
        public VAlign TextVAlign { get; set; }
        public HAlign TextHAlign { get; set; }
        public string TextVAlignAsString
        {
            get { return TextVAlign.ToString(); }
            set { TextVAlign = (VAlign)Enum.Parse(typeof(VAlign), value, true); }
        }
        public string TextHAlignAsString
        {
            get { return TextHAlign.ToString(); }
            set { TextHAlign = (HAlign)Enum.Parse(typeof(HAlign), value, true); }
        }

        internal ContentAlignment Alignment(ContentAlignment current)
        {
            int col = TextHAlign == HAlign.Center ? 1 : TextHAlign == HAlign.Right ? 2 : TextHAlign == HAlign.Left ? 0 : -1;
            int row = TextVAlign == VAlign.Middle ? 1 : TextVAlign == VAlign.Bottom ? 2 : TextVAlign == VAlign.Top ? 0 : -1;
            int cur = (int)current, curRow = cur >= 0x100 ? 2 : cur >= 0x10 ? 1 : 0;
            int curCol = (cur >> (4 * curRow)) == 4 ? 2 : (cur >> (4 * curRow)) == 2 ? 1 : 0;
            if (col < 0) col = curCol;
            if (row < 0) row = curRow;
            return (ContentAlignment)((1 << col) << (4 * row));
        }

        // Applies colours, font and text alignment to a plain WinForms control.
        internal void ApplyTo(System.Windows.Forms.Control c)
        {
            // The disabled colours, border colours, border alpha and Image are stored but never
            // applied in this stub, whereas Infragistics controls draw them when they paint.
            if (!BackColor.IsEmpty) c.BackColor = BackColor;
            if (!ForeColor.IsEmpty) c.ForeColor = ForeColor;
            Font f = FontData.Apply(c.Font);
            if (f != null) c.Font = f;
            if (c is System.Windows.Forms.Label l) l.TextAlign = Alignment(l.TextAlign);
            else if (c is System.Windows.Forms.ButtonBase b) b.TextAlign = Alignment(b.TextAlign);
            else if (c is System.Windows.Forms.TextBox t && TextHAlign != HAlign.Default)
                t.TextAlign = TextHAlign == HAlign.Right ? System.Windows.Forms.HorizontalAlignment.Right
                    : TextHAlign == HAlign.Center ? System.Windows.Forms.HorizontalAlignment.Center : System.Windows.Forms.HorizontalAlignment.Left;
        }
    }

    public class Margins
    {
        readonly Action changed;
        internal Margins(Action onChange) { changed = onChange; }
        int l, r, t, b;
        public int Left { get { return l; } set { l = value; changed?.Invoke(); } }
        public int Right { get { return r; } set { r = value; changed?.Invoke(); } }
        public int Top { get { return t; } set { t = value; changed?.Invoke(); } }
        public int Bottom { get { return b; } set { b = value; changed?.Invoke(); } }
    }

    public class PropertyChangedEventArgs : EventArgs
    {
        public PropertyChangedEventArgs(string name) { PropertyName = name; }
        public string PropertyName { get; }
    }

    // A list of value/text pairs, given to a grid column or combo editor.
    public interface IValueList
    {
        IList<ValueListItem> GetItems();
    }

    public class ValueListItem
    {
        public ValueListItem() { }
        public ValueListItem(object dataValue) { DataValue = dataValue; }
        public ValueListItem(object dataValue, string displayText) { DataValue = dataValue; DisplayText = displayText; }
        public object DataValue { get; set; }
        string text;
        public string DisplayText
        {
            get { return text ?? (DataValue == null ? "" : DataValue.ToString()); }
            set { text = value; }
        }
        public object Tag { get; set; }
        public object ListObject { get; internal set; }
        public Appearance Appearance { get; set; } = new Appearance();
        public int Index { get; internal set; } = -1;
        public override string ToString() { return DisplayText; }
    }

    public class ValueListItemsCollection : IEnumerable<ValueListItem>
    {
        readonly List<ValueListItem> items = new List<ValueListItem>();
        internal event EventHandler Changed;
        void Renumber() { for (int i = 0; i < items.Count; i++) items[i].Index = i; Changed?.Invoke(this, EventArgs.Empty); }
        public int Count { get { return items.Count; } }
        public ValueListItem this[int index] { get { return items[index]; } }
        public ValueListItem Add(ValueListItem item) { items.Add(item); Renumber(); return item; }
        public ValueListItem Add(object dataValue) { return Add(new ValueListItem(dataValue)); }
        public ValueListItem Add(object dataValue, string displayText) { return Add(new ValueListItem(dataValue, displayText)); }
        public void AddRange(ValueListItem[] range) { items.AddRange(range); Renumber(); }
        public void Insert(int index, ValueListItem item) { items.Insert(index, item); Renumber(); }
        public void Remove(ValueListItem item) { items.Remove(item); Renumber(); }
        public void RemoveAt(int index) { items.RemoveAt(index); Renumber(); }
        public void Clear() { items.Clear(); Renumber(); }
        public int IndexOf(ValueListItem item) { return items.IndexOf(item); }
        public bool Contains(ValueListItem item) { return items.Contains(item); }
        public IEnumerator<ValueListItem> GetEnumerator() { return items.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return items.GetEnumerator(); }
        internal List<ValueListItem> List { get { return items; } }
    }

    public class ValueList : IValueList
    {
        public ValueList() { }
        public ValueList(int key) { Key = key.ToString(); }
        public ValueList(string key) { Key = key; }
        public string Key { get; set; }
        public ValueListItemsCollection ValueListItems { get; } = new ValueListItemsCollection();
        public Appearance Appearance { get; set; } = new Appearance();
        public ValueListDisplayStyle DisplayStyle { get; set; }
        public IList<ValueListItem> GetItems() { return ValueListItems.List; }
    }

    /// <summary>
    /// This stub defines only Default, whereas the Infragistics enum also has members that show the
    /// display text, the data value or a picture.
    /// </summary>
    public enum ValueListDisplayStyle { Default }

    public class ValueListsCollection : IEnumerable<ValueList>
    {
        readonly List<ValueList> lists = new List<ValueList>();
        public int Count { get { return lists.Count; } }
        public ValueList this[int index] { get { return lists[index]; } }
        public ValueList this[string key] { get { return lists.Find(v => string.Equals(v.Key, key, StringComparison.OrdinalIgnoreCase)); } }
        public ValueList Add(string key) { var v = new ValueList(key); lists.Add(v); return v; }
        public ValueList Add(ValueList v) { lists.Add(v); return v; }
        public void AddRange(ValueList[] range) { lists.AddRange(range); }
        public bool Exists(string key) { return this[key] != null; }
        public void Clear() { lists.Clear(); }
        public IEnumerator<ValueList> GetEnumerator() { return lists.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return lists.GetEnumerator(); }
    }

    // Screen element under the mouse (the grids report the row under a point).
    public class UIElement
    {
        public UIElement Parent { get; internal set; }
        internal object Context;
        public virtual object GetContext(Type type)
        {
            if (Context != null && type.IsInstanceOfType(Context)) return Context;
            return Parent?.GetContext(type);
        }
        public UIElement GetAncestor(Type type)
        {
            for (UIElement e = this; e != null; e = e.Parent) if (type.IsInstanceOfType(e)) return e;
            return null;
        }
        // Column borders are resized by the grid's own headers, so no element here is adjustable.
        public virtual UIElement AdjustableElementFromPoint(Point p) { return null; }
        public UIElement LastElementEntered { get; internal set; }
    }
}
