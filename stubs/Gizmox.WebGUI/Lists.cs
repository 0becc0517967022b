// Stand-in for Visual WebGUI (Gizmox, commercial, not served): grid, list view and file upload.
// The grid and list view hold the System.Windows.Forms ones; the web-only parts (paging, controls
// in list view cells, the uploaded file's original name) are added here.
using System;
using System.ComponentModel;
using System.Drawing;
using SWF = System.Windows.Forms;

namespace Gizmox.WebGUI.Forms
{
    public class DataGridViewCellStyle : SWF.DataGridViewCellStyle
    {
    }

    public class DataGridViewColumnHeaderCell : SWF.DataGridViewColumnHeaderCell
    {
    }

    public class DataGridViewRow : SWF.DataGridViewRow
    {
    }

    public class DataGridViewRowCollection : SWF.DataGridViewRowCollection
    {
        public DataGridViewRowCollection(SWF.DataGridView grid) : base(grid) { }
    }

    public class DataGridViewColumn : SWF.DataGridViewColumn
    {
        public DataGridViewColumn() { }
        public DataGridViewColumn(SWF.DataGridViewCell cellTemplate) : base(cellTemplate) { }
    }

    public class DataGridViewTextBoxColumn : DataGridViewColumn
    {
        public DataGridViewTextBoxColumn() : base(new SWF.DataGridViewTextBoxCell()) { SortMode = SWF.DataGridViewColumnSortMode.Automatic; }
    }

    public class DataGridViewImageColumn : DataGridViewColumn
    {
        public DataGridViewImageColumn() : base(new SWF.DataGridViewImageCell()) { }
    }

    public class DataGridView : Control, ISupportInitialize
    {
        private readonly Grid _grid = new Grid();

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }

        public DataGridView()
        {
            _grid.RowTemplate = new DataGridViewRow();
            Host(_grid);
            _grid.CellContentDoubleClick += (s, e) => { if (CellContentDoubleClick != null) CellContentDoubleClick(this, new DataGridViewCellEventArgs(e.ColumnIndex, e.RowIndex)); };
            _grid.CellEndEdit += (s, e) => { if (CellEndEdit != null) CellEndEdit(this, new DataGridViewCellEventArgs(e.ColumnIndex, e.RowIndex)); };
        }

        private class Grid : SWF.DataGridView
        {
            protected override SWF.DataGridViewRowCollection CreateRowsInstance() { return new DataGridViewRowCollection(this); }
        }

        public event DataGridViewCellEventHandler CellContentDoubleClick;
        public event DataGridViewCellEventHandler CellEndEdit;

        /// <summary>Rows the web page shows at a time; the window shows them all in one scrolled list.</summary>
        public int ItemsPerPage { get; set; }
        /// <summary>The page shown, counted from 1.</summary>
        public int CurrentPage { get; set; }

