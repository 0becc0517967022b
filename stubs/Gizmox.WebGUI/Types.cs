// Stand-in for Visual WebGUI (Gizmox, commercial, not served): enums, small value types and event
// arguments the forms name. Values that WinForms also has take the WinForms value, so the stand-in
// hands them on to the System.Windows.Forms controls it is built on.
using System;
using System.Drawing;
using SWF = System.Windows.Forms;

namespace Gizmox.WebGUI.Forms
{
    public enum DockStyle { None = SWF.DockStyle.None, Top = SWF.DockStyle.Top, Bottom = SWF.DockStyle.Bottom, Left = SWF.DockStyle.Left, Right = SWF.DockStyle.Right, Fill = SWF.DockStyle.Fill }

    [Flags]
    public enum AnchorStyles { None = SWF.AnchorStyles.None, Top = SWF.AnchorStyles.Top, Bottom = SWF.AnchorStyles.Bottom, Left = SWF.AnchorStyles.Left, Right = SWF.AnchorStyles.Right }

    public enum ImageLayout { None = SWF.ImageLayout.None, Tile = SWF.ImageLayout.Tile, Center = SWF.ImageLayout.Center, Stretch = SWF.ImageLayout.Stretch, Zoom = SWF.ImageLayout.Zoom }

    public enum ScrollBars { None = SWF.ScrollBars.None, Horizontal = SWF.ScrollBars.Horizontal, Vertical = SWF.ScrollBars.Vertical, Both = SWF.ScrollBars.Both }

    public enum FormBorderStyle { None = SWF.FormBorderStyle.None, FixedSingle = SWF.FormBorderStyle.FixedSingle, Fixed3D = SWF.FormBorderStyle.Fixed3D, FixedDialog = SWF.FormBorderStyle.FixedDialog, Sizable = SWF.FormBorderStyle.Sizable, FixedToolWindow = SWF.FormBorderStyle.FixedToolWindow, SizableToolWindow = SWF.FormBorderStyle.SizableToolWindow, Fixed = SWF.FormBorderStyle.FixedSingle }

    public enum FlowDirection { LeftToRight = SWF.FlowDirection.LeftToRight, TopDown = SWF.FlowDirection.TopDown, RightToLeft = SWF.FlowDirection.RightToLeft, BottomUp = SWF.FlowDirection.BottomUp }

    public enum ComboBoxStyle { Simple = SWF.ComboBoxStyle.Simple, DropDown = SWF.ComboBoxStyle.DropDown, DropDownList = SWF.ComboBoxStyle.DropDownList }

    public enum SelectionMode { None = SWF.SelectionMode.None, One = SWF.SelectionMode.One, MultiSimple = SWF.SelectionMode.MultiSimple, MultiExtended = SWF.SelectionMode.MultiExtended }

    public enum HorizontalAlignment { Left = SWF.HorizontalAlignment.Left, Right = SWF.HorizontalAlignment.Right, Center = SWF.HorizontalAlignment.Center }

    public enum AutoValidate { Disable = SWF.AutoValidate.Disable, EnablePreventFocusChange = SWF.AutoValidate.EnablePreventFocusChange, EnableAllowFocusChange = SWF.AutoValidate.EnableAllowFocusChange, Inherit = SWF.AutoValidate.Inherit }

    public enum AutoSizeMode { GrowAndShrink = SWF.AutoSizeMode.GrowAndShrink, GrowOnly = SWF.AutoSizeMode.GrowOnly }

    public enum DialogResult { None = SWF.DialogResult.None, OK = SWF.DialogResult.OK, Cancel = SWF.DialogResult.Cancel, Abort = SWF.DialogResult.Abort, Retry = SWF.DialogResult.Retry, Ignore = SWF.DialogResult.Ignore, Yes = SWF.DialogResult.Yes, No = SWF.DialogResult.No }

    public enum DataGridViewContentAlignment { NotSet = SWF.DataGridViewContentAlignment.NotSet, TopLeft = SWF.DataGridViewContentAlignment.TopLeft, TopCenter = SWF.DataGridViewContentAlignment.TopCenter, TopRight = SWF.DataGridViewContentAlignment.TopRight, MiddleLeft = SWF.DataGridViewContentAlignment.MiddleLeft, MiddleCenter = SWF.DataGridViewContentAlignment.MiddleCenter, MiddleRight = SWF.DataGridViewContentAlignment.MiddleRight, BottomLeft = SWF.DataGridViewContentAlignment.BottomLeft, BottomCenter = SWF.DataGridViewContentAlignment.BottomCenter, BottomRight = SWF.DataGridViewContentAlignment.BottomRight }

    public enum DataGridViewTriState { NotSet = SWF.DataGridViewTriState.NotSet, True = SWF.DataGridViewTriState.True, False = SWF.DataGridViewTriState.False }

