// Stand-in for the commercial Telerik Reporting library: report items, sections and the report.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Globalization;
using System.Linq;
using Telerik.Reporting.Drawing;
using Telerik.Reporting.Drawing.Shapes;

namespace Telerik.Reporting
{
    [Flags]
    public enum AnchoringStyles { None = 0, Top = 1, Bottom = 2, Left = 4, Right = 8, Horizontal = Left | Right, Vertical = Top | Bottom, All = Top | Bottom | Left | Right }
    public enum DockingStyle { None, Top, Bottom, Left, Right, Fill }
    public enum PageBreak { None, Before, After, BeforeAndAfter }
    public enum GroupKeepTogether { None, FirstDetail, All, GroupHeader }
    public enum CheckAlign { Left, Right }

    public class Binding
    {
        public Binding() { }
        public Binding(string propertyPath, string expression) { PropertyPath = propertyPath; Expression = expression; }
        public string PropertyPath { get; set; }
        public string Expression { get; set; }
    }
    public class BindingCollection : Collection<Binding>
    {
        public void AddRange(IEnumerable<Binding> bindings) { foreach (var b in bindings) Add(b); }
    }

    public abstract class ReportObject { }

    public abstract class ReportItemBase : ReportObject, ISupportInitialize
    {
        protected ReportItemBase() { Items = new ItemCollection(this); }
        public string Name { get; set; } = "";
        public ItemCollection Items { get; }
        public ReportItemBase Parent { get; internal set; }
        public Report Report
        {
            get { for (var p = this; p != null; p = p.Parent) if (p is Report r) return r; return null; }
        }
        public Style Style { get; } = new Style();
        public string StyleName { get; set; } = "";
        // One value with Style.Visible: layouts hide an item through Style.Visible, code shows it
        // again through Visible (Subreport_EB067.SetToReport shows the section its layout hid).
        public bool Visible { get => Style.Visible; set => Style.Visible = value; }
        public ConditionalFormatting ConditionalFormatting { get; } = new ConditionalFormatting();
        public BindingCollection Bindings { get; } = new BindingCollection();
        public string DocumentMapText { get; set; }
        public string Bookmark { get; set; }
        public string ToolTip { get; set; }

        /// <summary>
        /// These two events fire only when code in this assembly calls OnItemDataBinding or
        /// OnItemDataBound. Telerik Reporting raises them itself for each item while it processes
        /// the report.
        /// </summary>
        public event EventHandler ItemDataBinding;
        public event EventHandler ItemDataBound;
        internal void OnItemDataBinding(object sender) => ItemDataBinding?.Invoke(sender, EventArgs.Empty);
        internal void OnItemDataBound(object sender) => ItemDataBound?.Invoke(sender, EventArgs.Empty);

        public void BeginInit() { }
        public void EndInit() { }
        public override string ToString() => Name;

        /// <summary>Items of a container; adding one sets its Parent. An item has one parent, as a
        /// Windows Forms control has: adding it again keeps it once, adding it elsewhere moves it.</summary>
        public class ItemCollection : Collection<ReportItemBase>
        {
            private readonly ReportItemBase owner;
            public ItemCollection(ReportItemBase owner) { this.owner = owner; }
            public void AddRange(IEnumerable<ReportItemBase> items) { foreach (var i in items) Add(i); }
            protected override void InsertItem(int index, ReportItemBase item)
            {
                if (item != null && Contains(item)) return;
                item?.Parent?.Items.Remove(item);
                base.InsertItem(index, item);
                if (item != null) item.Parent = owner;
            }
            protected override void SetItem(int index, ReportItemBase item) { base.SetItem(index, item); if (item != null) item.Parent = owner; }
            protected override void RemoveItem(int index) { this[index].Parent = null; base.RemoveItem(index); }
            public ReportItemBase this[string name] => this.FirstOrDefault(i => i.Name == name);
            public bool Contains(string name) => this.Any(i => i.Name == name);
            public int IndexOf(string name) => this.ToList().FindIndex(i => i.Name == name);

            /// <summary>Items of this type (or derived from it), searching nested items when recursive.</summary>
            public ReportItemBase[] Find(Type type, bool recursive)
            {
                var found = new List<ReportItemBase>();
                foreach (var i in this)
                {
                    if (type.IsInstanceOfType(i)) found.Add(i);
                    if (recursive) found.AddRange(i.Items.Find(type, true));
                }
                return found.ToArray();
            }

            /// <summary>Items with this name (case-insensitive), searching nested items when recursive.</summary>
            public ReportItemBase[] Find(string name, bool recursive)
            {
                var found = new List<ReportItemBase>();
                foreach (var i in this)
                {
                    if (string.Equals(i.Name, name, StringComparison.OrdinalIgnoreCase)) found.Add(i);
                    if (recursive) found.AddRange(i.Items.Find(name, true));
                }
                return found.ToArray();
            }
        }
    }

