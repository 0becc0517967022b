// Stand-in for Visual WebGUI (Gizmox, commercial, not served): containers and forms. A form is
// the page's content; the stand-in opens it inside a System.Windows.Forms window, as the web host
// opens it inside the browser.
using System;
using System.Collections.Generic;
using System.Drawing;
using SWF = System.Windows.Forms;

namespace Gizmox.WebGUI.Forms
{
    public class Panel : Control
    {
    }

    public class UserControl : Control
    {
        private bool _loaded;

        public event EventHandler Load;

        public AutoSizeMode AutoSizeMode { get; set; }

        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            if (_loaded)
                return;
            _loaded = true;
            if (Load != null)
                Load(this, EventArgs.Empty);
        }
    }

    /// <summary>Lays its children out one after another in FlowDirection, wrapping at the edge.</summary>
    public class FlowLayoutPanel : Panel
    {
        private FlowDirection _flowDirection;
        private readonly Layout.FlowLayoutEngine _engine = new Layout.FlowLayoutEngine();

        public FlowDirection FlowDirection { get { return _flowDirection; } set { _flowDirection = value; PerformLayout(); } }

        public override SWF.Layout.LayoutEngine LayoutEngine { get { return _engine; } }
    }

    /// <summary>A page or dialog. Shown, it fills a WinForms window of its own size.</summary>
    public class Form : Control
    {
        private SWF.Form _window;
        private FormBorderStyle _formBorderStyle = FormBorderStyle.Sizable;
        /// <summary>The forms shown modally, the innermost on top.</summary>
        private static readonly Stack<Form> _modals = new Stack<Form>();
        /// <summary>Whether the form's window was closed; what its handlers asked for after that.</summary>
        private bool _closed;
        private readonly List<Action> _afterClose = new List<Action>();

        public event EventHandler Load;
        public event FormClosedEventHandler FormClosed;

        public DialogResult DialogResult { get; set; }

        private bool _maximizeBox = true, _minimizeBox = true;
        public bool MaximizeBox { get { return _maximizeBox; } set { _maximizeBox = value; if (_window != null) _window.MaximizeBox = value; } }
        public bool MinimizeBox { get { return _minimizeBox; } set { _minimizeBox = value; if (_window != null) _window.MinimizeBox = value; } }

        public FormBorderStyle FormBorderStyle
        {
            get { return _formBorderStyle; }
            set { _formBorderStyle = value; if (_window != null) _window.FormBorderStyle = (SWF.FormBorderStyle)value; }
        }

        public override string Text
        {
            get { return base.Text; }
            set { base.Text = value; if (_window != null) _window.Text = value; }
        }

        /// <summary>The window the form is shown in, made on first use.</summary>
        public SWF.Form Window
        {
            get
            {
                if (_window != null)
                    return _window;
                _window = new SWF.Form { Text = Text, FormBorderStyle = (SWF.FormBorderStyle)_formBorderStyle, ClientSize = Size, StartPosition = SWF.FormStartPosition.CenterScreen, MaximizeBox = _maximizeBox, MinimizeBox = _minimizeBox };
                Dock = DockStyle.Fill;
                _window.Controls.Add(this);
                _window.Load += (s, e) => OnLoad(EventArgs.Empty);
                _window.FormClosed += (s, e) =>
                {
                    _closed = true;
                    if (DialogResult == DialogResult.None)
                        DialogResult = (DialogResult)_window.DialogResult;
                    OnFormClosed(new FormClosedEventArgs(e.CloseReason));
                };
                return _window;
            }
        }

        /// <summary>A size the code sets on a shown form resizes its window, as the page resizes its dialog.</summary>
        protected override void SetBoundsCore(int x, int y, int width, int height, SWF.BoundsSpecified specified)
        {
            base.SetBoundsCore(x, y, width, height, specified);
            if (_window != null && (specified & SWF.BoundsSpecified.Size) != 0 && _window.ClientSize != new Size(width, height))
                _window.ClientSize = new Size(width, height);
        }

        protected virtual void OnLoad(EventArgs e)
        {
            if (Load != null)
                Load(this, e);
        }

        protected virtual void OnFormClosed(FormClosedEventArgs e)
        {
            if (FormClosed != null)
                FormClosed(this, e);
        }

        public new void Show()
        {
            Window.Show();
        }

        /// <summary>
        /// Opens the form modally and returns once it is closed. Opened from a handler that runs after
        /// the innermost modal form was closed, it opens once that form has gone, as the web host runs
        /// such handlers, and returns None at once.
        /// </summary>
        public DialogResult ShowDialog()
        {
            if (_modals.Count > 0 && _modals.Peek()._closed)
            {
                _modals.Peek()._afterClose.Add(() => ShowDialog());
                return DialogResult.None;
            }
            DialogResult = DialogResult.None;
            _closed = false;
            _modals.Push(this);
            try
            {
                Window.ShowDialog();
            }
            finally
            {
                _modals.Pop();
            }
            if (IsDisposed)
                _window.Dispose();
            var after = _afterClose.ToArray();
            _afterClose.Clear();
            foreach (var action in after)
                action();
            return DialogResult;
        }

        /// <summary>
        /// A form under the innermost modal one is closed or disposed once that modal form has gone, as
        /// the web host does when a modal's handler closes its parent.
        /// </summary>
        private bool Deferred(Action action)
        {
            if (!_modals.Contains(this) || _modals.Peek() == this)
                return false;
            _modals.Peek()._afterClose.Add(action);
            return true;
        }

        /// <summary>A popup stays until it is closed, so the stand-in shows it modally.</summary>
        public DialogResult ShowPopup()
        {
            return ShowDialog();
        }

        /// <summary>Opens the popup just below the control, aligned with its left edge.</summary>
        public DialogResult ShowPopup(Control control, DialogAlignment alignment)
        {
            Window.StartPosition = SWF.FormStartPosition.Manual;
            Window.Location = control.PointToScreen(new Point(0, control.Height));
            return ShowDialog();
        }

        public void Close()
        {
            if (Deferred(Close))
                return;
            _closed = true;
            if (_window != null)
                _window.Close();
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && Deferred(Dispose))
                return;
            base.Dispose(disposing);
            // The window being closed disposes its contents, this form among them.
            if (!disposing || _window == null || _window.IsDisposed || _window.Disposing)
                return;
            _closed = true;
            // A modal window is disposed by ShowDialog once its loop has ended.
            if (_modals.Contains(this))
            {
                if (_window.Visible)
                    _window.Close();
            }
            else
                _window.Dispose();
        }
    }
}

