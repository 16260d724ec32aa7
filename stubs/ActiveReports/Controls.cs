// Stand-in for the report controls of DataDynamics ActiveReports (DataDynamics.ActiveReports.ARControl,
// TextBox, Label, CheckBox, Picture, Line, Shape, SubReport, Barcode, RichTextBox, PageBreak).
// A control holds its text and value; a bound control takes the value of its DataField from the
// report's Fields when its section is formatted. Position and style members are kept, not drawn.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.IO;

namespace DataDynamics.ActiveReports
{
    public enum BorderLineStyle { None, Solid, Dash, Dot, DashDot, DashDotDot, Double, ThickSolid, ThickDash, ThickDot, ThickDashDot, ThickDashDotDot, ThickDouble }
    public enum SizeModes { Clip, Stretch, Zoom }

    public class Border
    {
        public BorderLineStyle TopStyle { get; set; }
        public BorderLineStyle BottomStyle { get; set; }
        public BorderLineStyle LeftStyle { get; set; }
        public BorderLineStyle RightStyle { get; set; }
        public Color TopColor { get; set; }
        public Color BottomColor { get; set; }
        public Color LeftColor { get; set; }
        public Color RightColor { get; set; }
    }

    public abstract class ARControl : Component, ISupportInitialize
    {
        private bool _visible = true;
        public string Name { get; set; }
        public float Left { get; set; }
        public float Top { get; set; }
        public float Width { get; set; }
        public float Height { get; set; }
        public PointF Location { get { return new PointF(Left, Top); } set { Left = value.X; Top = value.Y; } }
        public SizeF Size { get { return new SizeF(Width, Height); } set { Width = value.Width; Height = value.Height; } }
        public bool Visible { get { return _visible; } set { _visible = value; } }
        public object Tag { get; set; }
        public virtual string DataField { get; set; }
        public Section Parent { get; internal set; }

        public void BeginInit() { }
        public void EndInit() { }

        // Takes the value of the field named by DataField.
        internal virtual void Bind(object value) { }
        // The text this control puts on the page; Nothing puts nothing.
        internal virtual string PageText() { return null; }

        internal static object FromField(object value) { return value is DBNull ? null : value; }
        internal static string Format(object value, string format)
        {
            if (value == null || value is DBNull) return "";
            var f = value as IFormattable;
            if (f != null && !string.IsNullOrEmpty(format)) return f.ToString(format, null);
            return Convert.ToString(value);
        }
    }

    // A control with a border and a style string (text controls).
    public abstract class TextControl : ARControl
    {
        private readonly Border _border = new Border();
        public Border Border { get { return _border; } }
        public string Style { get; set; }
        public string ClassName { get; set; }
        public Color BackColor { get; set; }
        public Color ForeColor { get; set; }
        public virtual string Text { get; set; }
        internal override string PageText() { return Text; }
    }

    public class Label : TextControl
    {
        public string HyperLink { get; set; }
        public bool WordWrap { get; set; }
        public bool MultiLine { get; set; }
        public object Value { get { return Text; } set { Text = Format(value, null); } }
        internal override void Bind(object value) { Text = Format(FromField(value), null); }
    }

    public class TextBox : TextControl
    {
        private object _value;
        private string _text;
        private string _outputFormat;
        public bool CanGrow { get; set; }
        public bool CanShrink { get; set; }
        public bool MultiLine { get; set; }
        public bool WordWrap { get; set; }
        public string HyperLink { get; set; }
        public string OutputFormat
        {
            get { return _outputFormat; }
            set { _outputFormat = value; if (_value != null) _text = Format(_value, value); }
        }
        // Setting Value shows it through OutputFormat; setting Text makes the text the value.
        public object Value { get { return _value; } set { _value = FromField(value); _text = Format(_value, _outputFormat); } }
        public override string Text { get { return _text; } set { _text = value; _value = value; } }
        internal override void Bind(object value) { Value = value; }
    }

    public class CheckBox : TextControl
    {
        public bool Checked { get; set; }
        public object Value { get { return Checked; } set { value = FromField(value); Checked = value != null && Convert.ToBoolean(value); } }
        internal override void Bind(object value) { Value = value; }
        /// <summary>
        /// A check box's page text is a "[X] " or "[ ] " prefix before its caption, whereas
        /// ActiveReports draws a check box glyph.
        /// </summary>
        internal override string PageText() { return (Checked ? "[X] " : "[ ] ") + Text; }
    }

    /// <summary>
    /// The barcode only keeps its value as text and no symbol is drawn, unlike ActiveReports, which
    /// renders the barcode image.
    /// </summary>
    public class Barcode : TextControl
    {
        public object Value { get { return Text; } set { Text = Format(FromField(value), null); } }
        internal override void Bind(object value) { Value = value; }
    }

    public class RichTextBox : TextControl
    {
        internal override void Bind(object value) { Text = Format(FromField(value), null); }
    }

    public class Picture : ARControl
    {
        private Stream _imageData;
        public Image Image { get; set; }
        public Stream ImageData { get { return _imageData; } set { _imageData = value; Image = value == null ? null : Image.FromStream(value); } }
        public SizeModes SizeMode { get; set; }
        public Color LineColor { get; set; }
        public float LineWeight { get; set; }
        public string HyperLink { get; set; }
        internal override void Bind(object value) { var b = FromField(value) as byte[]; ImageData = b == null ? null : new MemoryStream(b); }
    }

    public class Line : ARControl
    {
        public float X1 { get; set; }
        public float X2 { get; set; }
        public float Y1 { get; set; }
        public float Y2 { get; set; }
        public float LineWeight { get; set; }
        public Color LineColor { get; set; }
    }

    public class Shape : ARControl
    {
        public float RoundingRadius { get; set; }
        public float LineWeight { get; set; }
        public Color LineColor { get; set; }
        public Color BackColor { get; set; }
    }

    // Starts a new page where it stands.
    public class PageBreak : ARControl { }

    // Runs its report on the report's own data each time its section is printed; the sub-report's
    // text stands in the page where the control stands.
    public class SubReport : ARControl
    {
        private readonly Border _border = new Border();
        public Border Border { get { return _border; } }
        public ActiveReport Report { get; set; }
        public bool CloseBorder { get; set; }
        public bool CanGrow { get; set; }
        public bool CanShrink { get; set; }
        internal override string PageText()
        {
            if (Report == null) return null;
            return Report.RunAsSubReport();
        }
    }

    public class ControlCollection : Collection<ARControl>
    {
        private readonly Section _owner;
        internal ControlCollection(Section owner) { _owner = owner; }
        public void AddRange(ARControl[] controls) { foreach (var c in controls) Add(c); }
        public ARControl this[string name]
        {
            get { foreach (var c in this) if (string.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase)) return c; return null; }
        }
        protected override void InsertItem(int index, ARControl item) { item.Parent = _owner; base.InsertItem(index, item); }
    }
}
