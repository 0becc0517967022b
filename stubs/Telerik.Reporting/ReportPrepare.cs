// Stand-in for the commercial Telerik Reporting library: see TextRendering.cs.
namespace Telerik.Reporting
{
    public partial class Report
    {
        /// <summary>Set by report designers; the text rendering reads data sources as they are either way.</summary>
        public bool NeedsPrepareDataSource { get; set; }
    }
}
