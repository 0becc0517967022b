// Stand-in for the commercial Telerik Reporting library: data items, tables, groups and data sources.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Linq;
using Telerik.Reporting.Drawing;

namespace Telerik.Reporting
{
    public enum FilterOperator { Equal, NotEqual, LessThan, GreaterThan, LessOrEqual, GreaterOrEqual, Like, NotLike, In, NotIn, TopN, BottomN, TopPercent, BottomPercent }
    public enum SortDirection { Asc, Desc }

    public class Filter
    {
        public Filter() { }
        public Filter(string expression, FilterOperator op, string value) { Expression = expression; Operator = op; Value = value; }
        public string Expression { get; set; }
        public FilterOperator Operator { get; set; }
        public string Value { get; set; }
        public List<string> Values { get; } = new List<string>();
    }
    public class FilterCollection : Collection<Filter>
    {
        public void AddRange(IEnumerable<Filter> filters) { foreach (var f in filters) Add(f); }
    }

    public class Grouping
    {
        public Grouping() { }
        public Grouping(string expression) { Expression = expression; }
        public string Expression { get; set; }
    }
    public class GroupingCollection : Collection<Grouping>
    {
        public void AddRange(IEnumerable<Grouping> groupings) { foreach (var g in groupings) Add(g); }
    }

    public class Sorting
    {
        public Sorting() { }
        public Sorting(string expression, SortDirection direction) { Expression = expression; Direction = direction; }
        public string Expression { get; set; }
        public SortDirection Direction { get; set; }
    }
    public class SortingCollection : Collection<Sorting>
    {
        public void AddRange(IEnumerable<Sorting> sortings) { foreach (var s in sortings) Add(s); }
    }

    /// <summary>A report group: its header and footer print when its grouping values change.</summary>
    public class Group
    {
        private GroupHeaderSection header;
        private GroupFooterSection footer;
        public string Name { get; set; } = "";
        public GroupingCollection Groupings { get; } = new GroupingCollection();
        public SortingCollection Sortings { get; } = new SortingCollection();
        public FilterCollection Filters { get; } = new FilterCollection();
        public GroupKeepTogether GroupKeepTogether { get; set; }
        public GroupHeaderSection GroupHeader { get => header; set { header = value; if (value != null) value.Group = this; } }
        public GroupFooterSection GroupFooter { get => footer; set { footer = value; if (value != null) value.Group = this; } }
        public Group Parent { get; internal set; }
    }
    public class GroupCollection : Collection<Group>
    {
        public void AddRange(IEnumerable<Group> groups) { foreach (var g in groups) Add(g); }
    }

    public abstract class DataItem : ReportItem
    {
        public object DataSource { get; set; }
        public string DataMember { get; set; }
        public FilterCollection Filters { get; } = new FilterCollection();
        public SortingCollection Sortings { get; } = new SortingCollection();
        public string NoDataMessage { get; set; }
        public Style NoDataStyle { get; } = new Style();
        /// <summary>
        /// Nothing in this stub raises this event. It is a field-like event of DataItem, and
        /// DataItem has no member that invokes it, so handlers attached to a Table, List, Crosstab
        /// or Graph never run. Telerik Reporting, by contrast, raises it when it processes a data
        /// item whose DataSource is not set.
        /// </summary>
        public event EventHandler NeedDataSource;
    }

    public class TableGroup
    {
        public TableGroup() { ChildGroups = new TableGroupCollection(this); }
        public string Name { get; set; } = "";
        public ReportItem ReportItem { get; set; }
        public TableGroupCollection ChildGroups { get; }
        public GroupingCollection Groupings { get; } = new GroupingCollection();
        public SortingCollection Sortings { get; } = new SortingCollection();
        public FilterCollection Filters { get; } = new FilterCollection();
        public TableGroup Parent { get; internal set; }
        public bool PrintOnEveryPage { get; set; }
        public bool GroupKeepTogether { get; set; }
        public bool Visible { get; set; } = true;
    }
    public class TableGroupCollection : Collection<TableGroup>
    {
        private readonly TableGroup owner;
        public TableGroupCollection() { }
        public TableGroupCollection(TableGroup owner) { this.owner = owner; }
        public void AddRange(IEnumerable<TableGroup> groups) { foreach (var g in groups) Add(g); }
        protected override void InsertItem(int index, TableGroup item) { base.InsertItem(index, item); item.Parent = owner; }
    }

    public class TableBodyColumn
    {
        public TableBodyColumn() { }
        public TableBodyColumn(Unit width) { Width = width; }
        public Unit Width { get; set; }
    }
    public class TableBodyRow
    {
        public TableBodyRow() { }
        public TableBodyRow(Unit height) { Height = height; }
        public Unit Height { get; set; }
    }
    public class TableBodyColumnCollection : Collection<TableBodyColumn>
    {
        public void AddRange(IEnumerable<TableBodyColumn> columns) { foreach (var c in columns) Add(c); }
    }
    public class TableBodyRowCollection : Collection<TableBodyRow>
    {
        public void AddRange(IEnumerable<TableBodyRow> rows) { foreach (var r in rows) Add(r); }
    }