namespace Gizmox.WebGUI.Forms.Layout
{
    /// <summary>Places a FlowLayoutPanel's children one after another, wrapping at the edge.</summary>
    public class FlowLayoutEngine : SWF.Layout.LayoutEngine
    {
        public override bool Layout(object container, SWF.LayoutEventArgs layoutEventArgs)
        {
            var panel = (FlowLayoutPanel)container;
            var area = panel.DisplayRectangle;
            var direction = panel.FlowDirection;
            int x = direction == FlowDirection.RightToLeft ? area.Right : area.Left, y = area.Top, line = 0;
            foreach (SWF.Control c in ((SWF.Control)panel).Controls)
            {
                if (!c.Visible)
                    continue;
                var m = c.Margin;
                int w = c.Width + m.Horizontal, h = c.Height + m.Vertical;
                if (direction == FlowDirection.TopDown)
                {
                    if (y + h > area.Bottom && y > area.Top) { y = area.Top; x += line; line = 0; }
                    c.Location = new Point(x + m.Left, y + m.Top);
                    y += h;
                    line = Math.Max(line, w);
                }
                else if (direction == FlowDirection.RightToLeft)
                {
                    if (x - w < area.Left && x < area.Right) { x = area.Right; y += line; line = 0; }
                    c.Location = new Point(x - w + m.Left, y + m.Top);
                    x -= w;
                    line = Math.Max(line, h);
                }
                else
                {
                    if (x + w > area.Right && x > area.Left) { x = area.Left; y += line; line = 0; }
                    c.Location = new Point(x + m.Left, y + m.Top);
                    x += w;
                    line = Math.Max(line, h);
                }
            }
            return false;
        }
    }
}
