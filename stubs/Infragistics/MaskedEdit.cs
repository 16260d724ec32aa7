// Stand-in for Infragistics.Win.UltraWinMaskedEdit (Infragistics WinForms masked editor): a
// MaskedTextBox; the Infragistics input mask is turned into a .NET mask, Value/Text follow
// DataMode and EditAs.
using System;
using System.ComponentModel;
using System.Globalization;
using System.Text;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinMaskedEdit
{
    public enum EditAsType { UseSpecifiedMask, String, Text, Date, DateTime, DateWithDefaultMask }
    public enum MaskMode { Raw, IncludeLiterals, IncludePromptChars, IncludeLiteralsWithPadding }

    public class MaskChangedEventArgs : EventArgs
    {
    }
    public delegate void MaskChangedEventHandler(object sender, MaskChangedEventArgs e);

    public class UltraMaskedEdit : MaskedTextBox, ISupportInitialize
    {
        string inputMask = "";
        EditAsType editAs;
        MaskMode dataMode = MaskMode.IncludeLiterals;

        public UltraMaskedEdit() { PromptChar = '_'; }

        // Infragistics mask characters: # 9 n digits, A a & C letters/characters, > < case,
        // \ escapes, mm/dd/yyyy and {date} dates; anything else is a literal.
        internal static string ToNetMask(string mask)
        {
            if (string.IsNullOrEmpty(mask)) return "";
            string m = mask.Replace("{date}", "mm/dd/yyyy").Replace("{LOC}", "");
            var sb = new StringBuilder();
            for (int i = 0; i < m.Length; i++)
            {
                char c = m[i];
                if (m.Substring(i).StartsWith("yyyy")) { sb.Append("0000"); i += 3; continue; }
                if (m.Substring(i).StartsWith("mm") || m.Substring(i).StartsWith("dd")) { sb.Append("00"); i += 1; continue; }
                switch (c)
                {
                    case '#': case '9': case 'n': sb.Append('9'); break;
                    case 'A': case 'a': case '&': case 'C': case '>': case '<': sb.Append(c); break;
                    case '\\': if (i + 1 < m.Length) { sb.Append('\\').Append(m[++i]); } break;
                    default:
                        if ("0L?$,.:/|".IndexOf(c) >= 0 || char.IsLetterOrDigit(c)) sb.Append('\\');
                        sb.Append(c); break;
                }
            }
            return sb.ToString();
        }

        public string InputMask
        {
            get { return inputMask; }
            set
            {
                string old = inputMask;
                inputMask = value ?? "";
                // a new mask shows the same value another way: no ValueChanged for it
                maskSetting = true;
                try { Mask = ToNetMask(inputMask); } finally { maskSetting = false; }
                // a character that is also the prompt character (a zip's 0 under PromptChar 0) is
                // kept; Mono's box forgets this with each new mask
                ResetOnPrompt = false;
                if (old != inputMask) MaskChanged?.Invoke(this, new MaskChangedEventArgs());
            }
        }
        public EditAsType EditAs
        {
            get { return editAs; }
            set
            {
                editAs = value;
                if (string.IsNullOrEmpty(inputMask) && (value == EditAsType.Date || value == EditAsType.DateWithDefaultMask || value == EditAsType.DateTime))
                    InputMask = "mm/dd/yyyy";
            }
        }
        public MaskMode DataMode { get { return dataMode; } set { dataMode = value; } }
        public Appearance Appearance { get; set; } = new Appearance();
        public Appearance MaskLiteralsAppearance { get; set; } = new Appearance();
        public Appearance PromptCharacterAppearance { get; set; } = new Appearance();
        public bool UseFlatMode { get; set; }
        public object MinValue { get; set; }
        public object MaxValue { get; set; }
        public new UIElementBorderStyle BorderStyle { get; set; }

        string TextAs(MaskMode mode)
        {
            var keep = TextMaskFormat;
            TextMaskFormat = mode == MaskMode.Raw ? MaskFormat.ExcludePromptAndLiterals
                : mode == MaskMode.IncludeLiterals ? MaskFormat.IncludeLiterals
                : mode == MaskMode.IncludePromptChars ? MaskFormat.IncludePrompt : MaskFormat.IncludePromptAndLiterals;
            string t = base.Text;
            TextMaskFormat = keep;
            if (mode == MaskMode.IncludeLiteralsWithPadding) t = t.Replace(PromptChar, ' ');
            return t;
        }

        // Text as DataMode gives it to the data source (Raw: the phone's binding stores the digits
        // alone; the default, the mask's literals without prompt characters).
        public override string Text
        {
            get { return string.IsNullOrEmpty(Mask) ? base.Text : TextAs(dataMode); }
            set
            {
                // a date box given the culture's short date ("7/7/1985") shows it in its mask
                if ((editAs == EditAsType.Date || editAs == EditAsType.DateTime || editAs == EditAsType.DateWithDefaultMask)
                    && DateTime.TryParse(value, CultureInfo.CurrentCulture, DateTimeStyles.None, out var d)) { Value = d; return; }
                // the prompt character in a value is an empty place of the mask and the spaces around
                // it pad it (a masked SSN " *****6666" under PromptChar * shows ***-**-6666); a digit
                // prompt character (a zip's 0 under PromptChar 0) is a digit
                if (!string.IsNullOrEmpty(Mask) && value != null) { ResetOnPrompt = !char.IsDigit(PromptChar); value = value.Trim(' '); }
                base.Text = value;
            }
        }

        public object Value
        {
            get
            {
                string raw = string.IsNullOrEmpty(Mask) ? base.Text : TextAs(MaskMode.Raw);
                if (editAs == EditAsType.Date || editAs == EditAsType.DateTime || editAs == EditAsType.DateWithDefaultMask)
                {
                    return DateTime.TryParse(TextAs(MaskMode.IncludeLiterals), CultureInfo.CurrentCulture, DateTimeStyles.None, out var d) ? (object)d : DBNull.Value;
                }
                if (raw.Trim().Length == 0) return DBNull.Value;
                return string.IsNullOrEmpty(Mask) ? base.Text : TextAs(dataMode);
            }
            set
            {
                if (value == null || value is DBNull) base.Text = "";
                else if (value is DateTime d) base.Text = d.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture);
                else Text = Convert.ToString(value);
                given = value; shown = base.Text;
            }
        }
        object given; string shown;  // the value last given and the text it showed

        // .NET's binding writes a value back once the box changed it, Mono's each time the box is
        // left (a member's masked SSN went back through SSNMasked and was stored as " 6666"): a box
        // still showing the value its source holds writes nothing back.
        protected override void OnValidating(CancelEventArgs e)
        {
            var held = new System.Collections.Generic.List<Binding>();
            foreach (Binding b in DataBindings)
            {
                if (!string.Equals(b.PropertyName, "Value", StringComparison.OrdinalIgnoreCase) || b.DataSourceUpdateMode != DataSourceUpdateMode.OnValidation || base.Text != shown) continue;
                object item = b.BindingManagerBase != null && b.BindingManagerBase.Position >= 0 ? b.BindingManagerBase.Current : null;
                var pd = item == null ? null : TypeDescriptor.GetProperties(item).Find(b.BindingMemberInfo.BindingField, true);
                if (pd != null && Equals(pd.GetValue(item), given)) { b.DataSourceUpdateMode = DataSourceUpdateMode.Never; held.Add(b); }
            }
            try { base.OnValidating(e); }
            finally { foreach (var b in held) b.DataSourceUpdateMode = DataSourceUpdateMode.OnValidation; }
        }

        public event MaskChangedEventHandler MaskChanged;
        public event EventHandler ValueChanged;
        bool maskSetting;
        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); if (!maskSetting) ValueChanged?.Invoke(this, e); }
        public void BeginInit() { }
        public void EndInit() { }
    }
}