    public enum DataGridViewAutoSizeColumnMode { NotSet = SWF.DataGridViewAutoSizeColumnMode.NotSet, None = SWF.DataGridViewAutoSizeColumnMode.None, AllCells = SWF.DataGridViewAutoSizeColumnMode.AllCells, Fill = SWF.DataGridViewAutoSizeColumnMode.Fill }

    public enum DataGridViewAutoSizeColumnsMode { None = SWF.DataGridViewAutoSizeColumnsMode.None, AllCells = SWF.DataGridViewAutoSizeColumnsMode.AllCells, Fill = SWF.DataGridViewAutoSizeColumnsMode.Fill }

    public enum DataGridViewColumnHeadersHeightSizeMode { EnableResizing = SWF.DataGridViewColumnHeadersHeightSizeMode.EnableResizing, DisableResizing = SWF.DataGridViewColumnHeadersHeightSizeMode.DisableResizing, AutoSize = SWF.DataGridViewColumnHeadersHeightSizeMode.AutoSize }

    public enum DataGridViewSelectionMode { CellSelect = SWF.DataGridViewSelectionMode.CellSelect, FullRowSelect = SWF.DataGridViewSelectionMode.FullRowSelect, FullColumnSelect = SWF.DataGridViewSelectionMode.FullColumnSelect }

    public enum DataGridViewColumnSortMode { NotSortable = SWF.DataGridViewColumnSortMode.NotSortable, Automatic = SWF.DataGridViewColumnSortMode.Automatic, Programmatic = SWF.DataGridViewColumnSortMode.Programmatic }

    public enum DataGridViewCellBorderStyle { None = SWF.DataGridViewCellBorderStyle.None, Single = SWF.DataGridViewCellBorderStyle.Single }

    /// <summary>Web border styles: the WinForms ones plus the CSS line styles.</summary>
    public enum BorderStyle { None, FixedSingle, Fixed3D, Solid, Dotted, Dashed, Clear, Fixed = FixedSingle }

    /// <summary>Where a popup opens beside the control that opens it.</summary>
    public enum DialogAlignment { Below, BottomLeft }

    /// <summary>What a ListView column's cells hold.</summary>
    public enum ListViewColumnType { Text, CheckBox, Control }

    /// <summary>A border colour for the four sides.</summary>
    public class BorderColor
    {
        public BorderColor(Color color) { Color = color; }
        public Color Color { get; private set; }
        public static implicit operator BorderColor(Color color) { return new BorderColor(color); }
    }

    /// <summary>Border widths in pixels: one for all four sides, or each side's own.</summary>
    public class BorderWidth
    {
        public BorderWidth(int all) : this(all, all, all, all) { }
        public BorderWidth(int left, int top, int right, int bottom) { Left = left; Top = top; Right = right; Bottom = bottom; }
        public int Left { get; private set; }
        public int Top { get; private set; }
        public int Right { get; private set; }
        public int Bottom { get; private set; }
    }

    /// <summary>Spacing inside or around a control; WinForms takes it as its own Padding.</summary>
    public struct Padding
    {
        public Padding(int all) : this(all, all, all, all) { }
        public Padding(int left, int top, int right, int bottom) { Left = left; Top = top; Right = right; Bottom = bottom; }
        public int Left, Top, Right, Bottom;
        public static implicit operator SWF.Padding(Padding p) { return new SWF.Padding(p.Left, p.Top, p.Right, p.Bottom); }
    }

    /// <summary>
    /// Only three cursors are offered here, each handed back as the System.Windows.Forms cursor
    /// itself; the Visual WebGUI Cursors class offers many more, such as Arrow and IBeam.
    /// </summary>
    public static class Cursors
    {
        public static SWF.Cursor Hand { get { return SWF.Cursors.Hand; } }
        public static SWF.Cursor Default { get { return SWF.Cursors.Default; } }
        public static SWF.Cursor WaitCursor { get { return SWF.Cursors.WaitCursor; } }
    }

    public class KeyEventArgs : SWF.KeyEventArgs
    {
        public KeyEventArgs(SWF.Keys keyData) : base(keyData) { }
    }
    public delegate void KeyEventHandler(object sender, KeyEventArgs e);

    public class ItemCheckEventArgs : SWF.ItemCheckEventArgs
    {
        public ItemCheckEventArgs(int index, SWF.CheckState newValue, SWF.CheckState currentValue) : base(index, newValue, currentValue) { }
    }
    public delegate void ItemCheckEventHandler(object sender, ItemCheckEventArgs e);

    public class DataGridViewCellEventArgs : SWF.DataGridViewCellEventArgs
    {
        public DataGridViewCellEventArgs(int columnIndex, int rowIndex) : base(columnIndex, rowIndex) { }
    }
    public delegate void DataGridViewCellEventHandler(object sender, DataGridViewCellEventArgs e);

    public class FormClosedEventArgs : SWF.FormClosedEventArgs
    {
        public FormClosedEventArgs(SWF.CloseReason reason) : base(reason) { }
    }
    public delegate void FormClosedEventHandler(object sender, FormClosedEventArgs e);
}