        public SWF.DataGridViewCell this[int columnIndex, int rowIndex] => _grid[columnIndex, rowIndex];
        public SWF.DataGridViewColumnCollection Columns => _grid.Columns;
        public DataGridViewRowCollection Rows => (DataGridViewRowCollection)_grid.Rows;
        public SWF.DataGridViewRow RowTemplate { get => _grid.RowTemplate; set => _grid.RowTemplate = value; }
        public object DataSource { get => _grid.DataSource; set => _grid.DataSource = value; }
        public SWF.DataGridViewCell CurrentCell { get => _grid.CurrentCell; set => _grid.CurrentCell = value; }
        public SWF.DataGridViewRow CurrentRow => _grid.CurrentRow;
        public bool ReadOnly { get => _grid.ReadOnly; set => _grid.ReadOnly = value; }
        public bool AllowUserToAddRows { get => _grid.AllowUserToAddRows; set => _grid.AllowUserToAddRows = value; }
        public bool AllowUserToDeleteRows { get => _grid.AllowUserToDeleteRows; set => _grid.AllowUserToDeleteRows = value; }
        public bool AllowUserToResizeColumns { get => _grid.AllowUserToResizeColumns; set => _grid.AllowUserToResizeColumns = value; }
        public bool AllowUserToResizeRows { get => _grid.AllowUserToResizeRows; set => _grid.AllowUserToResizeRows = value; }
        public bool RowHeadersVisible { get => _grid.RowHeadersVisible; set => _grid.RowHeadersVisible = value; }
        public int RowHeadersWidth { get => _grid.RowHeadersWidth; set => _grid.RowHeadersWidth = value; }
        public int ColumnHeadersHeight { get => _grid.ColumnHeadersHeight; set => _grid.ColumnHeadersHeight = value; }
        public Color BackgroundColor { get => _grid.BackgroundColor; set => _grid.BackgroundColor = value; }
        public SWF.DataGridViewCellStyle AlternatingRowsDefaultCellStyle { get => _grid.AlternatingRowsDefaultCellStyle; set => _grid.AlternatingRowsDefaultCellStyle = value; }
        public SWF.DataGridViewCellStyle ColumnHeadersDefaultCellStyle { get => _grid.ColumnHeadersDefaultCellStyle; set => _grid.ColumnHeadersDefaultCellStyle = value; }
        public SWF.DataGridViewCellStyle RowHeadersDefaultCellStyle { get => _grid.RowHeadersDefaultCellStyle; set => _grid.RowHeadersDefaultCellStyle = value; }
        public SWF.DataGridViewCellStyle RowsDefaultCellStyle { get => _grid.RowsDefaultCellStyle; set => _grid.RowsDefaultCellStyle = value; }
        public SWF.DataGridViewCellStyle DefaultCellStyle { get => _grid.DefaultCellStyle; set => _grid.DefaultCellStyle = value; }
        public ScrollBars ScrollBars { get => (ScrollBars)_grid.ScrollBars; set => _grid.ScrollBars = (SWF.ScrollBars)value; }
        public DataGridViewSelectionMode SelectionMode { get => (DataGridViewSelectionMode)_grid.SelectionMode; set => _grid.SelectionMode = (SWF.DataGridViewSelectionMode)value; }
        public DataGridViewCellBorderStyle CellBorderStyle { get => (DataGridViewCellBorderStyle)_grid.CellBorderStyle; set => _grid.CellBorderStyle = (SWF.DataGridViewCellBorderStyle)value; }
        public DataGridViewAutoSizeColumnsMode AutoSizeColumnsMode { get => (DataGridViewAutoSizeColumnsMode)_grid.AutoSizeColumnsMode; set => _grid.AutoSizeColumnsMode = (SWF.DataGridViewAutoSizeColumnsMode)value; }
        public DataGridViewColumnHeadersHeightSizeMode ColumnHeadersHeightSizeMode { get => (DataGridViewColumnHeadersHeightSizeMode)_grid.ColumnHeadersHeightSizeMode; set => _grid.ColumnHeadersHeightSizeMode = (SWF.DataGridViewColumnHeadersHeightSizeMode)value; }
    }

    public class ColumnHeader : SWF.ColumnHeader
    {
        /// <summary>What the column's cells hold.</summary>
        public ListViewColumnType Type { get; set; }
        public new HorizontalAlignment TextAlign { get => (HorizontalAlignment)base.TextAlign; set => base.TextAlign = (SWF.HorizontalAlignment)value; }
        public Image Image { get; set; }
    }

    public class ListView : Control
    {
        private readonly SWF.ListView _list = new SWF.ListView { View = SWF.View.Details };

        public ListView() { Host(_list); }


        public SWF.ListView.ColumnHeaderCollection Columns => _list.Columns;
        public SWF.ListView.ListViewItemCollection Items => _list.Items;
        public bool FullRowSelect { get => _list.FullRowSelect; set => _list.FullRowSelect = value; }
        public bool ShowItemToolTips { get => _list.ShowItemToolTips; set => _list.ShowItemToolTips = value; }
        public int SelectedIndex => _list.SelectedIndices.Count == 0 ? -1 : _list.SelectedIndices[0];
        public bool AutoGenerateColumns { get; set; }
        public string DataMember { get; set; }
        /// <summary>Rows the web page shows at a time; the window shows them all in one scrolled list.</summary>
        public int ItemsPerPage { get; set; }
    }

    public class ListViewItem : SWF.ListViewItem
    {
        private ListViewSubItemCollection _subItems;
        private bool _started;

        public ListViewItem() { }
        public ListViewItem(string text) : base(text) { _started = true; }

        /// <summary>
        /// The cells. A web item made empty has no cells yet, so the first one added is the item's
        /// first column (WinForms always holds that one).
        /// </summary>
        public new ListViewSubItemCollection SubItems => _subItems ?? (_subItems = new ListViewSubItemCollection(this));

        /// <summary>Redraws the item: controls in its cells are placed over their cells.</summary>
        public void Update()
        {
            if (ListView == null)
                return;
            foreach (SWF.ListViewItem.ListViewSubItem sub in base.SubItems)
            {
                var cell = sub as ListViewSubControlItem;
                if (cell == null)
                    continue;
                if (cell.Control.Parent != ListView)
                    ListView.Controls.Add(cell.Control);
                cell.Control.Bounds = sub.Bounds;
                cell.Control.BringToFront();
            }
        }

        public new class ListViewSubItemCollection
        {
            private readonly ListViewItem _owner;

            public ListViewSubItemCollection(ListViewItem owner) { _owner = owner; }

            private SWF.ListViewItem.ListViewSubItemCollection Items => ((SWF.ListViewItem)_owner).SubItems;

            public int Count => _owner._started ? Items.Count : 0;
            public SWF.ListViewItem.ListViewSubItem this[int index] => Items[index];

            public SWF.ListViewItem.ListViewSubItem Add(SWF.ListViewItem.ListViewSubItem item)
            {
                if (_owner._started)
                    return Items.Add(item);
                _owner._started = true;
                Items[0] = item;
                return item;
            }

            public SWF.ListViewItem.ListViewSubItem Add(string text) => Add(new SWF.ListViewItem.ListViewSubItem(_owner, text));
            public SWF.ListViewItem.ListViewSubItem Add(Control control) => Add(new ListViewSubControlItem(_owner, control));

            public void AddRange(string[] items)
            {
                foreach (var text in items)
                    Add(text);
            }
        }

        /// <summary>A cell that holds a control (a check box ...) instead of text.</summary>
        public class ListViewSubControlItem : SWF.ListViewItem.ListViewSubItem
        {
            public ListViewSubControlItem(SWF.ListViewItem owner, Control control) : base(owner, "") { Control = control; }
            public Control Control { get; private set; }
        }
    }

    /// <summary>The uploaded file as the browser sent it.</summary>
    public class HttpPostedFileHandle
    {
        public HttpPostedFileHandle(string originalFileName) { OriginalFileName = originalFileName; }
        /// <summary>The file's name on the user's machine.</summary>
        public string OriginalFileName { get; private set; }
    }

    /// <summary>
    /// The web upload dialog: the user picks a file, the server stores it under FileName and
    /// raises FileOk. Here the WinForms dialog picks it and FileName is the picked file itself.
    /// </summary>
    public class OpenFileDialog : Component
    {
        public event CancelEventHandler FileOk;

        public string Title { get; set; }
        public string Filter { get; set; }
        public string FileName { get; set; }
        public object Tag { get; set; }
        public HttpPostedFileHandle File { get; private set; }

        public DialogResult ShowDialog()
        {
            using (var dialog = new SWF.OpenFileDialog { Title = Title, Filter = Filter })
            {
                if (dialog.ShowDialog() != SWF.DialogResult.OK)
                    return DialogResult.Cancel;
                return Accept(dialog.FileName);
            }
        }

        /// <summary>Takes the file the user picked, as the upload does, and raises FileOk.</summary>
        public DialogResult Accept(string path)
        {
            FileName = path;
            File = new HttpPostedFileHandle(System.IO.Path.GetFileName(path));
            var e = new CancelEventArgs();
            if (FileOk != null)
                FileOk(this, e);
            return e.Cancel ? DialogResult.Cancel : DialogResult.OK;
        }
    }
}
