// Stand-in for Visual WebGUI (Gizmox, commercial, not served): the input and display controls the
// forms use. Each holds the System.Windows.Forms control that does the work (see Control.Host) and
// hands on the members the forms call, with the web-only ones added.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using SWF = System.Windows.Forms;

namespace Gizmox.WebGUI.Forms
{
    public class Label : Control
    {
        private readonly SWF.Label _label = new SWF.Label();
        public Label() { Host(_label); }
        public ContentAlignment TextAlign { get => _label.TextAlign; set => _label.TextAlign = value; }
        public override Size GetPreferredSize(Size proposedSize) => _label.GetPreferredSize(proposedSize) + Padding.Size;
    }

    /// <summary>A link; with a client action registered, a click runs it in the browser (here: the host).</summary>
    public class LinkLabel : Control
    {
        private readonly SWF.LinkLabel _link = new SWF.LinkLabel();
        private string[] _clientAction;

        public LinkLabel()
        {
            Host(_link);
            Click += (s, e) => { if (_clientAction != null) Hosting.WebHost.RunClientAction(_clientAction); };
        }

        public ContentAlignment TextAlign { get => _link.TextAlign; set => _link.TextAlign = value; }
        public Color LinkColor { get => _link.LinkColor; set => _link.LinkColor = value; }
        public string Url { get; set; }
        /// <summary>False: clicks reach the server (the Click event) as well as the browser.</summary>
        public bool ClientMode { get; set; }

        /// <summary>Runs the action (e.g. "open" url target) in the browser on every click.</summary>
        public void RegisterClientAction(string action, params string[] arguments)
        {
            _clientAction = new[] { action }.Concat(arguments);
        }
    }

    internal static class ArrayExtensions
    {
        public static string[] Concat(this string[] first, string[] second)
        {
            var all = new string[first.Length + second.Length];
            first.CopyTo(all, 0);
            second.CopyTo(all, first.Length);
            return all;
        }
    }

    public class Button : Control
    {
        private readonly SWF.Button _button = new SWF.Button();
        public Button() { Host(_button); }
        public void PerformClick() => _button.PerformClick();
    }

    public class TextBox : Control
    {
        private readonly SWF.TextBox _text = new SWF.TextBox();

        public TextBox()
        {
            Host(_text);
            _text.KeyDown += (s, e) => { if (e.KeyCode == SWF.Keys.Enter && EnterKeyDown != null) EnterKeyDown(this, new KeyEventArgs(e.KeyData)); };
        }

        /// <summary>Raised when Enter is pressed in the box.</summary>
        public event KeyEventHandler EnterKeyDown;

        public bool Multiline { get => _text.Multiline; set => _text.Multiline = value; }
        public bool ReadOnly { get => _text.ReadOnly; set => _text.ReadOnly = value; }
        public ScrollBars ScrollBars { get => (ScrollBars)_text.ScrollBars; set => _text.ScrollBars = (SWF.ScrollBars)value; }
    }

    public class MaskedTextBox : Control
    {
        public MaskedTextBox() { Host(new SWF.MaskedTextBox()); }
    }

    public class DateTimePicker : Control
    {
        private readonly SWF.DateTimePicker _picker = new SWF.DateTimePicker();
        public DateTimePicker() { Host(_picker); _picker.ValueChanged += (s, e) => { if (ValueChanged != null) ValueChanged(this, e); }; }
        public event EventHandler ValueChanged;
        public DateTime Value { get => _picker.Value; set => _picker.Value = value; }
    }

    public class CheckBox : Control
    {
        private readonly SWF.CheckBox _check = new SWF.CheckBox();
        public CheckBox() { Host(_check); _check.CheckedChanged += (s, e) => { if (CheckedChanged != null) CheckedChanged(this, e); }; }
        public event EventHandler CheckedChanged;
        public bool Checked { get => _check.Checked; set => _check.Checked = value; }
        public ContentAlignment CheckAlign { get => _check.CheckAlign; set => _check.CheckAlign = value; }
    }

    /// <summary>
    /// The radio buttons of one container are one group, as in the host: checking one unchecks the
    /// others, each raising CheckedChanged, and the button the user clicks has the focus when its
    /// own CheckedChanged is raised.
    /// </summary>
    public class RadioButton : Control
    {
        private readonly SWF.RadioButton _radio = new NativeRadio();

        public RadioButton()
        {
            Host(_radio);
            _radio.CheckedChanged += (s, e) =>
            {
                if (_radio.Checked && Parent != null)
                    foreach (var other in Parent.Controls.OfType<RadioButton>().Where(r => r != this).ToList())
                        other.Checked = false;
                if (CheckedChanged != null) CheckedChanged(this, e);
            };
        }

        public event EventHandler CheckedChanged;
        public bool Checked { get => _radio.Checked; set => _radio.Checked = value; }

        /// <summary>As in the browser, a mouse-down focuses the button and only its click checks it; entering it checks nothing.</summary>
        private sealed class NativeRadio : SWF.RadioButton
        {
            protected override void OnEnter(EventArgs e) { AutoCheck = false; base.OnEnter(e); AutoCheck = true; }
            protected override void OnMouseDown(SWF.MouseEventArgs e) { Focus(); base.OnMouseDown(e); }
        }
    }

