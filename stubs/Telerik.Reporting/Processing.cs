// Stand-in for the commercial Telerik Reporting library: processing items, the instances that
// ItemDataBound handlers receive as sender while a report is rendered.
using Telerik.Reporting.Drawing;

namespace Telerik.Reporting.Processing
{
    public class ReportItemBase
    {
        internal ReportItemBase(Telerik.Reporting.ReportItemBase definition, object dataObject)
        {
            ItemDefinition = definition;
            DataObject = dataObject;
            Style = definition.Style.Clone();
            Visible = definition.Visible;
        }
        public Telerik.Reporting.ReportItemBase ItemDefinition { get; }
        public string Name => ItemDefinition.Name;
        public object DataObject { get; }
        public Style Style { get; }
        public bool Visible { get; set; }
    }
    public class ReportItem : ReportItemBase
    {
        internal ReportItem(Telerik.Reporting.ReportItemBase definition, object dataObject) : base(definition, dataObject) { }
    }
    public class TextBox : ReportItem
    {
        internal TextBox(Telerik.Reporting.ReportItemBase definition, object dataObject, object value) : base(definition, dataObject) { Value = value; }
        public object Value { get; set; }
        public string Text => Value?.ToString() ?? "";
    }
}

namespace Telerik.Reporting.Processing
{
    /// <summary>The renderer, which the stand-in has not: every format gets the text rendering (UTF-8), no PDF or DOCX.</summary>
    public class ReportProcessor
    {
        public RenderingResult RenderReport(string format, ReportSource reportSource, System.Collections.Hashtable deviceInfo)
        {
            var report = (Telerik.Reporting.Report)((InstanceReportSource)reportSource).ReportDocument;
            return new RenderingResult { DocumentBytes = System.Text.Encoding.UTF8.GetBytes(TextRendering.Render(report)) };
        }
    }
    public class RenderingResult
    {
        public byte[] DocumentBytes { get; internal set; }
    }
}
