// Stand-in for the commercial Telerik Reporting library: the host's part for examples and tests.
// TextRendering.Render(report) walks the report's sections and items and prints each visible
// item's value, one line per item (a table prints one line per row, cells joined by " | ").
// Plain "= Fields.A.B" paths (and "= ReportItem.DataObject[.A.B]", the same row) and "{Fields.A.B}" or "{=Fields.A.B}"
// inside text are resolved against the data
// (the detail section once per row; a field the data lacks prints empty; a table or graph in a group's header or footer
// bound to "= ReportItem.DataObject" takes the rows of that group instance); any other expression is printed as written. Bindings with a
// plain Fields path are applied, and ItemDataBinding/ItemDataBound are raised for text items (ItemDataBinding also
// for the report itself, as its rendering begins).
// It is not a renderer: no layout, no pages, no PDF.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Reflection;
using System.Text;
using System.Text.RegularExpressions;

namespace Telerik.Reporting
{
    public static class TextRendering
    {
        public static string Render(Report report)
        {
            var sb = new StringBuilder();
            RenderReport(report, sb, "");
            return sb.ToString();
        }

        private static readonly Regex PlainField = new Regex(@"^\s*=\s*(?:Fields|ReportItem\.DataObject)(?:\.([\w.\[\]]+))?\s*$", RegexOptions.IgnoreCase);
        private static readonly Regex EmbeddedField = new Regex(@"\{\s*=?\s*Fields\.([\w.\[\]]+)\s*\}");

        private static void RenderReport(Report report, StringBuilder sb, string indent)
        {
            // The report definition itself is passed as sender, where Telerik passes the
            // processing report. The report's ItemDataBound is never raised here, while Telerik
            // raises it once the report is processed.
            report.OnItemDataBinding(report);
            if (report.DataSource == null) report.OnNeedDataSource(report);
            var rows = Rows(report.DataSource, null);
            var sections = report.Items.OfType<ReportSectionBase>().ToList();
            object first = rows.FirstOrDefault(), last = rows.LastOrDefault();
            // Page headers and footers print once, against the first row, rather than on every
            // page.
            foreach (var s in sections.OfType<PageHeaderSection>()) RenderSection(s, first, sb, indent);
            foreach (var s in sections.OfType<ReportHeaderSection>()) RenderSection(s, first, sb, indent);

            var groups = report.Groups.ToList();
            var outer = scope;
            scope = null;
            var allKeys = rows.Select(row => groups.Select(g => (object)string.Join("\u0001", g.Groupings.Select(x => Text(Evaluate(x.Expression, row))))).ToArray()).ToList();
            // The rows of the instance of group `level` that holds row r: the run of rows around r
            // that share its keys down to that level.
            Func<int, int, List<object>> instance = (r, level) =>
            {
                Func<int, bool> same = k => Enumerable.Range(0, level + 1).All(i => Equals(allKeys[k][i], allKeys[r][i]));
                int from = r, to = r;
                while (from > 0 && same(from - 1)) from--;
                while (to + 1 < rows.Count && same(to + 1)) to++;
                return rows.GetRange(from, to - from + 1);
            };
            for (int r = 0; r < rows.Count; r++)
            {
                int changed = 0;
                while (r > 0 && changed < groups.Count && Equals(allKeys[r - 1][changed], allKeys[r][changed])) changed++;
                if (r > 0)
                    for (int i = groups.Count - 1; i >= changed; i--) RenderGroupSection(groups[i].GroupFooter, rows[r - 1], instance(r - 1, i), sb, indent);
                for (int i = changed; i < groups.Count; i++) RenderGroupSection(groups[i].GroupHeader, rows[r], instance(r, i), sb, indent);
                foreach (var s in sections.OfType<DetailSection>()) RenderSection(s, rows[r], sb, indent);
            }
            if (rows.Count == 0) foreach (var g in groups) RenderSection(g.GroupHeader, null, sb, indent);
            for (int i = groups.Count - 1; i >= 0; i--) RenderGroupSection(groups[i].GroupFooter, last, rows.Count > 0 ? instance(rows.Count - 1, i) : rows, sb, indent);
            scope = outer;

            foreach (var s in sections.OfType<ReportFooterSection>()) RenderSection(s, last, sb, indent);
            foreach (var s in sections.OfType<PageFooterSection>()) RenderSection(s, first, sb, indent);
        }

        /// <summary>The group section being rendered: its row (the instance's first or last) and
        /// the instance's rows, which "= ReportItem.DataObject" gives a data item placed in it.</summary>
        [ThreadStatic] private static Tuple<object, List<object>> scope;

