// Stand-in for DevExpress.Utils (DevExpress is not available here): the types the project names,
// built on Windows Forms. Looks-only properties are simply stored.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;

namespace DevExpress.Utils
{
    public enum DefaultBoolean { True, False, Default }
    public enum HorzAlignment { Default, Near, Center, Far }
    public enum VertAlignment { Default, Top, Center, Bottom }
    public enum WordWrap { Default, NoWrap, Wrap }
    public enum FormatType { None, Numeric, DateTime, Custom }
    public enum Trimming { Default, None, Character, Word, EllipsisCharacter, EllipsisWord, EllipsisPath }
    public enum Locations { Default, Left, Top, Right, Bottom }
    public enum ToolTipAnchor { Default, Object, Cursor }
    public enum GroupElementLocation { Default, BeforeText, AfterText }

    public struct PointFloat
    {
        public PointFloat(float x, float y) { X = x; Y = y; }
        public float X { get; set; }
        public float Y { get; set; }
    }

    public class KeyShortcut
    {
        public KeyShortcut(Keys key) { Key = key; }
        public Keys Key { get; }
    }

    /// <summary>How a value is shown: FormatType/FormatString applied through String.Format.</summary>
    public class FormatInfo
    {
        public FormatType FormatType { get; set; }
        public string FormatString { get; set; } = "";

        public string GetDisplayText(object value)
        {
            if (value == null || value is DBNull) return "";
            // FormatType is not read here, so FormatString is applied to any IFormattable value
            // even when FormatType is None; DevExpress leaves the value unformatted when
            // FormatType is None.
            if (string.IsNullOrEmpty(FormatString) || !(value is IFormattable)) return Convert.ToString(value, CultureInfo.CurrentCulture);
            try { return FormatString.Contains("{") ? string.Format(FormatString, value) : ((IFormattable)value).ToString(FormatString, CultureInfo.CurrentCulture); }
            catch (FormatException) { return Convert.ToString(value, CultureInfo.CurrentCulture); }
        }
    }

    /// <summary>A list of images (designer art); the images are kept, nothing else.</summary>
    public class ImageCollection : Component, ISupportInitialize
    {
        public ImageCollection() { }
        public ImageCollection(IContainer container) { container?.Add(this); }
        public List<Image> Images { get; } = new List<Image>();
        /// <summary>
        /// Setting ImageStream here only keeps the object and leaves Images empty, whereas
        /// DevExpress loads the images held in the stream.
        /// </summary>
        public ImageCollectionStreamer ImageStream { get; set; }
        public Size ImageSize { get; set; } = new Size(16, 16);
        public void BeginInit() { }
        public void EndInit() { }
    }

    [Serializable]
    public class ImageCollectionStreamer { }

    public class AppearanceOptions
    {
        public bool UseFont { get; set; }
        public bool UseBackColor { get; set; }
        public bool UseForeColor { get; set; }
        public bool UseTextOptions { get; set; }
        public bool UseBorderColor { get; set; }
        public bool UseImage { get; set; }
    }

    public class TextOptions
    {
        public HorzAlignment HAlignment { get; set; }
        public VertAlignment VAlignment { get; set; }
        public WordWrap WordWrap { get; set; }
        public Trimming Trimming { get; set; }
    }