    public class ComboBox : Control
    {
        private readonly SWF.ComboBox _combo = new SWF.ComboBox();
        public ComboBox() { Host(_combo); _combo.SelectedValueChanged += (s, e) => { if (SelectedValueChanged != null) SelectedValueChanged(this, e); }; }
        public event EventHandler SelectedValueChanged;
        public object DataSource { get => _combo.DataSource; set => _combo.DataSource = value; }
        public string DisplayMember { get => _combo.DisplayMember; set => _combo.DisplayMember = value; }
        public string ValueMember { get => _combo.ValueMember; set => _combo.ValueMember = value; }
        public ComboBoxStyle DropDownStyle { get => (ComboBoxStyle)_combo.DropDownStyle; set => _combo.DropDownStyle = (SWF.ComboBoxStyle)value; }
        public int DropDownWidth { get => _combo.DropDownWidth; set => _combo.DropDownWidth = value; }
        public int MaxDropDownItems { get => _combo.MaxDropDownItems; set => _combo.MaxDropDownItems = value; }
        public bool FormattingEnabled { get => _combo.FormattingEnabled; set => _combo.FormattingEnabled = value; }
        public SWF.ComboBox.ObjectCollection Items => _combo.Items;
        public int SelectedIndex { get => _combo.SelectedIndex; set => _combo.SelectedIndex = value; }
        public object SelectedItem { get => _combo.SelectedItem; set => _combo.SelectedItem = value; }
        public object SelectedValue { get => _combo.SelectedValue; set => _combo.SelectedValue = value; }
        public string GetItemText(object item) => _combo.GetItemText(item);
    }

    public class ListBox : Control
    {
        internal readonly SWF.ListBox List;
        public ListBox() : this(new SWF.ListBox()) { }
        internal ListBox(SWF.ListBox list) { List = list; Host(list); }
        public object DataSource { get => List.DataSource; set => List.DataSource = value; }
        public string DisplayMember { get => List.DisplayMember; set => List.DisplayMember = value; }
        public string ValueMember { get => List.ValueMember; set => List.ValueMember = value; }
        public SWF.ListBox.ObjectCollection Items => List.Items;
        public SelectionMode SelectionMode { get => (SelectionMode)List.SelectionMode; set => List.SelectionMode = (SWF.SelectionMode)value; }
    }

    public class CheckedListBox : ListBox
    {
        private readonly SWF.CheckedListBox _checked;

        public CheckedListBox() : base(new SWF.CheckedListBox { CheckOnClick = true })
        {
            _checked = (SWF.CheckedListBox)List;
            _checked.ItemCheck += (s, e) => { if (ItemCheck != null) ItemCheck(this, new ItemCheckEventArgs(e.Index, e.NewValue, e.CurrentValue)); };
        }

        public event ItemCheckEventHandler ItemCheck;

        /// <summary>A web list allows several ticked items whatever its selection mode; WinForms ticks take One.</summary>
        public new SelectionMode SelectionMode { get; set; }

        public CheckedItemCollection CheckedItems => new CheckedItemCollection(_checked.CheckedItems);

        /// <summary>The ticked items.</summary>
        public class CheckedItemCollection : System.Collections.IEnumerable
        {
            private readonly SWF.CheckedListBox.CheckedItemCollection _items;
            internal CheckedItemCollection(SWF.CheckedListBox.CheckedItemCollection items) { _items = items; }
            public int Count => _items.Count;
            public object this[int index] => _items[index];
            public System.Collections.IEnumerator GetEnumerator() => _items.GetEnumerator();
        }
        public void SetItemChecked(int index, bool value) => _checked.SetItemChecked(index, value);
    }

    public class TabControl : Control
    {
        private readonly SWF.TabControl _tabs = new SWF.TabControl();
        public TabControl() { Host(_tabs); }
        public SWF.TabControl.TabPageCollection TabPages => _tabs.TabPages;
        public TabPage SelectedItem { get => _tabs.SelectedTab as TabPage; set => _tabs.SelectedTab = value; }
    }

    public class TabPage : SWF.TabPage
    {
    }

    public class PictureBox : Control, ISupportInitialize
    {
        public PictureBox() { Host(new SWF.PictureBox()); }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class ToolTip : Component
    {
        private readonly SWF.ToolTip _tip = new SWF.ToolTip();
        public ToolTip() { }
        public ToolTip(IContainer container) { container.Add(this); }
        public void SetToolTip(SWF.Control control, string caption)
        {
            var target = control as Control;
            _tip.SetToolTip(target != null && target.Native != null ? target.Native : control, caption);
        }
        public string GetToolTip(SWF.Control control)
        {
            var target = control as Control;
            return _tip.GetToolTip(target != null && target.Native != null ? target.Native : control);
        }
    }

    /// <summary>
    /// A browser frame. The stand-in has no browser engine: it shows the address it is given (or
    /// the HTML it is given) as text, so the page's content is not rendered.
    /// </summary>
    public class HtmlBox : Control
    {
        private readonly SWF.TextBox _view = new SWF.TextBox { Multiline = true, ReadOnly = true, ScrollBars = SWF.ScrollBars.Both };
        private string _url, _html;

        public HtmlBox() { Host(_view); }

        public string Url { get => _url; set { _url = value; _view.Text = value; } }
        public string Html { get => _html; set { _html = value; _view.Text = value; } }
        public string ContentType { get; set; }
        public int Expires { get; set; }

        /// <summary>Asks the browser to print the frame: the host records it.</summary>
        public void Print() => Hosting.WebHost.RunClientAction(new[] { "print", _url ?? _html });
    }
}

namespace Gizmox.WebGUI.Forms.Hosts
{
    /// <summary>A frame that shows an ASP.NET page of the same web application, named by its path.</summary>
    public class AspPageBox : HtmlBox
    {
        public string Path { get => Url; set => Url = value; }

        /// <summary>Reloads the page in the frame.</summary>
        public new void Update() => Url = Path;
    }
}
