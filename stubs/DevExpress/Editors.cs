// Stand-in for DevExpress.XtraEditors (DevExpress is not available here): the editors the project
// names, built on Windows Forms controls. EditValue is the value (and what data binding binds);
// looks-only properties are simply stored.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors.Controls
{
    public enum ButtonPredefines { Glyph, Down, Close, Right, Left, Up, Ellipsis, Plus, Minus, Redo, Undo, Delete, Search, Clear, Separator, Combo, DropDown, OK }

    public class EditorButton
    {
        public EditorButton() : this(ButtonPredefines.Ellipsis) { }
        public EditorButton(ButtonPredefines kind) { Kind = kind; }
        public ButtonPredefines Kind { get; set; }
        public string Caption { get; set; }
        public object Tag { get; set; }
        public bool Visible { get; set; } = true;
        public bool Enabled { get; set; } = true;
    }

    public class EditorButtonCollection : List<EditorButton>
    {
        public event EventHandler Changed;
        public new void Add(EditorButton b) { base.Add(b); Changed?.Invoke(this, EventArgs.Empty); }
        public void AddRange(EditorButton[] items) { base.AddRange(items); Changed?.Invoke(this, EventArgs.Empty); }
    }

    public class RadioGroupItem
    {
        public RadioGroupItem() { }
        public RadioGroupItem(object value, string description) { Value = value; Description = description; }
        public object Value { get; set; }
        public string Description { get; set; }
    }

    public class RadioGroupItemCollection : List<RadioGroupItem>
    {
        public event EventHandler Changed;
        public new void Add(RadioGroupItem i) { base.Add(i); Changed?.Invoke(this, EventArgs.Empty); }
        public void AddRange(RadioGroupItem[] items) { base.AddRange(items); Changed?.Invoke(this, EventArgs.Empty); }
    }

    public class ComboBoxItemCollection : List<object>
    {
        public event EventHandler Changed;
        public new void Add(object item) { base.Add(item); Changed?.Invoke(this, EventArgs.Empty); }
        public void AddRange(object[] items) { base.AddRange(items); Changed?.Invoke(this, EventArgs.Empty); }
        public new void Clear() { base.Clear(); Changed?.Invoke(this, EventArgs.Empty); }
    }

    public class ButtonPressedEventArgs : EventArgs
    {
        public ButtonPressedEventArgs(EditorButton button) { Button = button; }
        public EditorButton Button { get; }
    }
    public delegate void ButtonPressedEventHandler(object sender, ButtonPressedEventArgs e);

    public class ChangingEventArgs : CancelEventArgs
    {
        public ChangingEventArgs(object oldValue, object newValue) { OldValue = oldValue; NewValue = newValue; }
        public object OldValue { get; }
        public object NewValue { get; set; }
    }
    public delegate void ChangingEventHandler(object sender, ChangingEventArgs e);
}

namespace DevExpress.XtraEditors.Repository
{
    public class RepositoryItem : Component, ISupportInitialize
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceFocused { get; } = new AppearanceObject();
        public AppearanceObject AppearanceReadOnly { get; } = new AppearanceObject();
        public bool AutoHeight { get; set; } = true;
        public bool ReadOnly { get; set; }
        public string NullText { get; set; } = "";
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class RepositoryItemTextEdit : RepositoryItem
    {
        public char PasswordChar { get; set; }
        public bool UseSystemPasswordChar { get; set; }
        public int MaxLength { get; set; }
    }

    public class RepositoryItemButtonEdit : RepositoryItemTextEdit
    {
        public EditorButtonCollection Buttons { get; } = new EditorButtonCollection();
        public TextEditStyles TextEditStyle { get; set; }
    }

    public enum TextEditStyles { Standard, DisableTextEditor, HideTextEditor }

    public class RepositoryItemComboBox : RepositoryItemButtonEdit
    {
        public ComboBoxItemCollection Items { get; } = new ComboBoxItemCollection();
    }

    public class RepositoryItemRadioGroup : RepositoryItem
    {
        public RadioGroupItemCollection Items { get; } = new RadioGroupItemCollection();
        public int Columns { get; set; }
    }
}