    public abstract class ReportItem : ReportItemBase
    {
        public PointU Location { get; set; }
        public SizeU Size { get; set; }
        public Unit Left { get => Location.X; set => Location = new PointU(value, Location.Y); }
        public Unit Top { get => Location.Y; set => Location = new PointU(Location.X, value); }
        public Unit Width { get => Size.Width; set => Size = new SizeU(value, Size.Height); }
        public Unit Height { get => Size.Height; set => Size = new SizeU(Size.Width, value); }
        public RectangleU Bounds => new RectangleU(Location, Size);
        public AnchoringStyles Anchoring { get; set; }
        public DockingStyle Docking { get; set; }
        public bool KeepTogether { get; set; } = true;
    }

    public abstract class TextItemBase : ReportItem
    {
        public string Value { get; set; } = "";
        public bool CanGrow { get; set; } = true;
        public bool CanShrink { get; set; }
        public bool Multiline { get; set; } = true;
        public bool TextWrap { get; set; } = true;
        public string Format { get; set; } = "";
        public CultureInfo Culture { get; set; }
        public double Angle { get; set; }
    }
    public class TextBox : TextItemBase { }
    public class HtmlTextBox : TextItemBase { }
    public class CheckBox : TextItemBase
    {
        public new object Value { get; set; }
        public string Text { get; set; } = "";
        public object CheckedImage { get; set; }
        public object UncheckedImage { get; set; }
        public object IndeterminateImage { get; set; }
        public CheckAlign CheckAlign { get; set; }
    }
    public class PictureBox : ReportItem
    {
        public object Value { get; set; }
        public ImageSizeMode Sizing { get; set; }
        public string MimeType { get; set; } = "";
    }
    public class Shape : ReportItem
    {
        public ShapeBase ShapeType { get; set; }
        public double Angle { get; set; }
        public bool Stretch { get; set; }
    }
    public class Panel : ReportItem
    {
        public bool CanShrink { get; set; }
    }
    public class SubReport : ReportItem
    {
        public ReportSource ReportSource { get; set; }
    }

    public abstract class ReportSectionBase : ReportItemBase
    {
        public Unit Height { get; set; }
        public PageBreak PageBreak { get; set; }
        public bool KeepTogether { get; set; }
        public bool CanShrink { get; set; }
        public bool PrintOnEveryPage { get; set; }
    }
    public abstract class ReportSection : ReportSectionBase { }
    public class DetailSection : ReportSection { }
    public class ReportHeaderSection : ReportSection { }
    public class ReportFooterSection : ReportSection { }
    public class GroupHeaderSection : ReportSection
    {
        public Group Group { get; internal set; }
    }
    public class GroupFooterSection : ReportSection
    {
        public Group Group { get; internal set; }
    }
    public abstract class PageSection : ReportSectionBase
    {
        public bool PrintOnFirstPage { get; set; } = true;
        public bool PrintOnLastPage { get; set; } = true;
    }
    public class PageHeaderSection : PageSection { }
    public class PageFooterSection : PageSection { }

    public class PageSettings
    {
        public System.Drawing.Printing.PaperKind PaperKind { get; set; } = System.Drawing.Printing.PaperKind.A4;
        public SizeU PaperSize { get; set; }
        public bool Landscape { get; set; }
        public MarginsU Margins { get; set; } = new MarginsU();
        public Collection<Watermark> Watermarks { get; } = new Collection<Watermark>();
        public System.Drawing.Color BackgroundColor { get; set; }
    }

    public interface IReportDocument
    {
        string Name { get; set; }
        string DocumentName { get; set; }
    }

    /// <summary>A report: sections in Items, data in DataSource, groups in Groups.</summary>
    public partial class Report : ReportItemBase, IReportDocument, ISupportInitialize, IDisposable
    {
        public object DataSource { get; set; }
        public string DocumentName { get; set; } = "";
        public PageSettings PageSettings { get; } = new PageSettings();
        public GroupCollection Groups { get; } = new GroupCollection();
        public ReportParameterCollection ReportParameters { get; } = new ReportParameterCollection();
        public StyleSheet StyleSheet { get; } = new StyleSheet();
        public FilterCollection Filters { get; } = new FilterCollection();
        public SortingCollection Sortings { get; } = new SortingCollection();
        public Unit Width { get; set; }
        public UnitType UnitOfMeasure { get; set; } = UnitType.Inch;
        public CultureInfo Culture { get; set; }
        public event EventHandler NeedDataSource;
        /// <summary>
        /// This stub raises NeedDataSource only when a caller invokes this method, whatever
        /// DataSource holds. Telerik Reporting raises it itself when it processes a report whose
        /// DataSource is not set.
        /// </summary>
        internal void OnNeedDataSource(object sender) => NeedDataSource?.Invoke(sender, EventArgs.Empty);

        public void Dispose() { Dispose(true); }
        protected virtual void Dispose(bool disposing) { }
    }

    public enum ReportParameterType { String, Integer, Float, DateTime, Boolean }
    public class ReportParameter
    {
        public ReportParameter() { }
        public ReportParameter(string name, ReportParameterType type, object value) { Name = name; Type = type; Value = value; }
        public string Name { get; set; }
        public ReportParameterType Type { get; set; }
        public object Value { get; set; }
        public string Text { get; set; }
        public bool Visible { get; set; }
        public bool AllowNull { get; set; }
        public bool MultiValue { get; set; }
    }
    public class ReportParameterCollection : Collection<ReportParameter>
    {
        public ReportParameter this[string name] => this.FirstOrDefault(p => p.Name == name);
    }
}