        private static void RenderGroupSection(ReportSectionBase section, object row, List<object> rows, StringBuilder sb, string indent)
        {
            var outer = scope;
            scope = Tuple.Create(row, rows);
            RenderSection(section, row, sb, indent);
            scope = outer;
        }

        private static void RenderSection(ReportSectionBase section, object row, StringBuilder sb, string indent)
        {
            if (section == null || !section.Visible) return;
            RenderItems(section.Items, row, sb, indent);
        }

        private static void RenderItems(IEnumerable<ReportItemBase> items, object row, StringBuilder sb, string indent)
        {
            var ordered = items.Select((item, i) => new { item, i })
                .OrderBy(x => (x.item as ReportItem)?.Top.To(Drawing.UnitType.Point).Value ?? 0)
                .ThenBy(x => (x.item as ReportItem)?.Left.To(Drawing.UnitType.Point).Value ?? 0)
                .ThenBy(x => x.i).Select(x => x.item);
            string line = "";
            Drawing.Unit? lineTop = null;
            foreach (var item in ordered)
            {
                if (!item.Visible) continue;
                ApplyBindings(item, row);
                if (!item.Visible || HiddenByRule(item, row)) continue;
                if (!(item is TextItemBase)) { Line(sb, indent, line); line = ""; lineTop = null; }
                switch (item)
                {
                    case Table table:
                        RenderTable(table, row, sb, indent);
                        break;
                    case SubReport sub:
                        if ((sub.ReportSource as InstanceReportSource)?.ReportDocument is Report inner)
                            RenderReport(inner, sb, indent + "  ");
                        break;
                    case Graph graph:
                        foreach (var r in Rows(graph.DataSource, row))
                            Line(sb, indent, string.Join(" | ", graph.Series.Select(s => Text(Evaluate(s.DataPointLabel, r)))));
                        break;
                    case TextItemBase _:
                        // Text items side by side (same top) share one line.
                        var top = ((ReportItem)item).Top;
                        var text = ItemText(item, row);
                        if (lineTop.HasValue && lineTop.Value == top) { if (text.Length > 0) line = line.Length > 0 ? line + " | " + text : text; continue; }
                        Line(sb, indent, line);
                        line = text; lineTop = top;
                        continue;
                    default:
                        RenderItems(item.Items, row, sb, indent);
                        break;
                }
            }
            Line(sb, indent, line);
        }

        /// <summary>The value a text item shows for this row, after its ItemDataBound handlers ran.</summary>
        private static string ItemText(ReportItemBase item, object row)
        {
            switch (item)
            {
                case CheckBox check:
                    return (check.Text + " " + Text(Evaluate(check.Value as string ?? Text(check.Value), row))).Trim();
                case TextItemBase text:
                    object value = Evaluate(text.Value, row);
                    if (!string.IsNullOrEmpty(text.Format) && value != null && !(value is string))
                        value = string.Format(text.Culture ?? CultureInfo.CurrentCulture, text.Format, value);
                    var processed = new Processing.TextBox(item, row, value);
                    // Both events receive the same processing item after its value is already
                    // evaluated and formatted, so an ItemDataBinding handler sees the final value.
                    // In Telerik, ItemDataBinding comes before the item's value is evaluated.
                    item.OnItemDataBinding(processed);
                    item.OnItemDataBound(processed);
                    return processed.Visible ? Text(processed.Value) : "";
                case Table _:
                case SubReport _:
                    var sb = new StringBuilder();
                    RenderItems(new[] { item }, row, sb, "");
                    return sb.ToString().Trim().Replace(Environment.NewLine, " / ");
                default:
                    return string.Join(" ", item.Items.Where(i => i.Visible)
                        .Select(i => { ApplyBindings(i, row); return ItemText(i, row); }).Where(t => t.Length > 0));
            }
        }

