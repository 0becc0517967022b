using Telerik.Reporting;
using Telerik.Reporting.Processing;

namespace MilaLia.Reporting
{
    /// <summary>A report exported as a document's bytes, by the reporting library's renderer.</summary>
    public static class ReportExport
    {
        public static byte[] ToPDF(this Report report) => Render(report, "PDF");

        public static byte[] ToWord2007(this Report report) => Render(report, "DOCX");

        private static byte[] Render(Report report, string format) =>
            new ReportProcessor().RenderReport(format, new InstanceReportSource { ReportDocument = report }, null).DocumentBytes;
    }
}