namespace DevExpress.XtraEditors
{
    public class XtraForm : Form
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
    }

    public class XtraUserControl : UserControl
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
    }

    public class LabelControl : Label
    {
        public LabelControl() { AutoSize = true; Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
    }

    public class GroupControl : GroupBox, ISupportInitialize
    {
        public GroupControl() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceCaption { get; } = new AppearanceObject();
        public bool ShowCaption { get; set; } = true;
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class SimpleButtonImageOptions { public Image Image { get; set; } }

    public class SimpleButton : Button
    {
        public SimpleButton() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public SimpleButtonImageOptions ImageOptions { get; } = new SimpleButtonImageOptions();
    }

    /// <summary>Base of the editors: a control holding one Windows Forms editor, with EditValue.</summary>
    public abstract class BaseEdit : Control
    {
        private object editValue;
        private bool settingValue;

        public event EventHandler EditValueChanged;
        public event ChangingEventHandler EditValueChanging;

        protected BaseEdit() { Size = new Size(100, 20); }

        protected void SetInner(Control inner)
        {
            inner.Dock = DockStyle.Fill;
            Controls.Add(inner);
            inner.KeyDown += (s, e) => OnKeyDown(e);
            inner.KeyPress += (s, e) => OnKeyPress(e);
            inner.Click += (s, e) => OnClick(e);
            inner.DoubleClick += (s, e) => OnDoubleClick(e);
            inner.Leave += (s, e) => OnLeave(e);
            inner.Enter += (s, e) => OnEnter(e);
        }

        [Bindable(true)]
        public virtual object EditValue
        {
            get { return editValue; }
            set { SetEditValue(value, true); }
        }

        /// <summary>Sets the value; the editor is refreshed unless the change came from it.</summary>
        protected bool SetEditValue(object value, bool refresh)
        {
            if (settingValue) return false;
            if (value is DBNull) value = null;
            if (Equals(editValue, value)) return true;
            var changing = new ChangingEventArgs(editValue, value);
            EditValueChanging?.Invoke(this, changing);
            if (changing.Cancel) { if (!refresh) ShowValue(editValue); return false; }
            editValue = changing.NewValue;
            if (refresh) { settingValue = true; try { ShowValue(editValue); } finally { settingValue = false; } }
            OnEditValueChanged();
            return true;
        }

        protected bool IsSettingValue { get { return settingValue; } }
        protected abstract void ShowValue(object value);
        protected virtual void OnEditValueChanged() { EditValueChanged?.Invoke(this, EventArgs.Empty); }

        public bool ReadOnly { get; set; }
        public void SelectAll() { (Controls.Count > 0 ? Controls[0] as TextBoxBase : null)?.SelectAll(); }
        public new bool Focus() { return Controls.Count > 0 ? Controls[0].Focus() : base.Focus(); }
        public bool IsModified { get; set; }
    }

    public class TextEdit : BaseEdit
    {
        private readonly RepositoryItemTextEdit properties;
        protected readonly TextBox textBox;

        public TextEdit() : this(new RepositoryItemTextEdit()) { }
        protected TextEdit(RepositoryItemTextEdit props, Control inner = null)
        {
            properties = props;
            textBox = inner == null ? new TextBox() : null;
            SetInner(inner ?? textBox);
            (inner ?? textBox).TextChanged += (s, e) => { if (!IsSettingValue) { SetEditValue(ParseText(Controls[0].Text), false); base.Text = Controls[0].Text; } };
            properties.Appearance.Changed += (s, e) => properties.Appearance.ApplyTo(Controls[0]);
        }

        public RepositoryItemTextEdit Properties { get { return properties; } }

        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            if (textBox != null && properties.PasswordChar != '\0') textBox.PasswordChar = properties.PasswordChar;
            if (textBox != null && properties.UseSystemPasswordChar) textBox.UseSystemPasswordChar = true;
        }

        protected virtual object ParseText(string text) { return text; }

        protected override void ShowValue(object value)
        {
            Controls[0].Text = Convert.ToString(value);
            base.Text = Controls[0].Text;
        }

        public override string Text
        {
            get { return Controls.Count > 0 ? Controls[0].Text : base.Text; }
            set { EditValue = value; }
        }
    }

    public class ButtonEdit : TextEdit
    {
        public event ButtonPressedEventHandler ButtonClick;
        public ButtonEdit() : this(new RepositoryItemButtonEdit()) { }
        protected ButtonEdit(RepositoryItemButtonEdit props, Control inner = null) : base(props, inner) { }
        public new RepositoryItemButtonEdit Properties { get { return (RepositoryItemButtonEdit)base.Properties; } }
        public void PerformButtonClick(EditorButton button) { ButtonClick?.Invoke(this, new ButtonPressedEventArgs(button)); }
    }

    /// <summary>A text box with a drop-down list of Properties.Items; QueryPopUp comes before it opens.</summary>
    public class ComboBoxEdit : ButtonEdit
    {
        public event CancelEventHandler QueryPopUp;
        private readonly ComboBox combo;

        public ComboBoxEdit() : this(new ComboBox { DropDownStyle = ComboBoxStyle.DropDown }) { }
        private ComboBoxEdit(ComboBox combo) : base(new RepositoryItemComboBox(), combo)
        {
            this.combo = combo;
            Properties.Items.Changed += (s, e) => { combo.Items.Clear(); combo.Items.AddRange(Properties.Items.ToArray()); };
            combo.DropDown += (s, e) => QueryPopUp?.Invoke(this, new CancelEventArgs());
            combo.SelectedIndexChanged += (s, e) => { if (combo.SelectedIndex >= 0) SetEditValue(combo.SelectedItem, false); };
        }

        public new RepositoryItemComboBox Properties { get { return (RepositoryItemComboBox)base.Properties; } }
        public int SelectedIndex { get { return combo.SelectedIndex; } set { combo.SelectedIndex = value; } }
        public object SelectedItem { get { return combo.SelectedItem; } set { combo.SelectedItem = value; } }
    }

    /// <summary>Option buttons, one per Properties.Items entry; EditValue is the chosen item's Value.</summary>
    public class RadioGroup : BaseEdit
    {
        public event EventHandler SelectedIndexChanged;
        private readonly RepositoryItemRadioGroup properties = new RepositoryItemRadioGroup();
        private readonly FlowLayoutPanel panel = new FlowLayoutPanel { FlowDirection = FlowDirection.TopDown, WrapContents = false };
        private int selectedIndex = -1, lastIndex = -1;

        public RadioGroup()
        {
            SetInner(panel);
            properties.Items.Changed += (s, e) => BuildButtons();
        }

        public RepositoryItemRadioGroup Properties { get { return properties; } }

        private void BuildButtons()
        {
            panel.Controls.Clear();
            for (int i = 0; i < properties.Items.Count; i++)
            {
                int index = i;
                var rb = new RadioButton { Text = properties.Items[i].Description, AutoSize = true };
                rb.CheckedChanged += (s, e) => { if (rb.Checked && !IsSettingValue) SelectedIndex = index; };
                panel.Controls.Add(rb);
            }
            ShowValue(EditValue);
        }

        public int SelectedIndex
        {
            get { return selectedIndex; }
            set { EditValue = value >= 0 && value < properties.Items.Count ? properties.Items[value].Value : null; }
        }

        protected override void ShowValue(object value)
        {
            selectedIndex = properties.Items.FindIndex(i => Equals(i.Value, value) || (i.Value != null && value != null && i.Value.ToString() == value.ToString()));
            for (int i = 0; i < panel.Controls.Count; i++) ((RadioButton)panel.Controls[i]).Checked = i == selectedIndex;
        }

        protected override void OnEditValueChanged()
        {
            base.OnEditValueChanged();
            if (lastIndex != selectedIndex) { lastIndex = selectedIndex; SelectedIndexChanged?.Invoke(this, EventArgs.Empty); }
        }
    }
}