        private static void RenderTable(Table table, object row, StringBuilder sb, string indent)
        {
            var rows = table.DataSource == null ? new List<object> { row } : Rows(table.DataSource, row);
            var outer = scope;
            scope = null; // its cells' rows are its own
            var first = rows.FirstOrDefault();
            var headerLevels = new List<List<TableGroup>>();
            // Column groups only give header lines, one per nesting level, evaluated once against
            // the first row. Unlike Telerik, a column group with groupings is not repeated per
            // data value, and body cells are taken by their designed column index.
            for (var level = table.ColumnGroups.ToList(); level.Count > 0; level = level.SelectMany(g => g.ChildGroups).ToList())
                headerLevels.Add(level);
            var corner = table.Corner.Cells.OrderBy(c => c.ColumnIndex).Select(c => Cell(c.ReportItem, first));
            for (int i = 0; i < headerLevels.Count; i++)
            {
                var cells = (i == 0 ? corner : Enumerable.Empty<string>())
                    .Concat(headerLevels[i].Where(g => g.ReportItem != null).Select(g => Cell(g.ReportItem, first))).ToList();
                if (cells.Any(c => c.Length > 0)) Line(sb, indent, string.Join(" | ", cells));
            }
            var leaves = new List<TableGroup>();
            CollectLeaves(table.RowGroups, leaves);
            if (leaves.Count == 0 && table.Body.Rows.Count > 0) foreach (var r in rows) BodyRow(table, 0, r, new string[0], sb, indent);
            RenderRowGroups(table, table.RowGroups, rows, leaves, new List<string>(), sb, indent);
            scope = outer;
        }

        private static void RenderRowGroups(Table table, IEnumerable<TableGroup> groups, List<object> rows, List<TableGroup> leaves, List<string> headers, StringBuilder sb, string indent)
        {
            foreach (var group in groups)
            {
                if (!group.Visible) continue;
                IEnumerable<List<object>> parts;
                if (group.Groupings.Count == 0) parts = new[] { rows };
                else if (group.Groupings.All(g => string.IsNullOrWhiteSpace(g.Expression))) parts = rows.Select(r => new List<object> { r });
                else parts = rows.GroupBy(r => string.Join("\u0001", group.Groupings.Select(g => Text(Evaluate(g.Expression, r))))).Select(g => g.ToList());
                foreach (var part in parts)
                {
                    var mine = new List<string>(headers);
                    if (group.ReportItem != null) mine.Add(Cell(group.ReportItem, part.FirstOrDefault()));
                    if (group.ChildGroups.Count == 0) BodyRow(table, leaves.IndexOf(group), part.FirstOrDefault(), mine, sb, indent);
                    else RenderRowGroups(table, group.ChildGroups, part, leaves, mine, sb, indent);
                }
            }
        }

        private static void BodyRow(Table table, int rowIndex, object row, IEnumerable<string> headers, StringBuilder sb, string indent)
        {
            var cells = headers.Concat(table.Body.Cells.Where(c => c.RowIndex == rowIndex).OrderBy(c => c.ColumnIndex).Select(c => Cell(c.ReportItem, row))).ToList();
            if (cells.Any(c => c.Length > 0)) Line(sb, indent, string.Join(" | ", cells));
        }

        private static string Cell(ReportItem item, object row)
        {
            if (item == null || !item.Visible) return "";
            ApplyBindings(item, row);
            return item.Visible && !HiddenByRule(item, row) ? ItemText(item, row) : "";
        }

        /// <summary>True when a formatting rule that hides the item holds for this row; only plain
        /// Fields filters with Equal or NotEqual are evaluated, other rules are not applied.</summary>
        private static bool HiddenByRule(ReportItemBase item, object row)
        {
            foreach (var rule in item.ConditionalFormatting)
            {
                if (rule.Filters.Count == 0) continue;
                bool holds = rule.Filters.All(f =>
                {
                    if (!PlainField.IsMatch(f.Expression ?? "") || (f.Operator != FilterOperator.Equal && f.Operator != FilterOperator.NotEqual)) return false;
                    bool equal = string.Equals(Text(Evaluate(f.Expression, row)), (f.Value ?? "").TrimStart('=').Trim(' ', '\''), StringComparison.OrdinalIgnoreCase);
                    return equal == (f.Operator == FilterOperator.Equal);
                });
                // Of a rule's style only Visible is used. Telerik also applies the rule's other
                // style settings, such as colors and fonts, to the item.
                if (holds && !rule.Style.Visible) return true;
                if (holds && rule.StopIfTrue) return false;
            }
            return false;
        }

        private static void CollectLeaves(IEnumerable<TableGroup> groups, List<TableGroup> leaves)
        {
            foreach (var g in groups)
                if (g.ChildGroups.Count == 0) leaves.Add(g); else CollectLeaves(g.ChildGroups, leaves);
        }

        private static void Line(StringBuilder sb, string indent, string text)
        {
            if (!string.IsNullOrWhiteSpace(text)) sb.Append(indent).AppendLine(text.Trim());
        }

