// Stand-in for the ExcelDataReader 2.x API (namespace Excel), which is not served: the members the
// textbook import calls, handed on to ExcelDataReader 3.6.0 (whose DataSet add-on is not served
// either, so AsDataSet is built here from the reader's rows).
using System;
using System.Data;
using System.IO;

namespace Excel
{
    public interface IExcelDataReader : IDisposable
    {
        /// <summary>The first row of each sheet names its columns instead of being data.</summary>
        bool IsFirstRowAsColumnNames { get; set; }
        DataSet AsDataSet();
        void Close();
    }

    public static class ExcelReaderFactory
    {
        /// <summary>A reader of an .xlsx workbook.</summary>
        public static IExcelDataReader CreateOpenXmlReader(Stream stream)
        {
            return new Reader(ExcelDataReader.ExcelReaderFactory.CreateOpenXmlReader(stream));
        }

        /// <summary>A reader of an .xls workbook.</summary>
        public static IExcelDataReader CreateBinaryReader(Stream stream)
        {
            return new Reader(ExcelDataReader.ExcelReaderFactory.CreateBinaryReader(stream));
        }

        private class Reader : IExcelDataReader
        {
            private readonly ExcelDataReader.IExcelDataReader _reader;

            public Reader(ExcelDataReader.IExcelDataReader reader) { _reader = reader; }

            public bool IsFirstRowAsColumnNames { get; set; }

            /// <summary>One table a sheet; every cell as read (text, number, date) or DBNull.</summary>
            public DataSet AsDataSet()
            {
                var set = new DataSet();
                do
                {
                    var table = new DataTable(_reader.Name);
                    var first = true;
                    while (_reader.Read())
                    {
                        while (table.Columns.Count < _reader.FieldCount)
                            table.Columns.Add();
                        if (first && IsFirstRowAsColumnNames)
                        {
                            for (int i = 0; i < _reader.FieldCount; i++)
                            {
                                var name = Convert.ToString(_reader.GetValue(i));
                                if (name != "" && !table.Columns.Contains(name)) table.Columns[i].ColumnName = name;
                            }
                            first = false;
                            continue;
                        }
                        first = false;
                        var values = new object[table.Columns.Count];
                        for (int i = 0; i < values.Length; i++)
                            values[i] = i < _reader.FieldCount ? (_reader.GetValue(i) ?? DBNull.Value) : DBNull.Value;
                        table.Rows.Add(values);
                    }
                    set.Tables.Add(table);
                } while (_reader.NextResult());
                return set;
            }

            public void Close() { _reader.Close(); }

            public void Dispose() { _reader.Dispose(); }
        }
    }
}
