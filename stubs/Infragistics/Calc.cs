// Stand-in for Infragistics.Win.UltraWinEditors.UltraWinCalc (Infragistics WinForms calculator): a
// four-function calculator with a display and its buttons; DisplayValue is the displayed number.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinEditors.UltraWinCalc
{
    public class CalculatorButton
    {
        public CalculatorButton() { }
        public CalculatorButton(int id) { }
        public CalculatorButton(string key, string text) { Key = key; Text = text; }
        public string Key { get; set; }
        public string Text { get; set; }
        public string KeyCodeValue { get; set; }
        public string KeyCodeAlternateValue { get; set; }
        public bool Visible { get; set; } = true;
    }

    public class CalculatorButtonsCollection : IEnumerable<CalculatorButton>
    {
        readonly UltraCalculator owner;
        internal readonly List<CalculatorButton> List = new List<CalculatorButton>();
        internal CalculatorButtonsCollection(UltraCalculator o) { owner = o; }
        public int Count { get { return List.Count; } }
        public CalculatorButton this[int i] { get { return List[i]; } }
        public CalculatorButton this[string key] { get { return List.FirstOrDefault(b => b.Key == key); } }
        public void Add(CalculatorButton b) { List.Add(b); owner.LayoutButtons(); }
        public void AddRange(CalculatorButton[] buttons) { List.AddRange(buttons); owner.LayoutButtons(); }
        public void Clear() { List.Clear(); owner.LayoutButtons(); }
        public IEnumerator<CalculatorButton> GetEnumerator() { return List.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return List.GetEnumerator(); }
    }

    public class CalculatorButtonEventArgs : EventArgs
    {
        public CalculatorButtonEventArgs(CalculatorButton button) { Button = button; }
        public CalculatorButton Button { get; }
    }

    public delegate void CalculatorButtonEventHandler(object sender, CalculatorButtonEventArgs e);

    public class UltraCalculator : Control, ISupportInitialize
    {
        readonly TextBox display = new TextBox { ReadOnly = true, Dock = DockStyle.Top, TextAlign = HorizontalAlignment.Right };
        readonly TableLayoutPanel pad = new TableLayoutPanel { Dock = DockStyle.Fill, ColumnCount = 4 };
        decimal accumulator; string pendingOp; bool fresh = true;

        public UltraCalculator()
        {
            Buttons = new CalculatorButtonsCollection(this);
            foreach (var k in new[] { "7", "8", "9", "/", "4", "5", "6", "*", "1", "2", "3", "-", "0", ".", "=", "+", "C" })
                Buttons.List.Add(new CalculatorButton(k, k) { KeyCodeValue = k });
            Controls.Add(pad); Controls.Add(display);
            display.Text = "0";
            LayoutButtons();
        }

        public CalculatorButtonsCollection Buttons { get; }
        /// <summary>
        /// BorderStyle is only stored in this stub and draws no border, while in Infragistics it
        /// sets the border style the calculator draws.
        /// </summary>
        public UIElementBorderStyle BorderStyle { get; set; }
        public override string Text { get { return display.Text; } set { display.Text = string.IsNullOrEmpty(value) ? "0" : value; fresh = true; } }
        public object DisplayValue
        {
            get { return decimal.TryParse(display.Text, NumberStyles.Number, CultureInfo.CurrentCulture, out var d) ? d : 0m; }
        }
        public object Value { get { return DisplayValue; } set { Text = Convert.ToString(value); } }
        public event CalculatorButtonEventHandler AfterButtonClicked;

        internal void LayoutButtons()
        {
            pad.Controls.Clear();
            var shown = Buttons.Where(b => b.Visible).ToList();
            pad.RowCount = Math.Max(1, (shown.Count + pad.ColumnCount - 1) / pad.ColumnCount);
            pad.ColumnStyles.Clear(); pad.RowStyles.Clear();
            for (int i = 0; i < pad.ColumnCount; i++) pad.ColumnStyles.Add(new ColumnStyle(SizeType.Percent, 100f / pad.ColumnCount));
            for (int i = 0; i < pad.RowCount; i++) pad.RowStyles.Add(new RowStyle(SizeType.Percent, 100f / pad.RowCount));
            foreach (var b in shown)
            {
                var btn = new Button { Text = b.Text ?? b.Key, Dock = DockStyle.Fill, Margin = new Padding(1) };
                var cb = b;
                btn.Click += (s, e) => Press(cb);
                pad.Controls.Add(btn);
            }
        }

        decimal Current { get { return (decimal)DisplayValue; } }

        void Press(CalculatorButton b)
        {
            string k = b.KeyCodeValue ?? b.Key;
            if (k.Length == 1 && (char.IsDigit(k[0]) || k == "."))
            {
                if (fresh) { display.Text = k == "." ? "0." : k; fresh = false; }
                else if (k != "." || !display.Text.Contains(".")) display.Text = display.Text == "0" && k != "." ? k : display.Text + k;
            }
            else if (k == "C") { accumulator = 0; pendingOp = null; display.Text = "0"; fresh = true; }
            else
            {
                decimal cur = Current;
                if (pendingOp != null && !fresh) cur = Apply(accumulator, pendingOp, cur);
                accumulator = cur;
                display.Text = cur.ToString(CultureInfo.CurrentCulture);
                pendingOp = k == "=" ? null : k;
                fresh = true;
            }
            AfterButtonClicked?.Invoke(this, new CalculatorButtonEventArgs(b));
        }

        static decimal Apply(decimal a, string op, decimal b)
        {
            switch (op)
            {
                case "+": return a + b;
                case "-": return a - b;
                case "*": return a * b;
                case "/": return b == 0 ? 0 : a / b;
                default: return b;
            }
        }

        public void BeginInit() { }
        public void EndInit() { }
    }
}