    public class TableCell
    {
        internal TableCell(int row, int column, ReportItem item, int rowSpan, int columnSpan) { RowIndex = row; ColumnIndex = column; ReportItem = item; RowSpan = rowSpan; ColumnSpan = columnSpan; }
        public int RowIndex { get; }
        public int ColumnIndex { get; }
        public ReportItem ReportItem { get; }
        public int RowSpan { get; }
        public int ColumnSpan { get; }
    }

    /// <summary>Cells of a table region, placed by row and column.</summary>
    public class TableCellContainer
    {
        private readonly Table table;
        internal readonly List<TableCell> Cells = new List<TableCell>();
        internal TableCellContainer(Table table) { this.table = table; }

        public void SetCellContent(int rowIndex, int columnIndex, ReportItem item) => SetCellContent(rowIndex, columnIndex, item, 1, 1);
        public void SetCellContent(int rowIndex, int columnIndex, ReportItem item, int rowSpan, int columnSpan)
        {
            Cells.RemoveAll(c => c.RowIndex == rowIndex && c.ColumnIndex == columnIndex);
            Cells.Add(new TableCell(rowIndex, columnIndex, item, rowSpan, columnSpan));
            if (item != null && !table.Items.Contains(item)) table.Items.Add(item);
        }
        public TableCell GetCell(int rowIndex, int columnIndex) => Cells.FirstOrDefault(c => c.RowIndex == rowIndex && c.ColumnIndex == columnIndex);
        public ReportItem GetCellContent(int rowIndex, int columnIndex) => GetCell(rowIndex, columnIndex)?.ReportItem;
        public TableCell this[int rowIndex, int columnIndex] => GetCell(rowIndex, columnIndex);
    }
    public class TableBody : TableCellContainer
    {
        internal TableBody(Table table) : base(table) { }
        public TableBodyColumnCollection Columns { get; } = new TableBodyColumnCollection();
        public TableBodyRowCollection Rows { get; } = new TableBodyRowCollection();
    }

    /// <summary>A table: Body cells, with row and column groups whose leaves match body rows and columns.</summary>
    public class Table : DataItem
    {
        public Table() { Body = new TableBody(this); Corner = new TableCellContainer(this); }
        public TableBody Body { get; }
        public TableCellContainer Corner { get; }
        public TableGroupCollection ColumnGroups { get; } = new TableGroupCollection();
        public TableGroupCollection RowGroups { get; } = new TableGroupCollection();
        public bool ColumnHeadersPrintOnEveryPage { get; set; }
        public bool RowHeadersPrintOnEveryPage { get; set; }
    }
    public class List : Table { }
    public class Crosstab : Table { }

    public abstract class DataSource
    {
        public string Name { get; set; } = "";
        public string Description { get; set; }
    }
    public class ObjectDataSource : DataSource
    {
        public ObjectDataSource() { }
        public ObjectDataSource(object dataSource) { DataSource = dataSource; }
        public ObjectDataSource(object dataSource, string dataMember) { DataSource = dataSource; DataMember = dataMember; }
        public object DataSource { get; set; }
        public string DataMember { get; set; }
        public ObjectDataSourceParameterCollection Parameters { get; } = new ObjectDataSourceParameterCollection();
        public CalculatedFieldCollection CalculatedFields { get; } = new CalculatedFieldCollection();
    }
    public class ObjectDataSourceParameter
    {
        public ObjectDataSourceParameter() { }
        public ObjectDataSourceParameter(string name, Type type, object value) { Name = name; Type = type; Value = value; }
        public string Name { get; set; }
        public Type Type { get; set; }
        public object Value { get; set; }
    }
    public class ObjectDataSourceParameterCollection : Collection<ObjectDataSourceParameter> { }
    public class CalculatedField
    {
        public string Name { get; set; }
        public string Expression { get; set; }
    }
    public class CalculatedFieldCollection : Collection<CalculatedField> { }

    public class SqlDataSourceParameter
    {
        public SqlDataSourceParameter() { }
        public SqlDataSourceParameter(string name, System.Data.DbType dbType, object value) { Name = name; DbType = dbType; Value = value; }
        public string Name { get; set; }
        public System.Data.DbType DbType { get; set; }
        public object Value { get; set; }
    }
    public class SqlDataSourceParameterCollection : Collection<SqlDataSourceParameter> { }
    public class SqlDataSource : DataSource
    {
        public string ConnectionString { get; set; }
        public string ProviderName { get; set; }
        public string SelectCommand { get; set; }
        public System.Data.CommandType SelectCommandType { get; set; } = System.Data.CommandType.Text;
        public SqlDataSourceParameterCollection Parameters { get; } = new SqlDataSourceParameterCollection();
    }

    public abstract class ReportSource
    {
        public ParameterCollection Parameters { get; } = new ParameterCollection();
    }
    public class Parameter
    {
        public Parameter() { }
        public Parameter(string name, object value) { Name = name; Value = value; }
        public string Name { get; set; }
        public object Value { get; set; }
    }
    public class ParameterCollection : Collection<Parameter>
    {
        public void Add(string name, object value) => Add(new Parameter(name, value));
    }
    public class InstanceReportSource : ReportSource
    {
        public InstanceReportSource() { }
        public IReportDocument ReportDocument { get; set; }
    }
    public class TypeReportSource : ReportSource
    {
        public string TypeName { get; set; }
    }
}
