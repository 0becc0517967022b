// Stand-in for Visual WebGUI (Gizmox, commercial, not served): the common base of every control.
// The forms take Gizmox.WebGUI.Forms.Control as the base of all controls, so each control here
// derives from it; a control whose work WinForms already does (text box, grid, list ...) holds the
// System.Windows.Forms control filling it and hands its members and events on to it.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;
using Gizmox.WebGUI.Common.Interfaces;
using Gizmox.WebGUI.Common.Resources;
using SWF = System.Windows.Forms;

namespace Gizmox.WebGUI.Forms
{
    public class Control : SWF.ContainerControl
    {
        private ResourceHandle _backgroundImage;
        private ControlCollection _controls;
        private BorderStyle _borderStyle;
        private BorderColor _borderColor;
        private BorderWidth _borderWidth;

        public Control()
        {
            SetStyle(SWF.ControlStyles.SupportsTransparentBackColor | SWF.ControlStyles.ResizeRedraw, true);
        }

        /// <summary>The WinForms control that does this control's work, or null for a plain container.</summary>
        internal SWF.Control Native { get; private set; }

        /// <summary>Fills this control with the WinForms control and passes its user events on as this control's.</summary>
        internal void Host(SWF.Control native)
        {
            Native = native;
            native.Dock = SWF.DockStyle.Fill;
            base.Controls.Add(native);
            native.Click += (s, e) => OnClick(e);
            native.DoubleClick += (s, e) => OnDoubleClick(e);
            native.KeyDown += (s, e) => OnKeyDown(e);
            native.KeyPress += (s, e) => OnKeyPress(e);
            native.KeyUp += (s, e) => OnKeyUp(e);
            native.TextChanged += (s, e) => OnTextChanged(e);
        }

        public override string Text
        {
            get { return Native == null ? base.Text : Native.Text; }
            set { if (Native == null) base.Text = value; else Native.Text = value; }
        }

        public new bool Focused { get { return Native == null ? base.Focused : Native.Focused; } }

        /// <summary>The CSS class list the web host styles the control with.</summary>
        public string CustomTemplate { get; set; }

        public bool AllowDrag { get; set; }

        /// <summary>The request the control runs in.</summary>
        public IContext Context { get { return Hosting.WebHost.Current; } }

        public BorderStyle BorderStyle { get { return _borderStyle; } set { _borderStyle = value; Invalidate(); } }
        public BorderColor BorderColor { get { return _borderColor; } set { _borderColor = value; Invalidate(); } }
        public BorderWidth BorderWidth { get { return _borderWidth; } set { _borderWidth = value; Invalidate(); } }

        public new ResourceHandle BackgroundImage
        {
            get { return _backgroundImage; }
            set { _backgroundImage = value; (Native ?? this).BackgroundImage = value == null ? null : value.ToImage(); }
        }

        public new ImageLayout BackgroundImageLayout
        {
            get { return (ImageLayout)(Native ?? this).BackgroundImageLayout; }
            set { (Native ?? this).BackgroundImageLayout = (SWF.ImageLayout)value; }
        }

        public new DockStyle Dock { get { return (DockStyle)base.Dock; } set { base.Dock = (SWF.DockStyle)value; } }

        public new AnchorStyles Anchor { get { return (AnchorStyles)base.Anchor; } set { base.Anchor = (SWF.AnchorStyles)value; } }

        /// <summary>The child controls, without the WinForms control that a control is built on.</summary>
        public new ControlCollection Controls { get { return _controls ?? (_controls = new ControlCollection(this)); } }

        public new bool HasChildren { get { return Controls.Count > 0; } }

        protected override void OnPaint(SWF.PaintEventArgs e)
        {
            base.OnPaint(e);
            if (_borderStyle == BorderStyle.None || _borderStyle == BorderStyle.Clear)
                return;
            var width = _borderWidth ?? new BorderWidth(1);
            var color = _borderColor == null ? Color.Black : _borderColor.Color;
            int w = ClientSize.Width, h = ClientSize.Height;
            DrawSide(e.Graphics, color, width.Left, width.Left / 2, 0, width.Left / 2, h);
            DrawSide(e.Graphics, color, width.Top, 0, width.Top / 2, w, width.Top / 2);
            DrawSide(e.Graphics, color, width.Right, w - (width.Right + 1) / 2, 0, w - (width.Right + 1) / 2, h);
            DrawSide(e.Graphics, color, width.Bottom, 0, h - (width.Bottom + 1) / 2, w, h - (width.Bottom + 1) / 2);
        }

        private void DrawSide(Graphics g, Color color, int width, int x1, int y1, int x2, int y2)
        {
            if (width <= 0)
                return;
            using (var pen = new Pen(color, width))
            {
                if (_borderStyle == BorderStyle.Dotted) pen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot;
                if (_borderStyle == BorderStyle.Dashed) pen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash;
                g.DrawLine(pen, x1, y1, x2, y2);
            }
        }

        public new class ControlCollection : IEnumerable
        {
            private readonly Control _owner;

            public ControlCollection(Control owner) { _owner = owner; }

            private SWF.Control.ControlCollection Items { get { return ((SWF.Control)_owner).Controls; } }

            private List<Control> List { get { return Items.OfType<Control>().Where(c => c != _owner.Native).ToList(); } }

            public int Count { get { return List.Count; } }
            public Control this[int index] { get { return List[index]; } }
            public Control this[string key] { get { return List.FirstOrDefault(c => string.Equals(c.Name, key, StringComparison.OrdinalIgnoreCase)); } }

            public void Add(SWF.Control control) { Items.Add(control); }
            public void AddRange(SWF.Control[] controls) { Items.AddRange(controls); }
            public void Remove(SWF.Control control) { Items.Remove(control); }
            public bool ContainsKey(string key) { return this[key] != null; }
            public void RemoveByKey(string key) { var c = this[key]; if (c != null) Items.Remove(c); }
            public void Clear() { foreach (var c in List) Items.Remove(c); }

            /// <summary>Walks a copy, so the loop body may dispose or remove the controls it visits.</summary>
            public IEnumerator GetEnumerator() { return List.GetEnumerator(); }
        }
    }
}