    /// <summary>Colours and font of a control; the owner applies them when they are set.</summary>
    public class AppearanceObject
    {
        private Font font; private Color backColor = Color.Empty, foreColor = Color.Empty;
        public event EventHandler Changed;
        public AppearanceOptions Options { get; } = new AppearanceOptions();
        public TextOptions TextOptions { get; } = new TextOptions();
        /// <summary>
        /// Setting Font, BackColor or ForeColor here raises Changed but leaves Options untouched,
        /// while DevExpress turns on the matching Use flag. ApplyTo below copies only these three
        /// values and ignores the Use flags, TextOptions and the other stored looks.
        /// </summary>
        public Font Font { get { return font; } set { font = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public Color BackColor { get { return backColor; } set { backColor = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public Color ForeColor { get { return foreColor; } set { foreColor = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public Color BackColor2 { get; set; }
        public Color BorderColor { get; set; }
        public float FontSizeDelta { get; set; }
        public FontStyle FontStyleDelta { get; set; }
        public Image Image { get; set; }
        public LinearGradientMode GradientMode { get; set; }

        internal void ApplyTo(Control c)
        {
            if (font != null) c.Font = font;
            if (backColor != Color.Empty) c.BackColor = backColor;
            if (foreColor != Color.Empty) c.ForeColor = foreColor;
        }
    }

    public class SerializableAppearanceObject : AppearanceObject { }

    /// <summary>Appearances of an element in its states.</summary>
    public class StateAppearances
    {
        public AppearanceObject Normal { get; } = new AppearanceObject();
        public AppearanceObject Hovered { get; } = new AppearanceObject();
        public AppearanceObject Pressed { get; } = new AppearanceObject();
        public AppearanceObject Disabled { get; } = new AppearanceObject();
        public AppearanceObject Selected { get; } = new AppearanceObject();
    }

    /// <summary>A small window that says a long task is running.</summary>
    public class WaitDialogForm : Form
    {
        private readonly Label label = new Label { Dock = DockStyle.Fill, TextAlign = ContentAlignment.MiddleCenter };
        public WaitDialogForm() : this("Loading Data. Please Wait...") { }
        public WaitDialogForm(string caption) : this(caption, "") { }
        public WaitDialogForm(string caption, string title)
        {
            FormBorderStyle = FormBorderStyle.FixedToolWindow;
            StartPosition = FormStartPosition.CenterScreen;
            ShowInTaskbar = false;
            Size = new Size(260, 80);
            Text = title;
            label.Text = caption;
            Controls.Add(label);
            Show();
            Application.DoEvents();
        }
        public string Caption { get { return label.Text; } set { label.Text = value; Application.DoEvents(); } }
        public void SetCaption(string caption) { Caption = caption; }
    }
}

namespace DevExpress.LookAndFeel
{
    public enum LookAndFeelStyle { Flat, UltraFlat, Style3D, Office2003, WindowsXP, Skin }

    /// <summary>Skin settings of a control: looks only, stored.</summary>
    public class UserLookAndFeel
    {
        public string SkinName { get; set; } = "";
        public bool UseDefaultLookAndFeel { get; set; } = true;
        public bool UseWindowsXPTheme { get; set; }
        public LookAndFeelStyle Style { get; set; } = LookAndFeelStyle.Skin;
        public System.Drawing.Color SkinMaskColor { get; set; }
        public System.Drawing.Color SkinMaskColor2 { get; set; }
    }
}

namespace DevExpress.Data
{
    public enum ColumnSortOrder { None, Ascending, Descending }
    public enum SummaryItemType { Sum, Min, Max, Count, Average, Custom, None }
}

namespace DevExpress.Data
{
    /// <summary>Evaluates the criteria language used by format rules and calculated fields:
    /// [Field], literals ('text', numbers, True/False, Null), = == &lt;&gt; != &lt; &gt; &lt;= &gt;=, + - * /,
    /// And Or Not, and the functions Iif, Concat, IsNull, Len, Upper, Lower, Trim, ToStr.</summary>
    internal sealed class ExpressionEvaluator
    {
        private readonly string text; private int pos;
        private readonly Func<string, object> field;
        private ExpressionEvaluator(string text, Func<string, object> field) { this.text = text ?? ""; this.field = field; }

        public static object Evaluate(string expression, Func<string, object> field)
        {
            if (string.IsNullOrWhiteSpace(expression)) return null;
            var ev = new ExpressionEvaluator(expression, field);
            var v = ev.Or();
            return v;
        }

        public static bool IsTrue(object v) { return v is bool b ? b : v != null && !(v is DBNull) && IsNum(v) && Convert.ToDecimal(v) != 0; }

        private void Skip() { while (pos < text.Length && char.IsWhiteSpace(text[pos])) pos++; }
        private bool Eat(string s)
        {
            Skip();
            if (string.Compare(text, pos, s, 0, s.Length, StringComparison.OrdinalIgnoreCase) != 0) return false;
            if (char.IsLetter(s[0]) && pos + s.Length < text.Length && char.IsLetterOrDigit(text[pos + s.Length])) return false;
            pos += s.Length; return true;
        }

        private object Or() { var l = And(); while (Eat("Or") || Eat("||")) { var r = And(); l = IsTrue(l) || IsTrue(r); } return l; }
        private object And() { var l = Not(); while (Eat("And") || Eat("&&")) { var r = Not(); l = IsTrue(l) && IsTrue(r); } return l; }
        private object Not() { if (Eat("Not") || Eat("!")) return !IsTrue(Not()); return Compare(); }

        private object Compare()
        {
            var l = Add();
            foreach (var op in new[] { "==", "<>", "!=", "<=", ">=", "=", "<", ">" })
            {
                if (!Eat(op)) continue;
                var r = Add();
                int c = Cmp(l, r);
                switch (op)
                {
                    case "==": case "=": return c == 0;
                    case "<>": case "!=": return c != 0;
                    case "<": return c < 0;
                    case ">": return c > 0;
                    case "<=": return c <= 0;
                    default: return c >= 0;
                }
            }
            return l;
        }

        private object Add()
        {
            var l = Mul();
            while (true)
            {
                if (Eat("+")) { var r = Mul(); l = (l is string || r is string) ? Str(l) + Str(r) : (object)(Num(l) + Num(r)); }
                else if (Eat("-")) { var r = Mul(); l = Num(l) - Num(r); }
                else return l;
            }
        }

        private object Mul()
        {
            var l = Unary();
            while (true)
            {
                if (Eat("*")) l = Num(l) * Num(Unary());
                else if (Eat("/")) { var r = Num(Unary()); l = r == 0 ? 0m : Num(l) / r; }
                else return l;
            }
        }

        private object Unary() { if (Eat("-")) return -Num(Unary()); return Primary(); }

        private object Primary()
        {
            Skip();
            if (pos >= text.Length) return null;
            char ch = text[pos];
            if (ch == '(') { pos++; var v = Or(); Eat(")"); return v; }
            if (ch == '[') { int end = text.IndexOf(']', pos); string name = text.Substring(pos + 1, end - pos - 1); pos = end + 1; var v = field(name); return v is DBNull ? null : v; }
            if (ch == '\'')
            {
                var sb = new System.Text.StringBuilder(); pos++;
                while (pos < text.Length) { if (text[pos] == '\'') { if (pos + 1 < text.Length && text[pos + 1] == '\'') { sb.Append('\''); pos += 2; continue; } pos++; break; } sb.Append(text[pos++]); }
                return sb.ToString();
            }
            if (char.IsDigit(ch) || ch == '.')
            {
                int start = pos; while (pos < text.Length && (char.IsDigit(text[pos]) || text[pos] == '.')) pos++;
                var d = decimal.Parse(text.Substring(start, pos - start), CultureInfo.InvariantCulture);
                if (pos < text.Length && "mMfFdD".IndexOf(text[pos]) >= 0) pos++;
                return d;
            }
            if (ch == '#') { int end = text.IndexOf('#', pos + 1); var d = DateTime.Parse(text.Substring(pos + 1, end - pos - 1), CultureInfo.InvariantCulture); pos = end + 1; return d; }
            int s = pos; while (pos < text.Length && (char.IsLetterOrDigit(text[pos]) || text[pos] == '_')) pos++;
            string word = text.Substring(s, pos - s);
            if (word.Equals("True", StringComparison.OrdinalIgnoreCase)) return true;
            if (word.Equals("False", StringComparison.OrdinalIgnoreCase)) return false;
            if (word.Equals("Null", StringComparison.OrdinalIgnoreCase)) return null;
            var args = new List<object>();
            if (Eat("(")) { if (!Eat(")")) { do args.Add(Or()); while (Eat(",")); Eat(")"); } }
            switch (word.ToLowerInvariant())
            {
                case "iif":
                    for (int i = 0; i + 1 < args.Count; i += 2) if (IsTrue(args[i])) return args[i + 1];
                    return args.Count % 2 == 1 ? args[args.Count - 1] : null;
                case "concat": return string.Concat(args.Select(Str));
                case "isnull": return args.Count == 1 ? (object)(args[0] == null) : args[0] ?? args[1];
                case "len": return (decimal)Str(args[0]).Length;
                case "upper": return Str(args[0]).ToUpperInvariant();
                case "lower": return Str(args[0]).ToLowerInvariant();
                case "trim": return Str(args[0]).Trim();
                case "tostr": return Str(args[0]);
                case "round": return Math.Round(Num(args[0]), args.Count > 1 ? (int)Num(args[1]) : 0);
                default: return null;
            }
        }

        private static bool IsNum(object o) { return o is int || o is long || o is short || o is byte || o is decimal || o is double || o is float; }
        private static decimal Num(object o) { if (o == null || o is DBNull) return 0; if (o is bool b) return b ? 1 : 0; try { return Convert.ToDecimal(o, CultureInfo.InvariantCulture); } catch (Exception) { return 0; } }
        private static string Str(object o) { return o == null || o is DBNull ? "" : o is decimal d ? d.ToString(CultureInfo.CurrentCulture) : Convert.ToString(o, CultureInfo.CurrentCulture); }

        private static int Cmp(object a, object b)
        {
            if (a == null || b == null) return a == null && b == null ? 0 : a == null ? -1 : 1;
            if (a is bool || b is bool) return IsTrue(a).CompareTo(IsTrue(b));
            if (IsNum(a) && IsNum(b)) return Num(a).CompareTo(Num(b));
            if (a is DateTime da && b is DateTime db) return da.CompareTo(db);
            return string.Compare(Str(a), Str(b), StringComparison.OrdinalIgnoreCase);
        }
    }
}
