using System;
using System.Collections.Generic;
using System.Linq;

namespace MilaLia.Core.Extensions
{
    /// <summary>Helpers the report classes call on their header rows and texts.</summary>
    public static class ReportValues
    {
        /// <summary>
        /// Copies each readable and writable property of the header row onto every row of the
        /// list that has a property of that name. Nothing values are not copied, nor a value equal
        /// to the one given for its exact type in dataToSkip.
        /// </summary>
        public static void FillPropertiesValues<T, TT>(this T de, IEnumerable<TT> para, params Tuple<Type, object>[] dataToSkip)
        {
            var rows = para.ToList();
            if (rows.Count == 0) return;
            var names = new HashSet<string>(rows[0].GetType().GetProperties().Select(p => p.Name));
            var props = de.GetType().GetProperties().Where(p => p.CanRead && p.CanWrite && names.Contains(p.Name)).ToList();
            foreach (var row in rows)
                foreach (var prop in props)
                {
                    var value = prop.GetValue(de, null);
                    if (value == null) continue;
                    var skip = dataToSkip?.FirstOrDefault(x => x != null && x.Item1 == value.GetType());
                    if (skip != null && Equals(value, skip.Item2)) continue;
                    prop.SetValue(row, value, null);
                }
        }

        /// <summary>
        /// The text as it goes into an HtmlTextBox: &amp;, &lt; and &gt; escaped, each CRLF a
        /// line break, braces doubled so they are not read as expressions. Blank text gives "".
        /// </summary>
        public static string ToHtml(this string txt)
        {
            if (string.IsNullOrWhiteSpace(txt)) return "";
            return txt.Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;")
                      .Replace("\r\n", "<br />").Replace("{", "{{").Replace("}", "}}");
        }
    }
}