        /// <summary>Rows of a data source: each element of a list or table, or the object itself.</summary>
        private static List<object> Rows(object source, object parentRow)
        {
            if (scope != null && parentRow != null && ReferenceEquals(source, scope.Item1) && ReferenceEquals(parentRow, scope.Item1)) return scope.Item2;
            if (source is ObjectDataSource ods)
            {
                // A type given by its name is the designer's: its assembly is not the program's, no rows.
                if (ods.DataSource is string) return new List<object>();
                source = ods.DataSource;
                if (source != null && !(source is Type) && !string.IsNullOrEmpty(ods.DataMember))
                    source = Member(source, ods.DataMember);
            }
            switch (source)
            {
                // A Type with its DataMember, or any DataSource other than ObjectDataSource such
                // as SqlDataSource, gives one null row here. Telerik would instead instantiate the
                // type or run the query and bind the results.
                case null:
                case Type _:
                case DataSource _:
                    return new List<object> { null };
                case DataTable table:
                    return table.Rows.Cast<object>().ToList();
                case DataView view:
                    return view.Cast<object>().ToList();
                case string _:
                    return new List<object> { source };
                case IEnumerable list:
                    return list.Cast<object>().ToList();
                default:
                    return new List<object> { source };
            }
        }

        /// <summary>A plain Fields path resolved against the row; any other expression as written.</summary>
        internal static object Evaluate(string expression, object row)
        {
            if (expression == null) return null;
            var m = PlainField.Match(expression);
            if (m.Success) return m.Groups[1].Success ? Path(row, m.Groups[1].Value) : row;
            if (expression.TrimStart().StartsWith("=")) return expression;
            return EmbeddedField.Replace(expression, x => Text(Path(row, x.Groups[1].Value)));
        }

        private static object Path(object row, string path)
        {
            foreach (var part in path.Split('.'))
            {
                if (row == null) return null;
                row = Member(row, part.Trim('[', ']'));
            }
            return row;
        }

        private static object Member(object target, string name)
        {
            switch (target)
            {
                case DataRow dr:
                    return dr.Table.Columns.Contains(name) && !(dr[name] is DBNull) ? dr[name] : null;
                case DataRowView drv:
                    return drv.Row.Table.Columns.Contains(name) && !(drv[name] is DBNull) ? drv[name] : null;
                case IDictionary dict:
                    return dict.Contains(name) ? dict[name] : null;
            }
            const BindingFlags flags = BindingFlags.Public | BindingFlags.Instance | BindingFlags.IgnoreCase;
            var type = target.GetType();
            // A row that is a plain value (a list of strings, numbers or dates): Fields.Item is the value.
            if (string.Equals(name, "Item", StringComparison.OrdinalIgnoreCase) && (target is string || type.IsPrimitive || target is decimal || target is DateTime)) return target;
            var property = type.GetProperties(flags).FirstOrDefault(p => string.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase) && p.GetIndexParameters().Length == 0);
            if (property != null) return property.GetValue(target, null);
            var field = type.GetField(name, flags);
            if (field != null) return field.GetValue(target);
            var method = type.GetMethod(name, flags, null, Type.EmptyTypes, null);
            if (method != null) return method.Invoke(target, null);
            return null; // a field the data lacks: the host shows an error in the item, here it stays empty
        }

        /// <summary>Applies bindings whose expression is a plain Fields path, as processing would.</summary>
        private static void ApplyBindings(ReportItemBase item, object row)
        {
            foreach (var binding in item.Bindings)
            {
                if (string.IsNullOrEmpty(binding.PropertyPath) || !PlainField.IsMatch(binding.Expression ?? "")) continue;
                object value = Evaluate(binding.Expression, row);
                object target = item;
                var names = binding.PropertyPath.Split('.');
                for (int i = 0; i < names.Length - 1 && target != null; i++) target = Member(target, names[i]);
                var property = target?.GetType().GetProperty(names[names.Length - 1]);
                if (property == null || !property.CanWrite) continue;
                if (value != null && !property.PropertyType.IsInstanceOfType(value))
                {
                    var converter = System.ComponentModel.TypeDescriptor.GetConverter(property.PropertyType);
                    value = property.PropertyType == typeof(string) ? Text(value)
                        : value is string && converter.CanConvertFrom(typeof(string)) ? converter.ConvertFromInvariantString((string)value)
                        : Convert.ChangeType(value, Nullable.GetUnderlyingType(property.PropertyType) ?? property.PropertyType, CultureInfo.InvariantCulture);
                }
                property.SetValue(target, value, null);
            }
        }

        private static string Text(object value) => value == null ? "" : Convert.ToString(value, CultureInfo.CurrentCulture);
    }
}
